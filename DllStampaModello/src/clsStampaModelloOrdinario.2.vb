' Builds the field values for a multi-sheet declaration print from an ADO database and hands each
' sheet's values to its own CreaFoglio routine. IniziaStampa reads the company record, the
' frontispiece and the CT contact record first. It then walks every matching row of table D, and
' for each one reads its G1 and H modules, plus the G2 and G3 rows of each G1 module. Values go
' into fixed-size String arrays where the slot number usually equals the column suffix. Header
' values kept in shared fields and locals (fiscal codes, names, address, signature date) are
' copied into every later sheet, so the header reads must come before the D loop. NomeCampoSQL
' brackets the caller's sort column before it is spliced into the D query, and a placeholder
' branch sends X-filled values through every builder without reading any table.
Imports DllStampaModello.BasCostanti
Imports ADODB
Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Returns False only when ControllaEsistenzaModelli(Path) returns False; every other path,
    ''' including the error handler, leaves the True set at the start. Idc selects the declaration
    ''' in every query and CodiceAzienda the company. A non-zero Progressivo limits table D to one
    ''' PROGRESSIVO. CampoDOrdinamento names the D column used for ORDER BY, and also for an
    ''' equality filter when CampoOrdinamentoDaStampare is not empty. ConnnessioneVista goes only to
    ''' ApriDataBase, and Base is closed before the method returns.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, _
                                ByVal Idc As String, _
                                ByVal ConnnessioneVista As String, _
                                ByVal CodiceAzienda As String, _
                                ByVal Progressivo As Long, _
                                ByVal CampoDOrdinamento As String, _
                                ByVal CampoOrdinamentoDaStampare As String) As Boolean
        'True =Fine stampa correttA
        'False= Fine stampa errata

        IniziaStampa = True
        ' From here any runtime error jumps to GESTIONE_ERRORE, for example a missing column name,
        ' or a null reaching CInt or CDec. If GestioneERRORE does not answer "N", Resume Next
        ' carries on with the statement after the failing one. A single bad value then leaves its
        ' slot as it was instead of stopping the print.
        On Error GoTo GESTIONE_ERRORE

        ' Seventeen slots, 0 to 16: the legal representative's code is split one character per
        ' slot into 1 to 16, and slot 0 is never written. A code longer than 16 characters reaches
        ' index 17, which is out of range and goes to the error handler.
        Dim CFCollSpezzato(16) As String

        'SOGLIA ACCONT
        'CREDITO COMPENSATO
        'INTERMEDIARIO
        Dim FoglioUno(22) As String
        'CONTRIBUENTE
        Dim FoglioDue(9) As String
        'RAPP.LEGALE
        Dim FoglioTre(38) As String
        'QUADRO A
        Dim FoglioQuattro(167) As String
        'QUADRO B
        Dim FoglioCinque(399) As String
        'QUADRO C
        Dim FoglioSei(572) As String
        'QUADRO D SEZ 1
        Dim FoglioSette(572) As String
        ' Companion to FoglioSette: slots 1 to 67 receive marks, Boolean texts and amounts from
        ' the G2 DB601 to DB610 columns. Both arrays go to CreaFoglio7 together.
        Dim FoglioSetteValori(67) As String
        'QUADRO D SEZ 2
        Dim FoglioOtto(76) As String
        ' Each of these three 13-slot arrays holds twelve marks, in slots 1 to 12, derived from
        ' FoglioOtto slots 8, 14 and 34 respectively. Slot 0 is never written in the database
        ' branch.
        Dim FoglioOttovalori1prima(12) As String
        Dim FoglioOttovalori1seconda(12) As String
        Dim FoglioOttovalori2(12) As String
        'QUADRO E
        Dim FoglioNove(893) As String
        'QUADRO F
        Dim FoglioDieci(916) As String
        'QUADRO G
        Dim FoglioUndici(43) As String

        'QUADRO H
        Dim FoglioDodici(138) As String

        ' Resized to 17 empty strings once the template check passes, then passed to CreaFoglio2
        ' in place of CFAZ when table CT has no row.
        Dim FrontespizioColl() As String

        ' Legal representative values read from AB_AZIENDE and used only on the frontispiece. They
        ' start as "" so those boxes print blank when the company row is missing.
        Dim RCFColl As String = ""
        Dim RCODICECARICAColl As String = ""
        Dim RCOGNOMEColl As String = ""
        Dim RNOMEColl As String = ""

        ' Company address and codes that end up only in the D-row sheet FoglioTre, slots 4 to 7,
        ' 10 and 11. They stay "" when AB_AZIENDE has no row.
        Dim COMUNEColl As String = ""
        Dim PrColl As String = ""
        Dim CAPColl As String = ""
        Dim INDIRIZZOColl As String = ""
        Dim CODICEATTIVITAColl As String = ""
        Dim CODICESEDEColl As String = ""

        ' Taken from AB_FRONTESPIZIO.DATAFIRMA and reused for slots 36 to 38 of every D-row sheet.
        ' Without a frontispiece row it stays "" and those slots stay blank.
        Dim DataFirma As String = ""

        ' Rs2 serves four reads in turn: company, frontispiece, CT, and finally the outer cursor
        ' over D. Rs1 walks the G1 modules and then the H modules of the current D row, and Rs3
        ' opens G2 and G3 for the current module. Each one is closed and set to Nothing before it
        ' is reassigned.
        Dim Rs2 As New Recordset
        Dim Rs1 As New Recordset
        Dim Rs3 As New Recordset


        ' Empties the list on FrmL and drops PDFPrincipale, so each call starts with an empty list
        ' and no main PDF.
        FrmL.lstvLista.Items.Clear()
        PDFPrincipale = Nothing

        Dim IdNumerico As Long
        ' Idc ends up either as the plain digits of a Long or as the literal NULL, so only those
        ' two forms are spliced into the ID= conditions below. For example " 042" becomes "42",
        ' while "abc" or "" becomes "NULL". ID=NULL matches no row under standard SQL comparison,
        ' so every data query then returns nothing.
        If Long.TryParse(Idc, IdNumerico) Then
            Idc = IdNumerico.ToString()
        Else
            Idc = "NULL"
        End If

        ' The template path and the normalised Idc are kept in fields that outlive this call.
        PathModelli = Path
        IDs = Idc

        ' Doubling each apostrophe lets these two values sit inside single-quoted SQL literals: a
        ' code AB'1 becomes AB''1. The sort column is used as a column name rather than as a
        ' literal, so it goes through NomeCampoSQL instead.
        CodiceAzienda = Replace(CodiceAzienda, "'", "''")
        CampoOrdinamentoDaStampare = Replace(CampoOrdinamentoDaStampare, "'", "''")
        CampoDOrdinamento = NomeCampoSQL(CampoDOrdinamento)

        ' Base, the connection used by every Open below, is referenced only after this call. It is
        ' closed at the end on the normal path and in the handler when processing stops there.
        ApriDataBase(ConnnessioneVista)

        ' The template check decides the result. When it returns False nothing is queried and no
        ' progress form is shown, and control falls through to closing Base with the function
        ' returning False.
        IniziaStampa = ControllaEsistenzaModelli(Path)
        If IniziaStampa = False Then  ' ESCO PERCHE MANCANO I FILE DEI MODELLI
        Else

            Dim I%

            ' ReDim creates a fresh array whose String elements are Nothing, which is why the loop
            ' below sets each one to "" explicitly.
            ReDim FrontespizioColl(16)

            For I% = 0 To 16
                FrontespizioColl(I%) = ""
            Next I%


            ' A non-zero Progressivo becomes an extra AND clause, for example 7 gives " AND
            ' PROGRESSIVO=7 ". It is appended only to the D query, and the G1, G2, G3 and H
            ' queries then follow the PROGRESSIVO of whichever D row is current.
            If Progressivo <> 0 Then
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            Else
                ' Zero means no restriction, so every D row for the ID and company is printed.
                FiltroSingoloprogessivo = ""
            End If


            ' The wait cursor is set again before the slower database steps further on, and it is
            ' restored to Default only at the end or in the handler.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' A new progress form is created and shown on every run that passes the template
            ' check.
            frmProg = New frmProgresso
            frmProg.Show()

            ' The presence of CU2016.sln in the startup folder switches to the placeholder branch.
            ' No table is read, and each builder from CreaFoglio1 to CreaFoglio12 is called
            ' exactly once with X-filled values. Sheets 4 to 12 receive "0" and "XX" where the
            ' database branch passes PROGRESSIVO and MODULO.
            If System.IO.File.Exists(Application.StartupPath & "\CU2016.sln") = True Then

                'ATTENZIONE
                'VARIABILE DI TEST
                'SE 1=TEST 
                Prova = 1



                'FRONTESPIZIO MODELLO ORDINARIO
                CFAZINTERO = "XXXXXXXXXXXXXXXX"
                ' Only slots 1 to 16 are filled, the same layout the database branch uses when it
                ' splits a fiscal code one character per slot.
                For I% = 1 To 16
                    CFAZ(I%) = "X"
                Next I%
                ' Placeholder names and contacts go into the shared company fields the
                ' frontispiece and D-row sheets read.
                DENOMINAZIONEAZ = "XXXXXXXXXXXXXXX"
                NOMEAZ = "XXXXXXXXXXXXXXX"

                TELAZ = "XXXXXXXXXXXXXXX"
                EMAILAZ = "XXXXXXXXXXXXXXX"

                'QUADRO B
                For I% = 1 To 16
                    ' Same 1 to 16 layout as CFAZ, so CreaFoglio1 receives a fully marked split
                    ' code for the legal representative.
                    CFCollSpezzato(I%) = "X"
                Next I%

                'RAPP.LEGALE
                RCFColl = "XXXXXXXXXXXXXXXX"
                RCODICECARICAColl = "XXXXXX"
                RCOGNOMEColl = "XXXXXXXXXXXXXXX"
                RNOMEColl = "XXXXXXXXXXXXXXX"

                ' Placeholder intermediary code and address values, sized roughly like real
                ' entries: two characters for the province, five for the postcode.
                CFINTERMEDIARIO = "XXXXXXXXXXXXXXXX"
                COMUNEColl = "XXXXXXXXXXXXXXXX"
                PrColl = "XX"
                CAPColl = "XXXXX"

                INDIRIZZOColl = "XXXXXXXXXXXXXXXX"
                CODICEATTIVITAColl = "XXX"
                CODICESEDEColl = "XXX"


                ' In this branch every array goes through SvuotaCampi before any builder runs. In
                ' the database branch, SvuotaCampi is applied per sheet and per slot range just
                ' before each fill.
                SvuotaCampi(FoglioUno, 0, FoglioUno.Length)
                SvuotaCampi(FoglioDue, 0, FoglioDue.Length)
                SvuotaCampi(FoglioTre, 0, FoglioTre.Length)
                SvuotaCampi(FoglioQuattro, 0, FoglioQuattro.Length)
                SvuotaCampi(FoglioCinque, 0, FoglioCinque.Length)
                SvuotaCampi(FoglioSei, 0, FoglioSei.Length)
                SvuotaCampi(FoglioSetteValori, 0, FoglioSetteValori.Length)
                SvuotaCampi(FoglioSette, 0, FoglioSette.Length)
                SvuotaCampi(FoglioOtto, 0, FoglioOtto.Length)
                SvuotaCampi(FoglioNove, 0, FoglioNove.Length)
                SvuotaCampi(FoglioDieci, 0, FoglioDieci.Length)
                SvuotaCampi(FoglioUndici, 0, FoglioUndici.Length)
                SvuotaCampi(FoglioDodici, 0, FoglioDodici.Length)
                SvuotaCampi(FoglioOttovalori1prima, 0, FoglioOttovalori1prima.Length)
                SvuotaCampi(FoglioOttovalori1seconda, 0, FoglioOttovalori1seconda.Length)
                SvuotaCampi(FoglioOttovalori2, 0, FoglioOttovalori2.Length)

                ' Each builder is called once, in sheet order. FoglioSette and FoglioOtto go with
                ' their companion value arrays, as in the database branch.
                CreaFoglio1(FoglioUno, CFAZ, CFCollSpezzato)
                CreaFoglio2(FoglioDue, CFAZ)
                CreaFoglio3(FoglioTre)
                CreaFoglio4(FoglioQuattro, "0", "XX", CFAZINTERO)
                CreaFoglio5(FoglioCinque, "0", "XX", CFAZINTERO)
                CreaFoglio6(FoglioSei, "0", "XX", CFAZINTERO)
                CreaFoglio7(FoglioSette, "0", "XX", CFAZINTERO, FoglioSetteValori)
                ' CreaFoglio8 receives the three twelve-box arrays here without the
                ' character-to-mark conversion the database branch applies.
                CreaFoglio8(FoglioOtto, "0", "XX", CFAZINTERO, FoglioOttovalori1prima, FoglioOttovalori1seconda, FoglioOttovalori2)
                CreaFoglio9(FoglioNove, "0", "XX", CFAZINTERO)
                CreaFoglio10(FoglioDieci, "0", "XX", CFAZINTERO)
                CreaFoglio11(FoglioUndici, "0", "XX", CFAZINTERO)
                CreaFoglio12(FoglioDodici, "0", "XX", CFAZINTERO)

                'FINE TEST

            Else

                'LEGGO ANAGRAFICA AZIENDA 
                Rs2 = New ADODB.Recordset
                ' First header read. Only the first AB_AZIENDE row for the company is used; when
                ' none exists the shared company fields are not assigned here.
                Rs2.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & CodiceAzienda & "'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

                ' c1% steps through sheet slots in the G3 block, and the numbered counters drive
                ' the For loops below. Visual Basic names are case-insensitive, so B13%, B15% and
                ' the others in the loops are these same b13%, b15% variables.
                Dim c1%
                Dim B1%
                Dim B3%
                Dim B9%
                Dim b13%
                Dim b14%
                Dim b15%
                Dim b16%
                Dim b17%
                Dim b18%
                Dim b19%
                Dim b20%
                Dim b21%
                Dim b22%
                Dim b23%
                Dim b24%
                Dim b25%
                Dim b26%
                Dim b27%
                Dim b28%
                Dim b29%
                Dim b30%
                Dim b31%
                Dim b32%
                Dim b33%
                Dim b34%
                Dim b35%
                Dim b36%
                Dim b37%
                Dim b38%
                Dim b39%
                Dim b40%
                Dim b41%
                Dim b42%
                Dim b43%
                Dim b44%
                Dim b45%
                Dim b46%
                Dim b47%
                Dim b48%
                Dim b49%
                Dim b50%
                Dim b51%

                ' Everything up to the matching End If runs only when AB_AZIENDE returned a row.
                If Rs2.EOF = False Then
                    ' CFAZINTERO keeps the whole code for boxes that print it in one piece, while
                    ' the loop below splits the same value into CFAZ.
                    CFAZINTERO = Rs2.Fields("CF").Value

                    'SPEZZETTO CODICE FISCALE PER RIMPIAZZARE SUI MODELLI
                    If Len(Rs2.Fields("CF").Value) > 0 Then
                        ' Slot i gets character i of the code, so a 16-character code fills
                        ' CFAZ(1) to CFAZ(16) and index 0 is never used.
                        For B1% = 1 To Len(Rs2.Fields("CF").Value)
                            CFAZ(B1%) = Mid(Rs2.Fields("CF").Value, B1%, 1)
                        Next B1%
                    End If

                    ' The PERSONA flag picks the name layout. True puts the surname in
                    ' DENOMINAZIONEAZ and the first name in NOMEAZ. Otherwise the company name RS
                    ' goes into DENOMINAZIONEAZ and NOMEAZ becomes "", so the first-name box
                    ' prints blank.
                    If Rs2.Fields("PERSONA").Value = True Then
                        'PERSONA FISICA
                        DENOMINAZIONEAZ = Rs2.Fields("COGNOME").Value
                        NOMEAZ = Rs2.Fields("NOME").Value
                    Else
                        DENOMINAZIONEAZ = Rs2.Fields("RS").Value
                        NOMEAZ = ""

                    End If

                    ' Phone and e-mail reach both the frontispiece, in slots 6 and 7, and every
                    ' D-row sheet, in slots 8 and 9.
                    TELAZ = Rs2.Fields("TEL_FAX").Value
                    EMAILAZ = Rs2.Fields("EMAIL").Value

                    'RAPP.LEG
                    'SPEZZETTO CODICE FISCALE PER RIMPIAZZARE SUI MODELLI
                    If Len(Rs2.Fields("RCFRS").Value) > 0 Then
                        ' RCFRS fills the split legal-representative boxes, while RCF, read just
                        ' below, fills the single box FoglioUno(8). The two columns are read
                        ' independently.
                        For B3% = 1 To Len(Rs2.Fields("RCFRS").Value)
                            CFCollSpezzato(B3%) = Mid(Rs2.Fields("RCFRS").Value, B3%, 1)
                        Next B3%
                    End If

                    RCFColl = Rs2.Fields("RCF").Value
                    RCODICECARICAColl = Rs2.Fields("RCODICECARICA").Value
                    RCOGNOMEColl = Rs2.Fields("RCOGNOME").Value
                    RNOMEColl = Rs2.Fields("RNOME").Value

                    'INTERMEDIARIO
                    CFINTERMEDIARIO = Rs2.Fields("INTCF").Value

                    ' Address and activity codes are read once and repeated on every D-row sheet.
                    COMUNEColl = Rs2.Fields("COMUNE").Value
                    PrColl = Rs2.Fields("PR").Value
                    CAPColl = Rs2.Fields("CAP").Value

                    INDIRIZZOColl = Rs2.Fields("INDIRIZZO").Value

                    CODICEATTIVITAColl = Rs2.Fields("CODICEATTIVITA").Value
                    CODICESEDEColl = Rs2.Fields("CODICESEDE").Value

                End If
                ' The company cursor is closed and released before Rs2 is reopened on the
                ' frontispiece.
                Rs2.Close()
                Rs2 = Nothing

                Rs2 = New ADODB.Recordset
                ' Second header read: the frontispiece for this declaration ID and company.
                Rs2.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

                ' Without a frontispiece row FoglioUno is not filled here and DataFirma, FIRMA and
                ' FIRMAINT are not set, but CreaFoglio1 is still called afterwards.
                If Rs2.EOF = False Then

                    'INTESTAZIONE FRONTESPIZIO

                    SvuotaCampi(FoglioUno, 0, 22)

                    'CONTRIBUENTE
                    'COMPILAZIONE MODELLO 730
                    FoglioUno(1) = ""
                    'ORDINARIO PRESENTATO DAL CONTRIBUENTE
                    FoglioUno(2) = ""

                    ' TIPOINVIO decides which of the two boxes is marked: "1" marks slot 2, "2"
                    ' marks slot 1, and any other value leaves both as the blanks set just above.
                    Select Case Rs2.Fields("TIPOINVIO").Value

                        Case "1"
                            FoglioUno(1) = ""
                            FoglioUno(2) = "X"
                        Case "2"
                            FoglioUno(1) = "X"
                            FoglioUno(2) = ""

                    End Select

                    'DATI DEL CONTRIBUENTE

                    'CODICE FISCALE
                    FoglioUno(3) = CFAZINTERO


                    'SE ENTE
                    FoglioUno(4) = DENOMINAZIONEAZ
                    'SE PERSONA FISICA 
                    FoglioUno(5) = NOMEAZ

                    ' Contacts come from the company row, not from the frontispiece.
                    FoglioUno(6) = TELAZ
                    FoglioUno(7) = EMAILAZ

                    'RAPPRESENTANTE LEGALE 
                    'CODICE FISCALE
                    FoglioUno(8) = RCFColl
                    'CODICECARICA
                    FoglioUno(9) = RCODICECARICAColl

                    'FOGLI ALLEGATI
                    FoglioUno(10) = ""
                    FoglioUno(11) = RCOGNOMEColl
                    ' Slot 13, two lines further on, adds NG and NH as integers, so 2 and 3 give
                    ' "5". A null in either column fails in CInt and goes to the error handler.
                    FoglioUno(12) = RNOMEColl

                    'FOGLI ALLEGATI PRESENTATI
                    FoglioUno(13) = CStr(CInt(Rs2.Fields("NG").Value) + CInt(Rs2.Fields("NH").Value))

                    'ALTRI ALLEGATI 
                    FoglioUno(14) = Rs2.Fields("CT").Value

                    'INTERMEDIARIO
                    FoglioUno(15) = ""
                    'CODICEFISCALE 
                    FoglioUno(16) = CFINTERMEDIARIO

                    'IMPEGNO 
                    FoglioUno(17) = ""
                    ' The commitment type is copied only when the intermediary code is non-blank
                    ' after trimming; otherwise slot 17 keeps the "" set just above.
                    If Trim(CFINTERMEDIARIO) <> "" Then
                        'TIPO DELL'IMPEGNO 
                        FoglioUno(17) = Rs2.Fields("TIPO_IMPEGNO").Value
                    End If
                    'TRASMISSIONE TELEMATICA
                    'DATA DELL'IMPEGNO
                    FoglioUno(18) = ""
                    FoglioUno(19) = ""
                    FoglioUno(20) = ""
                    ' The commitment date becomes a two-digit day, a two-digit month and a
                    ' four-digit year: a day of 5 gives "05", a month of 11 gives "11". IsDate is
                    ' tested before CDate, so an empty or unparseable value leaves slots 18 to 20
                    ' blank instead of raising an error.
                    If Len(Rs2.Fields("DATAIMPEGNO").Value) > 0 Then
                        If IsDate(Rs2.Fields("DATAIMPEGNO").Value) = True Then
                            FoglioUno(18) = Format(CDate(Rs2.Fields("DATAIMPEGNO").Value).Day, "00")
                            FoglioUno(19) = Format(CDate(Rs2.Fields("DATAIMPEGNO").Value).Month, "00")
                            FoglioUno(20) = CStr(CDate(Rs2.Fields("DATAIMPEGNO").Value).Year)
                        End If
                    End If

                    '-------------------------------------------------------------------------------
                    'DATA DI FINE 
                    DataFirma = Rs2.Fields("DATAFIRMA").Value
                    ' Both signature values are kept in shared fields, and a database null becomes
                    ' "" instead of being assigned directly.
                    If IsDBNull(Rs2.Fields("FIRMASTINT").Value) = False Then
                        FIRMAINT = Rs2.Fields("FIRMASTINT").Value
                    Else
                        FIRMAINT = ""
                    End If
                    If IsDBNull(Rs2.Fields("FIRMAST").Value) = False Then
                        FIRMA = Rs2.Fields("FIRMAST").Value
                    Else
                        FIRMA = ""
                    End If
                End If
                ' Closing the frontispiece cursor; CreaFoglio1 then runs with the split company
                ' and legal-representative codes, whether or not a frontispiece row existed.
                Rs2.Close()
                Rs2 = Nothing


                'SE DOPO IL PRIMO RECORDSET SI POSSONO RICAVARE TUTTI I DATI PER IL FRONTE SPIZIO
                CreaFoglio1(FoglioUno, CFAZ, CFCollSpezzato)

                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                Rs2 = New ADODB.Recordset
                ' Third header read: table CT for the same ID and company supplies the contact
                ' sheet FoglioDue.
                Rs2.Open("SELECT * FROM CT WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                If Rs2.EOF = False Then
                    ' FoglioDue goes through SvuotaCampi and is filled only when a CT row exists,
                    ' and in that case CFAZ goes along with it to CreaFoglio2.
                    SvuotaCampi(FoglioDue, 0, 9)
                    FoglioDue(1) = Rs2.Fields("CELLULARE").Value
                    FoglioDue(2) = Rs2.Fields("EMAIL").Value
                    FoglioDue(3) = ""
                    ' FISCONLINE is a true/false column turned into a mark: true gives "X",
                    ' anything else leaves the "" set just above.
                    If Rs2.Fields("FISCONLINE").Value = True Then
                        FoglioDue(3) = "X"
                    End If

                    FoglioDue(4) = Rs2.Fields("CODSEDEENTRATEL").Value

                    ' The intermediary's code, Entratel office, mobile and e-mail come from CT
                    ' itself, not from the AB_AZIENDE intermediary field.
                    FoglioDue(5) = Rs2.Fields("INTCF").Value
                    FoglioDue(6) = Rs2.Fields("INTCODSEDEENTRATEL").Value
                    FoglioDue(7) = Rs2.Fields("INTCELLULARE").Value
                    FoglioDue(8) = Rs2.Fields("INTEMAIL").Value
                    ' The sostituto's signature box, as FISCONLINE's above.
                    If Rs2.Fields("FIRMASOSTITUTO").Value = True Then
                        FoglioDue(9) = "X"
                    End If
                    CreaFoglio2(FoglioDue, CFAZ)

                Else
                    ' Without a CT row, CreaFoglio2 gets a FoglioDue with nothing written in this
                    ' branch, and the 17 empty strings of FrontespizioColl in place of CFAZ.
                    CreaFoglio2(FoglioDue, FrontespizioColl)
                End If
                ' Closing CT before Rs2 becomes the outer cursor over D.
                Rs2.Close()
                Rs2 = Nothing


                'FOGLI SINGOLI

                'LEGGE IL QUADRO D 
                'SE, UN SOLO QUADRO D PER CF FISCALE ALLORA ESCE 
                'FOGLIO 3
                For B13% = 1 To 16
                    ' CFSPEZZATO slots 1 to 16 are emptied before the D loop and again for every D
                    ' row, so a short or empty code never shows characters from a previous row.
                    CFSPEZZATO(B13%) = ""
                Next B13%


                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

                Rs2 = New ADODB.Recordset
                Dim AppFiltro As String
                AppFiltro = ""
                ' A non-empty value adds an equality test on the sort column. For example, a
                ' column COGNOME with the value ROSSI gives " AND [COGNOME]='ROSSI'", because
                ' NomeCampoSQL has already bracketed the name.
                If CampoOrdinamentoDaStampare <> "" Then
                    AppFiltro = " AND " & CampoDOrdinamento & "='" & CampoOrdinamentoDaStampare & "'"
                End If

                ' The outer cursor over D: one pass per matching row, sorted by the bracketed
                ' column, with the optional single-PROGRESSIVO filter and the equality filter
                ' appended. The PROGRESSIVO and CF of each row drive every module query and
                ' builder call of its pass.
                Rs2.Open("SELECT * FROM D WHERE ID=" & Idc & "  AND CodiceAz='" & CodiceAzienda & "'" & FiltroSingoloprogessivo & AppFiltro & " ORDER BY " & CampoDOrdinamento & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

                ' Each D row is processed in a fixed order: FoglioTre, then sheets 4 to 11 for
                ' each G1 module, then sheet 12 for each H module, then MoveNext. Rs2 must stay on
                ' the current row throughout, because the inner queries and builders read its
                ' PROGRESSIVO and CF.
                Do While Rs2.EOF = False
                    ' Slots 0 to 38 go through SvuotaCampi on every D row, and slot 0 is then
                    ' given a fixed year text that is the same for every row.
                    SvuotaCampi(FoglioTre, 0, 38)
                    'ANNO
                    FoglioTre(0) = "2015"
                    'CODICE FISCALE 
                    FoglioTre(1) = CFAZINTERO

                    'CONTRIBUENTE
                    'SE ENTE
                    FoglioTre(2) = DENOMINAZIONEAZ
                    'SE PERSONA FISICA 
                    FoglioTre(3) = NOMEAZ

                    ' Company address values read once from AB_AZIENDE are repeated on every D-row
                    ' sheet.
                    FoglioTre(4) = COMUNEColl
                    FoglioTre(5) = PrColl
                    FoglioTre(6) = CAPColl
                    FoglioTre(7) = INDIRIZZOColl
                    FoglioTre(8) = TELAZ
                    FoglioTre(9) = EMAILAZ

                    'CODICEATTIVITA
                    FoglioTre(10) = CODICEATTIVITAColl
                    'CODICESEDELavEnte
                    FoglioTre(11) = CODICESEDEColl

                    'CODICE FISCALE DEL SOGGETTO CHE COSTITUISCI NELL'ANNO DI IMPOSTA UNA CASA FAMIGLIA
                    'POI VESRIFICA SE INSERITO 

                    FoglioTre(12) = Rs2.Fields("CF").Value

                    ' CFSPEZZATO is refilled from this D row's CF one character per slot. A
                    ' 16-character code fills slots 1 to 16, and a shorter code leaves the
                    ' remaining slots "".
                    For B9% = 1 To 16
                        CFSPEZZATO(B9%) = ""
                    Next B9%

                    'SPEZZETTO CODICE FISCALE PER RIMPIAZZARE SUI MODELLI
                    If Len(Rs2.Fields("CF").Value) > 0 Then
                        For B9% = 1 To Len(Rs2.Fields("CF").Value)
                            CFSPEZZATO(B9%) = Mid(Rs2.Fields("CF").Value, B9%, 1)
                        Next B9%
                    End If

                    'COGNOME NOME
                    FoglioTre(13) = Rs2.Fields("COGNOME").Value
                    ' Surname, first name and sex are copied exactly as stored in D.
                    FoglioTre(14) = Rs2.Fields("NOME").Value
                    FoglioTre(15) = Rs2.Fields("SESSO").Value
                    'DATA PUO ESSERE ANCHE NULLA
                    FoglioTre(16) = ""
                    ' The birth date is split like the commitment date: day and month as two
                    ' digits, year as four, and all three blank when the value is empty or not a
                    ' date.
                    FoglioTre(17) = ""
                    FoglioTre(18) = ""
                    If Len(Rs2.Fields("DATANASCITA").Value) > 0 Then
                        If IsDate(Rs2.Fields("DATANASCITA").Value) = True Then
                            FoglioTre(16) = Format(CDate(Rs2.Fields("DATANASCITA").Value).Day, "00")
                            FoglioTre(17) = Format(CDate(Rs2.Fields("DATANASCITA").Value).Month, "00")
                            FoglioTre(18) = CStr(CDate(Rs2.Fields("DATANASCITA").Value).Year)
                        End If
                    End If

                    ' Birthplace and province are copied as stored.
                    FoglioTre(19) = Rs2.Fields("COMUNENASCITA").Value
                    FoglioTre(20) = Rs2.Fields("PRNASCITA").Value

                    ' Category, event and exclusion codes are copied unchanged into slots 21 to
                    ' 23.
                    FoglioTre(21) = Rs2.Fields("CATECORIEPARTICOLARI").Value
                    FoglioTre(22) = Rs2.Fields("EVENTIECCEZ").Value
                    FoglioTre(23) = Rs2.Fields("CASIDIESCLUSIONE").Value
                    ' Municipality values for two tax years, each with its municipality code, fill
                    ' slots 24 to 29 unchanged.
                    FoglioTre(24) = Rs2.Fields("COMUNE2015").Value
                    FoglioTre(25) = Rs2.Fields("PR2015").Value
                    FoglioTre(26) = Rs2.Fields("CODICECOMUNE2015").Value

                    FoglioTre(27) = Rs2.Fields("COMUNE2016").Value
                    FoglioTre(28) = Rs2.Fields("PR2016").Value
                    FoglioTre(29) = Rs2.Fields("CODICECOMUNE2016").Value

                    ' RCF and the E columns are copied unchanged into slots 30 to 35.
                    FoglioTre(30) = Rs2.Fields("RCF").Value
                    FoglioTre(31) = Rs2.Fields("ECF").Value
                    FoglioTre(32) = Rs2.Fields("ELOCALITA").Value
                    FoglioTre(33) = Rs2.Fields("EINDIRIZZO").Value
                    FoglioTre(34) = Rs2.Fields("ENORESSHUMAKER").Value
                    FoglioTre(35) = Rs2.Fields("ECODICESTATO").Value

                    'DATA DI INIZIO ATTIVITA IN ITALIA
                    FoglioTre(36) = ""
                    ' Slots 36 to 38 come from the frontispiece's DataFirma, not from the D row,
                    ' so every D-row sheet of one run shows the same three values.
                    FoglioTre(37) = ""
                    FoglioTre(38) = ""
                    If Len(DataFirma) > 0 Then
                        If IsDate(DataFirma) = True Then
                            FoglioTre(36) = Format(CDate(DataFirma).Day, "00")
                            FoglioTre(37) = Format(CDate(DataFirma).Month, "00")
                            ' Same IsDate guard as the other dates, so an empty DataFirma leaves
                            ' the three slots blank; CreaFoglio3 follows with the filled
                            ' FoglioTre.
                            FoglioTre(38) = CStr(CDate(DataFirma).Year)
                        End If
                    End If

                    'SE DOPO IL PRIMO RECORDSET SI POSSONO RICAVARE TUTTI I DATI PER IL FRONTE SPIZIO
                    CreaFoglio3(FoglioTre)

                    'LEGGE QUADRO A
                    Rs1 = New ADODB.Recordset
                    ' G1 modules of the current D row, matched on ID, company and the D row's
                    ' PROGRESSIVO and ordered by MODULO. Each module produces its own sheets 4 to
                    ' 11, and Rs1 is reused for H once this cursor is closed.
                    Rs1.Open("SELECT * FROM G1 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "'" & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                    ' Each module builds sheets 4, 5 and 6 from G1, adds slots 511 to 522 of sheet
                    ' 6 from G2, builds sheets 7, 8 and the first part of sheet 9 from G2, and
                    ' takes the rest of sheet 9 plus sheets 10 and 11 from G3.
                    Do While Rs1.EOF = False
                        'QUADRO B

                        SvuotaCampi(FoglioQuattro, 0, 167)

                        For B15% = 1 To 11
                            ' The slot number and the column suffix are the same number padded to
                            ' three digits: slot 7 reads DB001007, slot 21 reads DB001021. Slots
                            ' between the ranges, such as 12 to 20 or 37 to 50, are not read and
                            ' stay as SvuotaCampi left them.
                            FoglioQuattro(B15%) = Rs1.Fields("DB001" & Format(B15%, "000").ToString).Value
                        Next
                        For B17% = 21 To 36
                            FoglioQuattro(B17%) = Rs1.Fields("DB001" & Format(B17%, "000").ToString).Value
                        Next

                        ' Pairs and short runs outside the loops keep the same slot-equals-suffix
                        ' rule.
                        FoglioQuattro(51) = Rs1.Fields("DB001051").Value
                        FoglioQuattro(52) = Rs1.Fields("DB001052").Value

                        For B18% = 61 To 64
                            FoglioQuattro(B18%) = Rs1.Fields("DB001" & Format(B18%, "000").ToString).Value
                        Next

                        For B19% = 71 To 75
                            FoglioQuattro(B19%) = Rs1.Fields("DB001" & Format(B19%, "000").ToString).Value
                        Next

                        For B20% = 81 To 85
                            FoglioQuattro(B20%) = Rs1.Fields("DB001" & Format(B20%, "000").ToString).Value
                        Next

                        For B21% = 91 To 94
                            FoglioQuattro(B21%) = Rs1.Fields("DB001" & Format(B21%, "000").ToString).Value
                        Next

                        FoglioQuattro(101) = Rs1.Fields("DB001101").Value
                        FoglioQuattro(102) = Rs1.Fields("DB001102").Value

                        FoglioQuattro(106) = Rs1.Fields("DB001106").Value
                        FoglioQuattro(107) = Rs1.Fields("DB001107").Value

                        FoglioQuattro(111) = Rs1.Fields("DB001111").Value
                        FoglioQuattro(112) = Rs1.Fields("DB001112").Value

                        For B22% = 121 To 128
                            FoglioQuattro(B22%) = Rs1.Fields("DB001" & Format(B22%, "000").ToString).Value
                        Next

                        For B23% = 131 To 133
                            FoglioQuattro(B23%) = Rs1.Fields("DB001" & Format(B23%, "000").ToString).Value
                        Next

                        FoglioQuattro(141) = Rs1.Fields("DB001141").Value
                        FoglioQuattro(142) = Rs1.Fields("DB001142").Value
                        FoglioQuattro(143) = Rs1.Fields("DB001143").Value
                        FoglioQuattro(151) = Rs1.Fields("DB001151").Value
                        FoglioQuattro(152) = Rs1.Fields("DB001152").Value
                        FoglioQuattro(153) = Rs1.Fields("DB001153").Value

                        ' The last run reads DB001161 to DB001167, the top of the range passed to
                        ' SvuotaCampi for this sheet.
                        For B16% = 161 To 167
                            FoglioQuattro(B16%) = Rs1.Fields("DB001" & Format(B16%, "000").ToString).Value

                        Next

                        ' Sheet 4 gets this module's own PROGRESSIVO and MODULO together with the
                        ' D row's CF.
                        CreaFoglio4(FoglioQuattro, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)

                        ''QUADRO C DATI RELATIVI ALLF 

                        SvuotaCampi(FoglioCinque, 261, 399)
                        ' Only slots 261 to 399 of FoglioCinque go through SvuotaCampi and are
                        ' filled for each module; slots below 261 are never written in this
                        ' branch. B19% is reused here after its earlier loop has ended.
                        For B19% = 261 To 264
                            FoglioCinque(B19%) = Rs1.Fields("DB001" & Format(B19%, "000").ToString).Value
                        Next

                        For B24% = 271 To 275
                            FoglioCinque(B24%) = Rs1.Fields("DB001" & Format(B24%, "000").ToString).Value
                        Next

                        For B25% = 281 To 285
                            FoglioCinque(B25%) = Rs1.Fields("DB001" & Format(B25%, "000").ToString).Value
                        Next

                        For B26% = 291 To 294
                            FoglioCinque(B26%) = Rs1.Fields("DB001" & Format(B26%, "000").ToString).Value
                        Next

                        For B27% = 301 To 302
                            FoglioCinque(B27%) = Rs1.Fields("DB001" & Format(B27%, "000").ToString).Value
                        Next

                        For B28% = 306 To 307
                            FoglioCinque(B28%) = Rs1.Fields("DB001" & Format(B28%, "000").ToString).Value

                        Next
                        For B29% = 311 To 312
                            FoglioCinque(B29%) = Rs1.Fields("DB001" & Format(B29%, "000").ToString).Value

                        Next

                        For B30% = 321 To 328
                            FoglioCinque(B30%) = Rs1.Fields("DB001" & Format(B30%, "000").ToString).Value

                        Next
                        For B31% = 331 To 333
                            FoglioCinque(B31%) = Rs1.Fields("DB001" & Format(B31%, "000").ToString).Value
                        Next
                        ' Longer runs such as 341 to 352 and 361 to 378 are read the same way,
                        ' with no gaps inside each run.
                        For B32% = 341 To 352
                            FoglioCinque(B32%) = Rs1.Fields("DB001" & Format(B32%, "000").ToString).Value
                        Next

                        For B33% = 361 To 378
                            FoglioCinque(B33%) = Rs1.Fields("DB001" & Format(B33%, "000").ToString).Value
                        Next

                        For B34% = 391 To 397
                            FoglioCinque(B34%) = Rs1.Fields("DB001" & Format(B34%, "000").ToString).Value
                        Next
                        ' Slot 399 is read on its own, and 398 and 379 to 390 are not read.
                        FoglioCinque(399) = Rs1.Fields("DB001399").Value

                        ' Sheet 5 gets the same PROGRESSIVO, MODULO and CF as sheet 4.
                        CreaFoglio5(FoglioCinque, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)


                        'QUADRO C DATI RELATIVI ALLE 

                        SvuotaCampi(FoglioSei, 411, 522)

                        ' FoglioSei went through SvuotaCampi over 411 to 522 just above. Slots 411
                        ' to 501 are filled here from G1, and 511 to 522 come from G2 further
                        ' down.
                        For B35% = 411 To 427
                            FoglioSei(B35%) = Rs1.Fields("DB001" & Format(B35%, "000").ToString).Value
                        Next

                        For B36% = 431 To 444
                            FoglioSei(B36%) = Rs1.Fields("DB001" & Format(B36%, "000").ToString).Value
                        Next

                        For B37% = 451 To 462
                            FoglioSei(B37%) = Rs1.Fields("DB001" & Format(B37%, "000").ToString).Value
                        Next

                        For B38% = 465 To 477
                            FoglioSei(B38%) = Rs1.Fields("DB001" & Format(B38%, "000").ToString).Value
                        Next

                        'modificato per aggiungere deduzione art.9 ex art.6 L 183/2011

                        For B39% = 481 To 488
                            FoglioSei(B39%) = Rs1.Fields("DB001" & Format(B39%, "000").ToString).Value
                        Next

                        ' Two columns are joined with a hyphen into one slot: "12" and "34" give
                        ' "12-34".
                        FoglioSei(489) = Rs1.Fields("DB001A89").Value & "-" & Rs1.Fields("DB001B89").Value

                        ' Slots 493 to 495 and 502 to 510 are skipped between these reads.
                        FoglioSei(490) = Rs1.Fields("DB001490").Value
                        FoglioSei(491) = Rs1.Fields("DB001491").Value
                        FoglioSei(492) = Rs1.Fields("DB001492").Value

                        For B40% = 496 To 501
                            FoglioSei(B40%) = Rs1.Fields("DB001" & Format(B40%, "000").ToString).Value
                        Next

                        ' ATTENZIONE
                        ' C'è UNA DUPPLICAZIONE 
                        'QUADRO H 
                        Rs3 = New ADODB.Recordset
                        ' First G2 read for this module, matched on the D row's PROGRESSIVO and
                        ' the G1 row's MODULO; only slots 511 to 522 of FoglioSei are taken from
                        ' it.
                        Rs3.Open("SELECT * FROM G2 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "'" & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & " AND MODULO=" & Rs1.Fields("MODULO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                        If Rs3.EOF = False Then

                            'LEGGE QUADRO I PRIMA PARTE DEDUZIONE MUTUI

                            For B42% = 511 To 522
                                ' When no G2 row exists, slots 511 to 522 stay as SvuotaCampi left
                                ' them. B42% is reused later for the sheet 7 loop.
                                FoglioSei(B42%) = Rs3.Fields("DB001" & Format(B42%, "000").ToString).Value
                            Next

                        End If
                        Rs3.Close()
                        ' CreaFoglio6 runs for every module, whether or not a G2 row was found.
                        Rs3 = Nothing

                        CreaFoglio6(FoglioSei, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)

                        'QUADRO D 

                        SvuotaCampi(FoglioSette, 531, 572)
                        ' The arrays for sheets 7 to 11 all go through SvuotaCampi before G2 and
                        ' G3 are read, so builders that run for a module without those rows get
                        ' these reset arrays rather than the previous module's values.
                        SvuotaCampi(FoglioSetteValori, 0, 67)
                        'ATTRIBUISCE DATI ALLO FOGLIO G QUADRO D
                        SvuotaCampi(FoglioOtto, 0, 76)
                        SvuotaCampi(FoglioOttovalori1prima, 0, 12)
                        SvuotaCampi(FoglioOttovalori1seconda, 0, 12)
                        SvuotaCampi(FoglioOttovalori2, 0, 12)

                        'ATTRIBUISCE DATI ALLO FOGLIO G QUADRO E
                        SvuotaCampi(FoglioNove, 801, 893)

                        'ATTRIBUISCE DATI ALLO FOGLIO G QUADRO F
                        SvuotaCampi(FoglioDieci, 894, 916)

                        'ATTRIBUISCE DATI ALLO FOGLIO G QUADRO G
                        SvuotaCampi(FoglioUndici, 1, 43)

                        'LEGGE QUADRO I PRIMA PARTE DEDUZIONE MUTUI
                        Rs3 = New ADODB.Recordset
                        ' Second G2 read for the same module. Everything up to its End If,
                        ' including the CreaFoglio7 and CreaFoglio8 calls, runs only when a G2 row
                        ' exists, so a module without one yields no sheet 7 or 8 and only the G3
                        ' part of sheet 9.
                        Rs3.Open("SELECT * FROM G2 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "'" & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & " AND MODULO=" & Rs1.Fields("MODULO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                        If Rs3.EOF = False Then

                            'CAMPI PARTE STRINGA
                            For B41% = 531 To 554
                                ' Text fields of sheet 7 use slots 531 to 554 and 561 to 566 with
                                ' the slot-equals-suffix rule.
                                FoglioSette(B41%) = Rs3.Fields("DB001" & Format(B41%, "000").ToString).Value
                            Next
                            For B42% = 561 To 566
                                FoglioSette(B42%) = Rs3.Fields("DB001" & Format(B42%, "000").ToString).Value
                            Next

                            'CAMPI PARTE CHECKBOX

                            FoglioSette(571) = Rs3.Fields("DB001571").Value
                            'CAMPO GA SENZA VALORE
                            FoglioSette(572) = Rs3.Fields("DB001572").Value

                            'CAMPI NUMERO

                            '1 parte

                            If Rs3.Fields("DB601001").Value = True Then
                                ' A true DB601001 is stored as its Boolean value, which becomes
                                ' the text "True" in the String slot; a false value leaves the
                                ' slot as SvuotaCampi left it.
                                FoglioSetteValori(1) = Rs3.Fields("DB601001").Value
                            End If

                            ' Slots 2 and 3 take DB601004 and DB601005 directly, skipping the 002
                            ' and 003 columns.
                            FoglioSetteValori(2) = Rs3.Fields("DB601004").Value
                            FoglioSetteValori(3) = Rs3.Fields("DB601005").Value

                            '1.1
                            Select Case Rs3.Fields("DB602001").Value
                                ' DB602001 marks slot 4 for "F" or slot 5 for "D". Unlike the
                                ' later groups there is no "A" case, and any other value marks
                                ' neither box.
                                Case "F"
                                    FoglioSetteValori(4) = "X"
                                Case "D"
                                    FoglioSetteValori(5) = "X"
                            End Select

                            ' Slots 6 to 8 are copied as stored from the 004 to 006 columns of the
                            ' group.
                            FoglioSetteValori(6) = Rs3.Fields("DB602004").Value
                            FoglioSetteValori(7) = Rs3.Fields("DB602005").Value
                            FoglioSetteValori(8) = Rs3.Fields("DB602006").Value

                            ' Amount rule used by every group from 602 to 609: a non-empty B07
                            ' column wins, otherwise A07 is used only if it converts to a decimal
                            ' above zero. B07 empty and A07 = 150.00 gives 150.00, while A07 = 0
                            ' leaves the slot unset. A null A07 fails in CDec and goes to the
                            ' error handler.
                            If Len(Rs3.Fields("DB602B07").Value) > 0 Then
                                FoglioSetteValori(9) = Rs3.Fields("DB602B07").Value
                            Else
                                If CDec(Rs3.Fields("DB602A07").Value) > 0 Then
                                    FoglioSetteValori(9) = Rs3.Fields("DB602A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB602008").Value = True Then
                                ' Same Boolean-to-text copy as slot 1: only a true DB602008 writes
                                ' "True".
                                FoglioSetteValori(10) = Rs3.Fields("DB602008").Value
                            End If

                            Select Case Rs3.Fields("DB603001").Value
                                Case "F"
                                    ' Groups 603 to 609 each mark one of three boxes in the order
                                    ' F, A, D: 603 uses slots 11 to 13, 604 uses 19 to 21, up to
                                    ' 609 with 59 to 61. Each group sits eight slots after the one
                                    ' before.
                                    FoglioSetteValori(11) = "X"
                                Case "A"
                                    FoglioSetteValori(12) = "X"
                                Case "D"
                                    FoglioSetteValori(13) = "X"
                            End Select

                            ' Slots 14 to 16 repeat the 004 to 006 copy for group 603.
                            FoglioSetteValori(14) = Rs3.Fields("DB603004").Value
                            FoglioSetteValori(15) = Rs3.Fields("DB603005").Value
                            FoglioSetteValori(16) = Rs3.Fields("DB603006").Value

                            If Len(Rs3.Fields("DB603B07").Value) > 0 Then
                                ' Same B07-then-A07 choice as group 602, written to slot 17.
                                FoglioSetteValori(17) = Rs3.Fields("DB603B07").Value
                            Else
                                If CDec(Rs3.Fields("DB603A07").Value) > 0 Then
                                    FoglioSetteValori(17) = Rs3.Fields("DB603A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB603008").Value = True Then
                                FoglioSetteValori(18) = Rs3.Fields("DB603008").Value
                            End If

                            Select Case Rs3.Fields("DB604001").Value
                                Case "F"
                                    ' Group 604 starts eight slots after 603, with its marks in 19
                                    ' to 21, copies in 22 to 24, amount in 25 and flag in 26.
                                    FoglioSetteValori(19) = "X"
                                    'aggiunto 01022016
                                Case "A"
                                    FoglioSetteValori(20) = "X"
                                    'aggiunto 01022016
                                Case "D"
                                    FoglioSetteValori(21) = "X"
                            End Select

                            FoglioSetteValori(22) = Rs3.Fields("DB604004").Value
                            FoglioSetteValori(23) = Rs3.Fields("DB604005").Value
                            FoglioSetteValori(24) = Rs3.Fields("DB604006").Value

                            If Len(Rs3.Fields("DB604B07").Value) > 0 Then
                                FoglioSetteValori(25) = Rs3.Fields("DB604B07").Value
                            Else
                                If CDec(Rs3.Fields("DB604A07").Value) > 0 Then
                                    FoglioSetteValori(25) = Rs3.Fields("DB604A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB604008").Value = True Then
                                FoglioSetteValori(26) = Rs3.Fields("DB604008").Value
                            End If

                            Select Case Rs3.Fields("DB605001").Value
                                Case "F"
                                    ' Group 605: marks 27 to 29, copies 30 to 32, amount 33, flag
                                    ' 34.
                                    FoglioSetteValori(27) = "X"
                                Case "A"
                                    FoglioSetteValori(28) = "X"
                                Case "D"
                                    FoglioSetteValori(29) = "X"
                            End Select

                            FoglioSetteValori(30) = Rs3.Fields("DB605004").Value
                            FoglioSetteValori(31) = Rs3.Fields("DB605005").Value
                            FoglioSetteValori(32) = Rs3.Fields("DB605006").Value

                            If Len(Rs3.Fields("DB605B07").Value) > 0 Then
                                FoglioSetteValori(33) = Rs3.Fields("DB605B07").Value
                            Else
                                If CDec(Rs3.Fields("DB605A07").Value) > 0 Then
                                    FoglioSetteValori(33) = Rs3.Fields("DB605A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB605008").Value = True Then
                                FoglioSetteValori(34) = Rs3.Fields("DB605008").Value
                            End If

                            Select Case Rs3.Fields("DB606001").Value
                                Case "F"
                                    ' Group 606: marks 35 to 37, copies 38 to 40, amount 41, flag
                                    ' 42.
                                    FoglioSetteValori(35) = "X"
                                Case "A"
                                    FoglioSetteValori(36) = "X"
                                Case "D"
                                    FoglioSetteValori(37) = "X"
                            End Select

                            FoglioSetteValori(38) = Rs3.Fields("DB606004").Value
                            FoglioSetteValori(39) = Rs3.Fields("DB606005").Value
                            FoglioSetteValori(40) = Rs3.Fields("DB606006").Value

                            If Len(Rs3.Fields("DB606B07").Value) > 0 Then
                                FoglioSetteValori(41) = Rs3.Fields("DB606B07").Value
                            Else
                                If CDec(Rs3.Fields("DB606A07").Value) > 0 Then
                                    FoglioSetteValori(41) = Rs3.Fields("DB606A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB606008").Value = True Then
                                FoglioSetteValori(42) = Rs3.Fields("DB606008").Value
                            End If


                            Select Case Rs3.Fields("DB607001").Value
                                Case "F"
                                    ' Group 607: marks 43 to 45, copies 46 to 48, amount 49, flag
                                    ' 50.
                                    FoglioSetteValori(43) = "X"
                                Case "A"
                                    FoglioSetteValori(44) = "X"
                                Case "D"
                                    FoglioSetteValori(45) = "X"
                            End Select

                            FoglioSetteValori(46) = Rs3.Fields("DB607004").Value
                            FoglioSetteValori(47) = Rs3.Fields("DB607005").Value
                            FoglioSetteValori(48) = Rs3.Fields("DB607006").Value

                            If Len(Rs3.Fields("DB607B07").Value) > 0 Then
                                FoglioSetteValori(49) = Rs3.Fields("DB607B07").Value
                            Else
                                If CDec(Rs3.Fields("DB607A07").Value) > 0 Then
                                    FoglioSetteValori(49) = Rs3.Fields("DB607A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB607008").Value = True Then
                                FoglioSetteValori(50) = Rs3.Fields("DB607008").Value
                            End If

                            Select Case Rs3.Fields("DB608001").Value
                                Case "F"
                                    ' Group 608: marks 51 to 53, copies 54 to 56, amount 57, flag
                                    ' 58.
                                    FoglioSetteValori(51) = "X"
                                Case "A"
                                    FoglioSetteValori(52) = "X"
                                Case "D"
                                    FoglioSetteValori(53) = "X"
                            End Select

                            FoglioSetteValori(54) = Rs3.Fields("DB608004").Value
                            FoglioSetteValori(55) = Rs3.Fields("DB608005").Value
                            FoglioSetteValori(56) = Rs3.Fields("DB608006").Value

                            If Len(Rs3.Fields("DB608B07").Value) > 0 Then
                                FoglioSetteValori(57) = Rs3.Fields("DB608B07").Value
                            Else
                                If CDec(Rs3.Fields("DB608A07").Value) > 0 Then
                                    FoglioSetteValori(57) = Rs3.Fields("DB608A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB608008").Value = True Then
                                FoglioSetteValori(58) = Rs3.Fields("DB608008").Value
                            End If

                            Select Case Rs3.Fields("DB609001").Value
                                Case "F"
                                    ' Group 609: marks 59 to 61, copies 62 to 64, amount 65, flag
                                    ' 66.
                                    FoglioSetteValori(59) = "X"
                                Case "A"
                                    FoglioSetteValori(60) = "X"
                                Case "D"
                                    FoglioSetteValori(61) = "X"
                            End Select

                            FoglioSetteValori(62) = Rs3.Fields("DB609004").Value
                            FoglioSetteValori(63) = Rs3.Fields("DB609005").Value
                            FoglioSetteValori(64) = Rs3.Fields("DB609006").Value

                            If Len(Rs3.Fields("DB609B07").Value) > 0 Then
                                FoglioSetteValori(65) = Rs3.Fields("DB609B07").Value
                            Else
                                If CDec(Rs3.Fields("DB609A07").Value) > 0 Then
                                    FoglioSetteValori(65) = Rs3.Fields("DB609A07").Value
                                End If

                            End If

                            If Rs3.Fields("DB609008").Value = True Then
                                FoglioSetteValori(66) = Rs3.Fields("DB609008").Value
                            End If


                            ' Slot 67 is a direct copy of DB610001 with no Boolean test.
                            FoglioSetteValori(67) = Rs3.Fields("DB610001").Value

                            ' CreaFoglio7 receives the text slots 531 to 572 and the 67 value
                            ' slots together, with the module's PROGRESSIVO and MODULO and the D
                            ' row's CF.
                            CreaFoglio7(FoglioSette, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value, FoglioSetteValori)
                            'QUADRO G

                            For B43% = 1 To 18
                                ' G2 DC001 columns map one-to-one onto FoglioOtto slots 1 to 18,
                                ' 20 to 34, 49 to 59 and 71 to 76.
                                FoglioOtto(B43%) = Rs3.Fields("DC001" & Format(B43%, "000").ToString).Value
                            Next

                            ' Slot 19 joins its two parts with no separator, unlike the hyphenated
                            ' pairs elsewhere: "AB" and "12" give "AB12".
                            FoglioOtto(19) = Rs3.Fields("DC001A19").Value & Rs3.Fields("DC001B19").Value

                            For B44% = 20 To 34
                                FoglioOtto(B44%) = Rs3.Fields("DC001" & Format(B44%, "000").ToString).Value

                            Next
                            For B45% = 49 To 59
                                FoglioOtto(B45%) = Rs3.Fields("DC001" & Format(B45%, "000").ToString).Value

                            Next
                            For B46% = 71 To 76
                                FoglioOtto(B46%) = Rs3.Fields("DC001" & Format(B46%, "000").ToString).Value
                            Next


                            ' Each of the 12 characters of the trimmed code becomes a checkbox:
                            ' "0" gives blank and anything else gives "X". For example,
                            ' "100000000001" ticks boxes 1 and 12. Positions past the end of a
                            ' shorter string stay blank, because Mid returns "" there.
                            FoglioOtto(8) = Trim(FoglioOtto(8))
                            ' Slots 8, 14 and 34 are trimmed in place before conversion, so
                            ' CreaFoglio8 also receives the trimmed text in FoglioOtto.
                            For b13% = 1 To 12

                                FoglioOttovalori1prima(b13%) = Mid(FoglioOtto(8), b13%, 1)
                                If FoglioOttovalori1prima(b13%) = "0" OrElse FoglioOttovalori1prima(b13%) = "" Then
                                    FoglioOttovalori1prima(b13%) = ""
                                Else
                                    FoglioOttovalori1prima(b13%) = "X"

                                End If
                            Next

                            ' The same character-to-mark rule, applied to slot 14, fills the
                            ' second twelve-box array.
                            FoglioOtto(14) = Trim(FoglioOtto(14))
                            For b14% = 1 To 12

                                FoglioOttovalori1seconda(b14%) = Mid(FoglioOtto(14), b14%, 1)
                                If FoglioOttovalori1seconda(b14%) = "0" OrElse FoglioOttovalori1seconda(b14%) = "" Then
                                    FoglioOttovalori1seconda(b14%) = ""
                                Else
                                    FoglioOttovalori1seconda(b14%) = "X"

                                End If
                            Next

                            ' The same rule, applied to slot 34, fills the third twelve-box array.
                            FoglioOtto(34) = Trim(FoglioOtto(34))
                            For b15% = 1 To 12

                                FoglioOttovalori2(b15%) = Mid(FoglioOtto(34), b15%, 1)
                                If FoglioOttovalori2(b15%) = "0" OrElse FoglioOttovalori2(b15%) = "" Then
                                    FoglioOttovalori2(b15%) = ""
                                Else
                                    FoglioOttovalori2(b15%) = "X"

                                End If
                            Next

                            ' Sheet 8 gets FoglioOtto plus the three twelve-box arrays, still
                            ' inside the G2 block.
                            CreaFoglio8(FoglioOtto, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value, FoglioOttovalori1prima, FoglioOttovalori1seconda, FoglioOttovalori2)

                            ' First part of sheet 9 from G2: DF001 columns 801 to 819, 823 to 834
                            ' and 838 to 853 are copied one-to-one, while slots 820 to 822 and 835
                            ' to 837 come from A/B column pairs joined with a hyphen.
                            For B47% = 801 To 819
                                FoglioNove(B47%) = Rs3.Fields("DF001" & Format(B47%, "000").ToString).Value

                            Next

                            FoglioNove(820) = Rs3.Fields("DF001A20").Value & "-" & Rs3.Fields("DF001B20").Value
                            FoglioNove(821) = Rs3.Fields("DF001A21").Value & "-" & Rs3.Fields("DF001B21").Value
                            FoglioNove(822) = Rs3.Fields("DF001A22").Value & "-" & Rs3.Fields("DF001B22").Value

                            For B48% = 823 To 834
                                FoglioNove(B48%) = Rs3.Fields("DF001" & Format(B48%, "000").ToString).Value

                            Next

                            FoglioNove(835) = Rs3.Fields("DF001A35").Value & "-" & Rs3.Fields("DF001B35").Value
                            FoglioNove(836) = Rs3.Fields("DF001A36").Value & "-" & Rs3.Fields("DF001B36").Value
                            FoglioNove(837) = Rs3.Fields("DF001A37").Value & "-" & Rs3.Fields("DF001B37").Value

                            ' B48% is reused for the second run of direct copies.
                            For B48% = 838 To 853
                                FoglioNove(B48%) = Rs3.Fields("DF001" & Format(B48%, "000").ToString).Value

                            Next

                        End If
                        ' G2 is closed here, and Rs3 is then reopened on G3 with the same ID,
                        ' company, PROGRESSIVO and MODULO.
                        Rs3.Close()
                        Rs3 = Nothing

                        Rs3 = New ADODB.Recordset
                        Rs3.Open("SELECT * FROM G3 WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "'" & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & " AND MODULO=" & Rs1.Fields("MODULO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                        ' G3 supplies slots 854 to 893 of sheet 9, sheet 10 and sheet 11. Without
                        ' a G3 row these keep what G2 and SvuotaCampi left, and the three builders
                        ' below still run.
                        If Rs3.EOF = False Then

                            FoglioNove(854) = Rs3.Fields("DF001854").Value
                            FoglioNove(855) = Rs3.Fields("DF001855").Value
                            FoglioNove(856) = Rs3.Fields("DF001856").Value

                            ' Hyphen-joined pairs fill slots 857 to 859, 875 and 883; the other
                            ' slots up to 893 are direct copies.
                            FoglioNove(857) = Rs3.Fields("DF001A57").Value & "-" & Rs3.Fields("DF001B57").Value
                            FoglioNove(858) = Rs3.Fields("DF001A58").Value & "-" & Rs3.Fields("DF001B58").Value
                            FoglioNove(859) = Rs3.Fields("DF001A59").Value & "-" & Rs3.Fields("DF001B59").Value

                            For B49% = 860 To 874
                                FoglioNove(B49%) = Rs3.Fields("DF001" & Format(B49%, "000").ToString).Value
                            Next

                            FoglioNove(875) = Rs3.Fields("DF001A75").Value & "-" & Rs3.Fields("DF001B75").Value

                            For B50% = 876 To 882
                                FoglioNove(B50%) = Rs3.Fields("DF001" & Format(B50%, "000").ToString).Value

                            Next

                            FoglioNove(883) = Rs3.Fields("DF001A83").Value & "-" & Rs3.Fields("DF001B83").Value

                            For B51% = 884 To 893
                                FoglioNove(B51%) = Rs3.Fields("DF001" & Format(B51%, "000").ToString).Value

                            Next

                            'QUADRO NUCLEI

                            c1% = 894
                            ' c1% moves one slot per assignment from 894, so slots 894 to 911 line
                            ' up with their column numbers, with the two A/B pairs taking 896 and
                            ' 897.
                            FoglioDieci(c1%) = Rs3.Fields("DF001894").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001895").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001A96").Value & "-" & Rs3.Fields("DF001B96").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001A97").Value & "-" & Rs3.Fields("DF001B97").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001898").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001899").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001900").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001901").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001902").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001903").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001904").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001905").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001906").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001907").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001908").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001909").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001910").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001911").Value
                            c1% = c1% + 1
                            ' After 911 the columns skip 912 and 913: DF001914, DF001915 and
                            ' DF001916 land in slots 912, 913 and 914, two below their numbers,
                            ' and slots 915 and 916 get nothing from this block.
                            FoglioDieci(c1%) = Rs3.Fields("DF001914").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001915").Value
                            c1% = c1% + 1
                            FoglioDieci(c1%) = Rs3.Fields("DF001916").Value
                            c1% = c1% + 1

                            'QUADRO G
                            c1% = 1
                            ' Sheet 11 uses slots 1 to 43, filled from DN001001 to DN001043 in
                            ' order. c1% was reset to 1 just above, so slot and suffix match.
                            FoglioUndici(c1%) = Rs3.Fields("DN001001").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001002").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001003").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001004").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001005").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001006").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001007").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001008").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001009").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001010").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001011").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001012").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001013").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001014").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001015").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001016").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001017").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001018").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001019").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001020").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001021").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001022").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001023").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001024").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001025").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001026").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001027").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001028").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001029").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001030").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001031").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001032").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001033").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001034").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001035").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001036").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001037").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001038").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001039").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001040").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001041").Value
                            c1% = c1% + 1
                            FoglioUndici(c1%) = Rs3.Fields("DN001042").Value
                            c1% = c1% + 1
                            ' c1% ends at 44 and is not read again in this pass.
                            FoglioUndici(c1%) = Rs3.Fields("DN001043").Value
                            c1% = c1% + 1

                        End If
                        ' The G3 cursor is closed whether or not it returned a row.
                        Rs3.Close()
                        Rs3 = Nothing

                        ' Sheets 9, 10 and 11 are built for every G1 module, including modules
                        ' with no G2 or G3 row.
                        CreaFoglio9(FoglioNove, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)
                        CreaFoglio10(FoglioDieci, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)
                        CreaFoglio11(FoglioUndici, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)

                        ' Rs1 advances only after every builder for the module has run; the D row
                        ' in Rs2 stays where it is.
                        Rs1.MoveNext()
                    Loop
                    ' The G1 cursor is closed before Rs1 is reused for the H modules of the same D
                    ' row.
                    Rs1.Close()
                    Rs1 = Nothing

                    'QUADRO 20 
                    'LEGGE QUADRO I PRIMA PARTE DEDUZIONE MUTUI
                    Rs1 = New ADODB.Recordset
                    ' H modules of the same D row, ordered by MODULO; each H row becomes one sheet
                    ' 12.
                    Rs1.Open("SELECT * FROM H WHERE ID=" & Idc & " AND CodiceAz='" & CodiceAzienda & "'" & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
                    Do While Rs1.EOF = False
                        ' Slots 1 to 138 go through SvuotaCampi for every H module before the
                        ' fill.
                        SvuotaCampi(FoglioDodici, 1, 138)
                        ' Because the declaration has an initializer, BB1% restarts at 1 on every
                        ' pass. Each assignment below puts column AU001nnn into slot nnn.
                        Dim BB1% = 1

                        FoglioDodici(BB1%) = Rs1.Fields("AU001001").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001002").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001003").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001004").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001005").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001006").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001007").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001008").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001009").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001010").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001011").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001012").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001013").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001014").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001015").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001016").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001017").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001018").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001019").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001020").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001021").Value
                        BB1% = BB1% + 1

                        ' The counter jumps to 29, skipping slots 22 to 28. The later jumps to 41,
                        ' 52, 71, 101 and 131 leave slots 40, 43 to 51, 63 to 70, 74 to 100 and
                        ' 109 to 130 unfilled.
                        BB1% = 29
                        FoglioDodici(BB1%) = Rs1.Fields("AU001029").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001030").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001031").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001032").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001033").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001034").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001035").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001036").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001037").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001038").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001039").Value
                        BB1% = BB1% + 1

                        BB1% = 41
                        FoglioDodici(BB1%) = Rs1.Fields("AU001041").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001042").Value
                        BB1% = BB1% + 1

                        BB1% = 52
                        FoglioDodici(BB1%) = Rs1.Fields("AU001052").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001053").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001054").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001055").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001056").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001057").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001058").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001059").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001060").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001061").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001062").Value
                        BB1% = BB1% + 1

                        BB1% = 71
                        FoglioDodici(BB1%) = Rs1.Fields("AU001071").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001072").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001073").Value
                        BB1% = BB1% + 1

                        BB1% = 101
                        FoglioDodici(BB1%) = Rs1.Fields("AU001101").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001102").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001103").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001104").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001105").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001106").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001107").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001108").Value
                        BB1% = BB1% + 1

                        BB1% = 131
                        FoglioDodici(BB1%) = Rs1.Fields("AU001131").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001132").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001133").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001134").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001135").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001136").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001137").Value
                        BB1% = BB1% + 1
                        FoglioDodici(BB1%) = Rs1.Fields("AU001138").Value
                        BB1% = BB1% + 1

                        ' Sheet 12 is called with the H row's own PROGRESSIVO and MODULO and the D
                        ' row's CF.
                        CreaFoglio12(FoglioDodici, Rs1.Fields("PROGRESSIVO").Value, Rs1.Fields("MODULO").Value, Rs2.Fields("CF").Value)
                        Rs1.MoveNext()
                    Loop
                    ' The H cursor is closed before the outer D cursor moves on.
                    Rs1.Close()
                    Rs1 = Nothing

                    ' Rs2 moves to the next D row only after all its G1 and H modules are done.
                    Rs2.MoveNext()
                Loop
                ' The D cursor is closed after its last row, which ends the database branch.
                Rs2.Close()
                Rs2 = Nothing

            End If

        End If

        ' Reached on the normal path, including when the template check failed and when earlier
        ' errors were resumed; Base is closed and released.
        Base.Close()
        Base = Nothing

        ' Restores the cursor set to WaitCursor earlier.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' Exit Function keeps the normal path out of the handler below.
        Exit Function

GESTIONE_ERRORE:
        ' GestioneERRORE receives the error number, the description and a label. Any answer other
        ' than "N" resumes at the statement after the failing one, so processing continues. On "N"
        ' the method closes what is open and returns, with IniziaStampa unchanged from before the
        ' error.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - Compare", False) <> "N" Then
            Resume Next
        End If

        ' Each recordset is closed only if its State is not adStateClosed, and Base only if it is
        ' also not Nothing.
        If Rs3.State <> ObjectStateEnum.adStateClosed Then Rs3.Close()
        If Rs1.State <> ObjectStateEnum.adStateClosed Then Rs1.Close()
        If Rs2.State <> ObjectStateEnum.adStateClosed Then Rs2.Close()
        If Not Base Is Nothing AndAlso Base.State <> ObjectStateEnum.adStateClosed Then Base.Close()
        Base = Nothing

        ' The cursor is restored on this exit path too.
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Function

    ''' <summary>
    ''' Turns a caller-supplied column name into a bracketed SQL identifier for the ORDER BY and the
    ''' equality filter of the D query. It trims the name, removes one enclosing pair of brackets if
    ''' present, doubles every closing bracket and wraps the result. "COGNOME" and "[COGNOME]" both
    ''' give "[COGNOME]", "A]B" gives "[A]]B]", and an empty name gives "[]".
    ''' </summary>
    Private Function NomeCampoSQL(ByVal Nome As String) As String
        Nome = Trim(Nome)
        ' Only one outer pair is removed, so "[[X]]" becomes "[X]" here and "[[X]]]" after
        ' escaping.
        If Nome.Length >= 2 AndAlso Nome.StartsWith("[") AndAlso Nome.EndsWith("]") Then
            Nome = Nome.Substring(1, Nome.Length - 2)
        End If
        ' Doubling ] is how a closing bracket is written inside a bracketed identifier, so a ] in
        ' the name cannot end the identifier early.
        Return "[" & Replace(Nome, "]", "]]") & "]"
    End Function

End Class
