' Fills the form's drop-down lists with fixed code tables and with countries read from the
' database, and reacts to a few control events. Each list entry pairs a display text with a code
' stored as its value, so a code can be selected by setting SelectedValue, as the tax-code handler
' does for cmbSESSO. When the tax-code box loses focus, empty birth fields and the sex selection
' are filled from a 16-character code through helper functions. Two checkboxes each enable one tab
' page of tabCertificazione together with its command button. Errors in the two longer routines go
' to GestioneERRORE, and its answer decides whether execution resumes at the statement after the
' one that failed.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#End Region

    ''' <summary>
    ''' Loads every code list the form offers, one Items.Add per entry, in the order the entries
    ''' should appear. Only the first three lists are cleared before loading; the others receive
    ''' their items without a Clear, so they start from whatever they already hold.
    ''' </summary>
    Private Sub RiempiCombo()

        ' Any runtime error jumps to ErrProc, where GestioneERRORE decides whether to resume with
        ' the next statement or to stop filling the lists.
        On Error GoTo ErrProc
        cmbCATECORIEPARTICOLARI.Items.Clear()
        ' The leading blank entry, with an empty string as its value, lets the user leave the
        ' category unset, and SelectedValue then gives "" rather than Nothing.
        cmbCATECORIEPARTICOLARI.Items.Add("", "")
        ' The first argument is the text shown and the second is the value stored. For example,
        ' choosing "A - Pensionati" makes SelectedValue return "A". Codes such as "T1" or "Z3" are
        ' two characters, so code consumers must not assume a single letter.
        cmbCATECORIEPARTICOLARI.Items.Add("A - Pensionati", "A")
        cmbCATECORIEPARTICOLARI.Items.Add("B - Pensionati da casellario pensionistico", "B")
        cmbCATECORIEPARTICOLARI.Items.Add("C - Insegnanti universitari, compresi docenti, incaricati, ricercatori e assimilati", "C")
        cmbCATECORIEPARTICOLARI.Items.Add("D - Insegnanti e presidi di scuola media", "D")
        cmbCATECORIEPARTICOLARI.Items.Add("E - Insegnanti e direttori di scuola elementare e materna", "E")
        cmbCATECORIEPARTICOLARI.Items.Add("F - Graduati e truppa", "F")
        cmbCATECORIEPARTICOLARI.Items.Add("G - Sottufficiali", "G")
        cmbCATECORIEPARTICOLARI.Items.Add("H - Ufficiali", "H")
        cmbCATECORIEPARTICOLARI.Items.Add("K - Magistrati", "K")
        cmbCATECORIEPARTICOLARI.Items.Add("L - Dipendenti all'estero", "L")
        cmbCATECORIEPARTICOLARI.Items.Add("M - Soci delle cooperative di produzione e lavoro, delle cooperative di servizi, delle cooperative agricole e di prima trasformazione dei prodotti agricoli e delle cooperative della piccola pesca (art. 50,comma 1, lett. a), del Tuir)", "M")
        cmbCATECORIEPARTICOLARI.Items.Add("N - Percipienti indennità  e compensi erogati per incarichi svolti in qualitÃ  di dipendente (art. 50, comma 1, lett. B), del Tuir)", "N")
        cmbCATECORIEPARTICOLARI.Items.Add("P - Beneficiari di borse di studio o di assegno, premio o sussidio per fini di studio o di addestramento professionale, non legati da rapporti di lavoro dipendente nei confronti del soggetto erogante (art. 50, comma 1, lett. c) del Tuir)", "P")
        cmbCATECORIEPARTICOLARI.Items.Add("Q - Ministri del culto (art. 50, comma 1, lett. d), del Tuir)", "Q")
        cmbCATECORIEPARTICOLARI.Items.Add("R - Medici che svolgono attività  libero - professionale intramuraria (art. 50, comma 1, lett. E), del Tuir)", "R")
        cmbCATECORIEPARTICOLARI.Items.Add("S - Percipienti indennità , gettoni di presenza e altri compensi corrisposti dallo Stato, dalle Regioni, dalle Province e dai Comuni per l'esercizio di pubbliche funzioni, membri delle Commissioni tributarie", "S")
        cmbCATECORIEPARTICOLARI.Items.Add("T - Percipienti indennità , comunque denominate, erogate per le cariche elettive di cui all'art. 114 della Costituzione (indennità  per i consiglieri regionali, provinciali e comunali) e alla L. 27 dicembre 1985, n. 816", "T")
        cmbCATECORIEPARTICOLARI.Items.Add("T1 - Indennità  a parlamentare o a giudice costituzionale", "T1")
        cmbCATECORIEPARTICOLARI.Items.Add("T2 - Assegno vitalizio diretto o di reversibilità  a parlamentare o a giudice costituzionale", "T2")
        cmbCATECORIEPARTICOLARI.Items.Add("T3 - Indennità  o assegno vitalizio a parlamentare cessato dal mandato in corso d'anno", "T3")
        cmbCATECORIEPARTICOLARI.Items.Add("T4 - Corte Costituzionale categoria ad esaurimento", "T4")
        cmbCATECORIEPARTICOLARI.Items.Add("U - Percipienti rendite vitalizie e rendite a tempo determinato, costituite a titolo oneroso (art. 50, comma 1, lett. h), del Tuir)", "U")
        cmbCATECORIEPARTICOLARI.Items.Add("V - Percipienti prestazioni comunque erogate in forma di trattamento periodico delle forme pensionistiche complementari, ai sensi del D.Lgs. 21 aprile 1993, n. 124 (art. 50, comma 1, lett. h-bis), del Tuir)", "V")
        cmbCATECORIEPARTICOLARI.Items.Add("W - Percipienti assegni periodici, comunque denominati, alla cui produzione non concorrono né capitale né lavoro (art. 50, comma 1, lett. i), del Tuir)", "W")
        cmbCATECORIEPARTICOLARI.Items.Add("Y - Lavoratori impegnati in lavori socialmente utili (art. 50, comma 1, lett. I), del Tuir)", "Y")
        cmbCATECORIEPARTICOLARI.Items.Add("Z - Eredi", "Z")
        cmbCATECORIEPARTICOLARI.Items.Add("Z1 - Eredi non residenti (Riservata all'INPS)", "Z1")
        cmbCATECORIEPARTICOLARI.Items.Add("Z2 - Ex coniuge (in caso di procedure di pignoramento presso terzi)", "Z2")
        cmbCATECORIEPARTICOLARI.Items.Add("Z3 - Riservato agli enti pensionistici nel caso di redditi gestiti dal Casellario della pensione", "Z3")

        ' Both country lists start with a blank entry and are then filled from the same query, so
        ' they always offer the same countries in the same order.
        cmbECODICESTATO.Items.Clear()
        cmbECODICESTATO.Items.Add("", "")

        cmbDB001375.Items.Clear()
        cmbDB001375.Items.Add("", "")

        ' aCombo is a reference that the two loops below point at one list after another, so each
        ' shared code table is written only once in the source.
        Dim aCombo As Janus.Windows.EditControls.UIComboBox
        Dim rec As New ADODB.Recordset
        ' The query reads from the shared connection basModulo.Base and sorts by DESCRIZIONE, so
        ' the countries appear alphabetically by description rather than by code. The recordset is
        ' read-only because it is only walked forward to copy values.
        Call rec.Open("SELECT * FROM [_PAESI_INTERNAZIONALI] ORDER BY DESCRIZIONE", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not rec.EOF
            ' The shown text is the description followed by the code in parentheses with no space
            ' before the bracket, while the stored value is the bare code. A row with description
            ' D and code K shows as "D(K)" and yields K from SelectedValue.
            cmbECODICESTATO.Items.Add(rec("DESCRIZIONE").Value & "(" & rec("CODICE").Value & ")", rec("CODICE").Value)
            cmbDB001375.Items.Add(rec("DESCRIZIONE").Value & "(" & rec("CODICE").Value & ")", rec("CODICE").Value)
            ' Without MoveNext the loop would never reach EOF and would add the first row
            ' endlessly.
            rec.MoveNext()
        Loop
        ' Closing the recordset here means the error handler only has to close it when a failure
        ' happened before this line.
        rec.Close()
        ' These letter codes use string values, with "" for the blank entry, matching the other
        ' letter-coded lists.
        cmbDB001051.Items.Add("", "")
        cmbDB001051.Items.Add("A - cessazione del rapporto di lavoro", "A")
        cmbDB001051.Items.Add("B - aspettativa senza retribuzione", "B")
        cmbDB001051.Items.Add("C - decesso", "C")
        cmbDB001051.Items.Add("D - retribuzione insufficiente", "D")
        cmbDB001051.Items.Add("E - rimborso non effettuato in tutto o in parte per incapienza del monte ritunute", "E")
        cmbDB001051.Items.Add("F - passaggio di dipendenti senza interruzione del rapporto di lavoro", "F")

        aCombo = cmbDB001341
        ' The six lists receive an identical table: for i = 1 the items go to cmbDB001341, for i =
        ' 2 to cmbDB001343, and so on up to cmbDB001351 for i = 6.
        For i As Integer = 1 To 6
            Select Case i
                Case 1 : aCombo = cmbDB001341
                Case 2 : aCombo = cmbDB001343
                Case 3 : aCombo = cmbDB001345
                Case 4 : aCombo = cmbDB001347
                Case 5 : aCombo = cmbDB001349
                Case 6 : aCombo = cmbDB001351
            End Select
            ' This table uses Integer values with 0 for the blank entry. The codes skip numbers
            ' (12, 19, 34 and 38 to 40 are absent), so a SelectedValue is a code and never a
            ' position in the list.
            aCombo.Items.Add("", 0)
            aCombo.Items.Add("1 Spese sanitarie", 1)
            aCombo.Items.Add("2 Spese sanitarie per familiari non a carico", 2)
            aCombo.Items.Add("3 Spese sanitarie per persona con disabilità di promozione sociale", 3)
            aCombo.Items.Add("4 Spese per veicoli per persona con disabilità", 4)
            aCombo.Items.Add("5 Spese per l’acquisto di cani guida", 5)
            aCombo.Items.Add("6 Totale spese sanitarie per le quali è stata richiesta la rateizzazione nella precedente dichiarazione", 6)
            aCombo.Items.Add("7 Interessi per mutui ipotecari per acquisto abitazione principale", 7)
            aCombo.Items.Add("8 Interessi per mutui ipotecari per acquisto altri immobili", 8)
            aCombo.Items.Add("9 Interessi per mutui contratti nel 1997 per recupero edilizio", 9)
            aCombo.Items.Add("10 Interessi per mutui ipotecari per costruzione abitazione principale", 10)
            aCombo.Items.Add("11 Interessi per prestiti o mutui agrari", 11)
            aCombo.Items.Add("13 Spese per istruzione", 13)
            aCombo.Items.Add("14 Spese funebri", 14)
            aCombo.Items.Add("15 Spese per addetti all’assistenza personale", 15)
            aCombo.Items.Add("16 Spese per attività sportive per ragazzi (palestre, piscine ed altre strutture sportive)", 16)
            aCombo.Items.Add("17 Spese per intermediazione immobiliare", 17)
            aCombo.Items.Add("18 Spese per canoni di locazione sostenute da studenti universitari fuori sede", 18)
            aCombo.Items.Add("20 Erogazioni liberali a favore delle popolazioni colpite da calamità pubbliche o eventi straordinari", 20)
            aCombo.Items.Add("21 Erogazioni liberali alle società ed associazioni sportive dilettantistiche", 21)
            aCombo.Items.Add("22 Erogazioni liberali alle società di mutuo soccorso", 22)
            aCombo.Items.Add("23 Erogazioni liberali a favore delle associazioni di promozione sociale", 23)
            aCombo.Items.Add("24 Erogazioni liberali a favore della società di cultura Biennale di Venezia", 24)
            aCombo.Items.Add("25 Spese relative a beni soggetti a regime vincolistico", 25)
            aCombo.Items.Add("26 Erogazioni liberali per attività culturali ed artistiche", 26)
            aCombo.Items.Add("27 Erogazioni liberali a favore di enti operanti nello spettacolo", 27)
            aCombo.Items.Add("28 Erogazioni liberali a favore di fondazioni operanti nel settore musicale", 28)
            aCombo.Items.Add("29 Spese veterinarie", 29)
            aCombo.Items.Add("30 Spese sostenute per servizi di interpretariato dai soggetti ricosciuti sordomuti", 30)
            aCombo.Items.Add("31 Erogazioni liberali a favore degli istituti scolastici di ogni ordine e grado", 31)
            aCombo.Items.Add("32 Spese relative ai contributi versati per il riscatto degli anni di laurea dei familiari a carico", 32)
            aCombo.Items.Add("33 Spese per asili nido", 33)
            aCombo.Items.Add("35 Erogazioni liberali al fondo per l’ammortamento di titoli di Stato", 35)
            aCombo.Items.Add("36 Premi per assicurazioni sulla vita e contro gli infortuni", 36)
            aCombo.Items.Add("37 Premi per assicurazioni per rischio di non autosufficienza", 37)
            aCombo.Items.Add("41 Erogazioni liberali a favore delle ONLUS", 41)
            aCombo.Items.Add("42 Erogazioni liberali a favore dei partiti politici", 42)
            aCombo.Items.Add("99 Altri oneri detraibili", 99)

        Next
        ' cmbDB001391 and cmbDB001395 get the same three entries, with 0 meaning no choice.
        cmbDB001391.Items.Add("", 0)
        cmbDB001391.Items.Add("1 - Bonus riconosciuto ed erogato tutto o in parte", 1)
        cmbDB001391.Items.Add("2 - Bonus non riconosciuto o riconosciuto e non erogato neanche in parte", 2)
        cmbDB001395.Items.Add("", 0)
        cmbDB001395.Items.Add("1 - Bonus riconosciuto ed erogato tutto o in parte", 1)
        cmbDB001395.Items.Add("2 - Bonus non riconosciuto o riconosciuto e non erogato neanche in parte", 2)
        ' Values 1 to 4 are Integers, and 0 stands for no choice, as in the other numeric lists.
        cmbDB001411.Items.Add("", 0)
        cmbDB001411.Items.Add("1 - per i soggetti per i quali è prevista la ded. dei contr. vers. per un imp. non sup. a e.5164,57", 1)
        cmbDB001411.Items.Add("2 - per i soggetti iscr. a forme pens. per le quali è stato accertato lo squilibrio finanziario ed approvato il piano di riequilibrio da parte del Ministero del Lavoro e delle Politiche Sociali", 2)
        cmbDB001411.Items.Add("3 - per i lavoratori di prima occupazione successiva alla data di entrata in vigore del D.Lgs. n. 252 del 5 dicembre 2005", 3)
        cmbDB001411.Items.Add("4 - per i dipendenti pubblici iscritti a forme pensionistiche loro destinate. Si precisa che al punto 144 nelle annotazioni (cod. BD) andrà indicato l’importo di TFR destinato al fondo", 4)

        ' Same pattern as the six-list loop: i = 1, 2 and 3 point aCombo at cmbDB001432,
        ' cmbDB001434 and cmbDB001436, and each receives the table below.
        For i As Integer = 1 To 3
            Select Case i
                Case 1 : aCombo = cmbDB001432
                Case 2 : aCombo = cmbDB001434
                Case 3 : aCombo = cmbDB001436
            End Select
            ' Integer codes again, with gaps (3 and 8 are absent), so the numbers cannot be
            ' treated as contiguous indices.
            aCombo.Items.Add("", 0)
            aCombo.Items.Add("1 Contributi previdenziali e assistenziali versati in ottemperanza a disposizioni di legge, nonché i contributi volontari versati alla gestione della forma pensionistica obbligatoria di appartenenza", 1)
            aCombo.Items.Add("2 Assegni periodici corrisposti al coniuge", 2)
            aCombo.Items.Add("4 Erogazioni liberali a favore di istituzioni religiose", 4)
            aCombo.Items.Add("5 Spese mediche e di assistenza specifica per persone con disabilità", 5)
            aCombo.Items.Add("6 Contributi versati ai fondi integrativi al Servizio sanitario nazionale", 6)
            aCombo.Items.Add("7 Contributi, donazioni e le oblazioni erogate alle organizzazioni non governative (ONG) riconosciute idonee, che operano nel campo della cooperazione con i Paesi in via di sviluppo", 7)
            aCombo.Items.Add("9 Erogazioni liberali in denaro a favore di enti universitari, di ricerca pubblica e di quelli vigilati nonché degli enti parco regionali e nazionali", 9)
            aCombo.Items.Add("10 Somme che in precedenti periodi d’imposta sono state assoggettate a tassazione, anche separata, e che nel 2015 sono state restituite al soggetto erogatore", 10)
            aCombo.Items.Add("11 Assegni periodici corrisposti in forza di testamento o donazione modale e nella misura in cui risultano da provvedimenti dell’autorità giudiziaria, gli assegni alimentari corrisposti ai familiari indicati nell’art. 433 del c.c.", 11)
            aCombo.Items.Add("12 Canoni, livelli, censi e altri oneri gravanti sui redditi degli immobili che concorrono a formare il reddito complessivo, compresi i contributi ai consorzi obbligatori per legge o in dipendenza di provvedimenti della Pubblica Amministrazione", 12)
            aCombo.Items.Add("13 Indennità per perdita dell’avviamento corrisposte per disposizione di legge al conduttore in caso di cessazione della locazione di immobili urbani adibiti per usi diversi da quello di abitazione", 13)
            aCombo.Items.Add("14 Erogazioni liberali per oneri difensivi dei soggetti che fruiscono del patrocinio a spese dello Stato", 14)
            aCombo.Items.Add("15 Somme corrisposte ai dipendenti chiamati ad adempiere funzioni presso gli uffici elettorali in ottemperanza alla legge", 15)
            aCombo.Items.Add("16 Il 50% delle spese sostenute dai genitori adottivi per l’espletamento della procedure di adozione di minori stranieri", 16)

        Next
        ' The numeric codes 1 to 7 are stored as Integers, with 0 for the blank entry.
        cmbDB001537.Items.Add("", 0)
        cmbDB001537.Items.Add("1 Operazioni straordinarie con passaggio di dipendenti senza interruzione del rapporto di lavoro indipendentemente dall’estinzione del precedente sostituto", 1)
        cmbDB001537.Items.Add("2 Successioni con prosecuzione dell’attività da parte dell’erede", 2)
        cmbDB001537.Items.Add("3 Indennità erogate dall’INAIL", 3)
        cmbDB001537.Items.Add("4 Indennità erogate dall’INPS", 4)
        cmbDB001537.Items.Add("5 Redditi corrisposti da altri soggetti e comunicati dall’erogante al sostituto d’imposta (ad esempio, compensi in natura)", 5)
        cmbDB001537.Items.Add("6 Redditi corrisposti da altri soggetti e dei quali il dipendente ha chiesto di tenere conto nelle operazioni di conguaglio", 6)
        cmbDB001537.Items.Add("7 Altro", 7)

        ' These codes look numeric but are added as strings ("1" to "6" plus "A"), so
        ' SelectedValue returns a String, and comparing it with an Integer would use Visual
        ' Basic's implicit conversion.
        cmbDC001051.Items.Add("", "")
        cmbDC001051.Items.Add("1 ENPAB – Ente Nazionale di Previdenza ed Assistenza a favore dei Biologi", "1")
        cmbDC001051.Items.Add("2 ENPAM – Ente Nazionale di Previdenza ed Assistenza dei Medici e degli Odontoiatri", "2")
        cmbDC001051.Items.Add("3 ENPAP – Ente Nazionale di Previdenza ed Assistenza per gli Psicologi", "3")
        cmbDC001051.Items.Add("4 ENPAPI – Ente Nazionale di Previdenza e Assistenza della Professione Infermieristica", "4")
        cmbDC001051.Items.Add("5 ENPAV – Ente Nazionale di Previdenza ed Assistenza dei Veterinari", "5")
        cmbDC001051.Items.Add("6 INPGI – Istituto Nazionale di Previdenza dei Giornalisti Italiani 'Giovanni Amendola'", "6")
        cmbDC001051.Items.Add("A ALTRO", "A")

        ' Letter codes A to N are stored as strings, each label naming the body that its code
        ' belongs to.
        cmbDC001053.Items.Add("", "")
        cmbDC001053.Items.Add("A ENPAB Biologo specialista ambulatoriale", "A")
        cmbDC001053.Items.Add("B ENPAM Medico specialista ambulatoriale", "B")
        cmbDC001053.Items.Add("C ENPAM Medico della Medicina dei Servizi a tempo indeterminato", "C")
        cmbDC001053.Items.Add("D ENPAM Medico dell’Emergenza territoriale a tempo indeterminato", "D")
        cmbDC001053.Items.Add("E ENPAM Medico della Continuità assistenziale a tempo indeterminato", "E")
        cmbDC001053.Items.Add("F ENPAM Transitato alla dipendenza – gestione ambulatoriali", "F")
        cmbDC001053.Items.Add("G ENPAM Transitato alla dipendenza – gestione medicina generale", "G")
        cmbDC001053.Items.Add("H ENPAP Psicologo specialista ambulatoriale", "H")
        cmbDC001053.Items.Add("I ENPAPI Infermieri iscritti alla Gestione Separata ENPAPI", "I")
        cmbDC001053.Items.Add("L ENPAV Veterinario specialista ambulatoriale", "L")
        cmbDC001053.Items.Add("M INPGI Giornalista lavoro dipendente", "M")
        cmbDC001053.Items.Add("N INPGI Giornalista lavoro parasubordinato", "N")

        ' Codes may be one or two characters ("L1", "M1", "O1", "V1"), and the blank entry stores
        ' "".
        cmbAU001001.Items.Add("", "")
        cmbAU001001.Items.Add("A – prestazioni di lavoro autonomo rientranti nell’esercizio di arte o professione abituale;", "A")
        cmbAU001001.Items.Add("B – utilizzazione economica, da parte dell’autore o dell’inventore, di opere dell’ingegno, di brevetti industriali e di processi, formule o informazioni relativi ad esperienze acquisite in campo industriale, commerciale o scientifico;", "B")
        cmbAU001001.Items.Add("C – utili derivanti da contratti di associazione in partecipazione e da contratti di cointeressenza, quando l’apporto è costituito esclusivamente dalla prestazione di lavoro;", "C")
        cmbAU001001.Items.Add("D – utili spettanti ai soci promotori ed ai soci fondatori delle società di capitali;", "D")
        cmbAU001001.Items.Add("E – levata di protesti cambiari da parte dei segretari comunali;", "E")
        cmbAU001001.Items.Add("G – indennità corrisposte per la cessazione di attività sportiva professionale;", "G")
        cmbAU001001.Items.Add("H – indennità corrisposte per la cessazione dei rapporti di agenzia delle persone fisiche e delle società di persone con esclusione delle somme maturate entro il 31 dicembre 2003, già imputate per competenza e tassate come reddito d’impresa;", "H")
        cmbAU001001.Items.Add("I – indennità corrisposte per la cessazione da funzioni notarili;", "I")
        cmbAU001001.Items.Add("L – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti dagli aventi causa a titolo gratuito (ad es. eredi e legatari dell’autore e inventore);", "L")
        cmbAU001001.Items.Add("L1 – redditi derivanti dall’utilizzazione economica di opere dell’ingegno, di brevetti industriali e di processi, formule e informazioni relativi a esperienze acquisite in campo industriale, commerciale o scientifico, che sono percepiti da soggetti che abbiano acquistato a titolo oneroso i diritti alla loro utilizzazione;", "L1")
        cmbAU001001.Items.Add("M – prestazioni di lavoro autonomo non esercitate abitualmente;", "M")
        cmbAU001001.Items.Add("M1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere;", "M1")
        cmbAU001001.Items.Add("N – indennità di trasferta, rimborso forfetario di spese, premi e compensi erogati:", "N")
        cmbAU001001.Items.Add("O – prestazioni di lavoro autonomo non esercitate abitualmente, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O")
        cmbAU001001.Items.Add("O1 – redditi derivanti dall’assunzione di obblighi di fare, di non fare o permettere, per le quali non sussiste l’obbligo di iscrizione alla gestione separata (Circ. INPS n. 104/2001);", "O1")
        cmbAU001001.Items.Add("P – compensi corrisposti a soggetti non residenti;", "P")
        cmbAU001001.Items.Add("Q – provvigioni corrisposte ad agente o rappresentante di commercio monomandatario;", "Q")
        cmbAU001001.Items.Add("R – provvigioni corrisposte ad agente o rappresentante di commercio plurimandatario;", "R")
        cmbAU001001.Items.Add("S – provvigioni corrisposte a commissionario;", "S")
        cmbAU001001.Items.Add("T – provvigioni corrisposte a mediatore;", "T")
        cmbAU001001.Items.Add("U – provvigioni corrisposte a procacciatore di affari;", "U")
        cmbAU001001.Items.Add("V – provvigioni corrisposte a incaricato per le vendite a domicilio;", "V")
        cmbAU001001.Items.Add("V1 – redditi derivanti da attività commerciali non esercitate abitualmente (ad esempio, provvigioni corrisposte per prestazioni occasionali ad agente o rappresentante di commercio, mediatore, procacciatore d’affari o incaricato per le vendite a domicilio);", "V1")
        cmbAU001001.Items.Add("W – corrispettivi erogati nel 2015 per prestazioni relative a contratti d’appalto;", "W")
        cmbAU001001.Items.Add("X – canoni corrisposti nel 2004 da società o enti residenti;", "X")
        cmbAU001001.Items.Add("Y – canoni corrisposti dal 1° gennaio 2005 al 26 luglio 2005 da società o enti residenti;", "Y")
        cmbAU001001.Items.Add("Z – titolo diverso dai precedenti.", "Z")

        ' Unlike the other lists, this one has no blank entry, so its first real choice is "0" and
        ' the empty value is never offered.
        cmbAU001006.Items.Add("0 - Redditi soggetti a ritenuta", "0")
        cmbAU001006.Items.Add("1 - somme che non hanno concorso a formare il reddito imponibile, relativo ai compensi percepiti dai docenti e dai ricercatori;", "1")
        cmbAU001006.Items.Add("2 - somme che non hanno concorso a formare il reddito imponibile per i lavoratori appartenenti alle categorie individuate con Decreto del Ministro dell’Economia e delle Finanze del 3 giugno 2011;", "2")
        cmbAU001006.Items.Add("3 - erogazione di altri redditi non soggetti a ritenuta ovvero esenti.", "3")

        ' Only a subset of codes is offered here (2, 4 and A), all stored as strings.
        cmbAU001031.Items.Add("", "")
        cmbAU001031.Items.Add("2 - ENPAM – Ente Nazionale di Previdenza ed Assistenza dei Medici e degli Odontoiatri", "2")
        cmbAU001031.Items.Add("4 - ENPAPI – Ente Nazionale di Previdenza e Assistenza della Professione Infermieristica", "4")
        cmbAU001031.Items.Add("A - ALTRO", "A")
        cmbAU001033.Items.Add("", "")
        cmbAU001033.Items.Add("O - ENPAM Medico di assistenza primaria", "O")
        cmbAU001033.Items.Add("P - ENPAM Pediatra di libera scelta", "P")
        cmbAU001033.Items.Add("Q - ENPAM Medico specialista esterno", "Q")
        cmbAU001033.Items.Add("R - ENPAM Medico della Medicina dei Servizi a tempo determinato", "R")
        cmbAU001033.Items.Add("S - ENPAM Medico dell’Emergenza territoriale a tempo determinato", "S")
        cmbAU001033.Items.Add("T - ENPAM Medico della Continuità assistenziale a tempo determinato", "T")
        cmbAU001033.Items.Add("U - ENPAPI Infermieri prestatori d’opera occasionali", "U")
        ' The normal path leaves here, so the handler below runs only after an error.
        Exit Sub

ErrProc:
        ' Restores the normal mouse cursor in case a wait cursor was shown, so the user is not
        ' left with a busy pointer after the error.
        Cursor.Current = Cursors.Default

        ' Unless GestioneERRORE answers "N", execution resumes at the statement after the one that
        ' failed, so the lists still fill as far as possible. Only an "N" answer falls through to
        ' the cleanup below and ends the routine.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCombo", False) <> "N" Then Resume Next
        ' Closes the country recordset only when the failure left it open; calling Close on a
        ' recordset that is not open would raise a new error inside the handler.
        If rec.State = ADODB.ObjectStateEnum.adStateOpen Then rec.Close()
    End Sub

    ''' <summary>
    ''' Runs each time the tax-code box loses focus, so it may run many times per record. It must
    ''' therefore fill only what is still empty and leave values the user typed unchanged.
    ''' </summary>
    Private Sub txtCF_LostFocus(sender As Object, e As System.EventArgs) Handles txtCF.LostFocus
        On Error GoTo ErrProc
        ' Only a code that is 16 characters long after trimming is used; shorter or longer input
        ' is ignored. For example, " ABCDEFGHIJKLMNOP " trims to 16 characters and is processed,
        ' while a 15-character code leaves every field untouched.
        If Len(Trim(txtCF.Text)) = 16 Then

            ' Birth place is derived only when the box is empty, so a place typed by the user
            ' survives later focus changes.
            If Trim(txtCOMUNENASCITA.Text) = "" Then
                txtCOMUNENASCITA.Text = ComuneNascitaDaCodiceFiscale(txtCF.Text)
                ' The province is looked up from the place just written above, so it depends on
                ' that step running first. A province that is already filled is kept, and the
                ' lookup is skipped entirely when the place was already present.
                If Trim(txtPRNASCITA.Text) = "" Then
                    txtPRNASCITA.Text = ProvinciaDaComune(txtCOMUNENASCITA.Text)
                End If
            End If

            ' The birth date, too, is filled only when empty, independently of the place fields.
            If Trim(txtDATANASCITA.Text) = "" Then
                txtDATANASCITA.Text = DataNascitaDaCodiceFicale(txtCF.Text)
            End If

            ' Sex is overwritten every time, unlike the other fields. The value from
            ' SessoDaCodiceFiscale must match one of the values stored in cmbSESSO, or no item
            ' will be selected.
            cmbSESSO.SelectedValue = SessoDaCodiceFiscale(txtCF.Text)

        End If


        Exit Sub
' Error path for the focus handler: it restores the cursor and the form's enabled state before
' asking GestioneERRORE how to continue.
ErrProc:
        Cursor.Current = Cursors.Default
        ' Re-enables the form so that an error cannot leave the whole window unusable.
        Me.Enabled = True
        ' An answer other than "N" resumes after the failing statement; an "N" answer reaches End,
        ' which stops the whole application, not just this handler.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " txt01DettCF_TextChanged", False) <> "N" Then Resume Next
        End

    End Sub

    Private Sub chkQuadroG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkQuadroG.CheckedChanged
        ' TabPages.Item is zero-based, so index 1 is the second tab page. Its enabled state and
        ' the command button's enabled state always follow the checkbox together.
        Me.tabCertificazione.TabPages.Item(1).Enabled = chkQuadroG.Checked
        cmdQuadroG.Enabled = chkQuadroG.Checked
    End Sub

    Private Sub chkQuadroH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkQuadroH.CheckedChanged
        ' Index 2 is the third tab page, which follows chkQuadroH in the same way that the second
        ' page follows chkQuadroG.
        Me.tabCertificazione.TabPages.Item(2).Enabled = chkQuadroH.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
    End Sub

End Class
