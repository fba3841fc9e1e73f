Imports CU2016
Imports RegistrazioneCU2016

' Start-up and the company list and company screen, through the
' program's forms on a fresh data file; the forms left open are closed after each test.
Public Class AvvioTests
    Implements IDisposable

    ''' <summary>
    ''' Shortcut to the program's default form instances.
    ''' </summary>
    Private Shared ReadOnly Property F As CU2016.My.MyProject.MyForms
        Get
            Return CU2016.My.MyProject.Forms
        End Get
    End Property

    ' Closing a form may open the next one (frmModello -> frmGestioneModello -> frmInputAzienda).
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Up to five passes, each closing the forms open at its start, copied to a list first
        ' because closing changes Application.OpenForms; any question raised on closing, such as
        ' saving changes, is answered No.
        For i = 1 To 5
            Dim aperti = Application.OpenForms.Cast(Of Form).ToList()
            ConDialoghi(Sub() aperti.ForEach(Sub(a) If Not a.IsDisposed Then a.Close()), DialogResult.No)
        Next
        ' Closes the program's connection so the next test can open another data file.
        ChiudiBase()
    End Sub

    ' A row added to a table of the open data file; returns its first field.
    Private Shared Function NuovaRiga(tabella As String, ParamArray campi() As Object) As Object
        Dim rs As New ADODB.Recordset
        ' WHERE 1=0 gives the table's columns with no rows, so AddNew works on an empty recordset;
        ' the keyset cursor with optimistic locking allows the update.
        rs.Open("SELECT * FROM " & tabella & " WHERE 1=0", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        rs.AddNew()
        ' campi alternates name and value: ("CodiceAz", "1", "CF", "X") sets CodiceAz to "1" and
        ' CF to "X".
        For i = 0 To campi.Length - 1 Step 2
            rs.Fields(campi(i)).Value = campi(i + 1)
        Next
        rs.Update()
        ' Read after Update; the model test uses it as the new AB_FRONTESPIZIO row's ID.
        NuovaRiga = rs.Fields(0).Value
        rs.Close()
    End Function

    ' The values of a column of a table's rows.
    Private Shared Function Valori(tabella As String, campo As String) As List(Of Object)
        Dim rs As New ADODB.Recordset, v As New List(Of Object)
        ' campo may be an SQL expression such as "Major || Minor || Revision", which concatenates
        ' the columns; values come back unconverted.
        rs.Open("SELECT " & campo & " FROM " & tabella, basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do Until rs.EOF
            v.Add(rs.Fields(0).Value)
            rs.MoveNext()
        Loop
        rs.Close()
        Return v
    End Function

    ' The user starts the program, newly installed (no licence saved), on the data file the
    ' registry names: frmStart, after its 5 s, checks the licence (the activation form, answered
    ' with the 15-day trial), opens the file and shows the company list. Returns the dialogs seen.
    Private Shared Function Avvia() As List(Of String)
        ' Closed so that frmStart opens the file the registry names by itself.
        ChiudiBase()
        ' An empty licence number leaves no licence saved, so the activation form appears.
        Call New SKeyLicenzaCU2016.Licenza With {.NLicenza = ""}.SalvaLicenza()
        Dim prova As String = Nothing
        Dim visti = ConDialoghi(
            Sub()
                F.frmStart.Show()
                Dim limite = Now.AddSeconds(60)
                ' The company list appearing marks the end of start-up; 60 s bounds the wait.
                Do Until Application.OpenForms.OfType(Of frmInputAzienda).Any()
                    If Now > limite Then Throw New TimeoutException()
                    DoEventsTraDueThread()
                Loop
            End Sub,
            Function(d, testo)
                If TypeOf d Is frmAttivazioneLicenza Then
                    ' Runs on the activation form's own thread: records the trial option's
                    ' caption, selects it and clicks Avanti.
                    d.BeginInvoke(Sub()
                                      Dim opzione As Object = d.Controls.Find("optTipoLicenza30", True).Single()
                                      prova = opzione.Text
                                      opzione.Checked = True
                                      CType(d.Controls.Find("cmdNext", True).Single(), Button).PerformClick()
                                  End Sub)
                End If
                ' None leaves every dialog, the activation form included, for the program to
                ' close.
                Return DialogResult.None
            End Function)
        Assert.Equal("Modalità dimostrativa valida 15 giorni", prova)
        Return visti
    End Function

    <Fact>
    Public Sub AvvioConverteIlFileEMostraLeAziende()
        Dim dati = NuovoFileDati()
        ChiudiBase()
        ' The file is opened directly so rows can be seeded before start-up.
        basModulo.Base.ConnectionString = dati.Connessione
        basModulo.Base.Open()
        NuovaRiga("AB_AZIENDE", "CodiceAz", "1", "CF", "RSSMRA80A01H501U", "COGNOME", "ROSSI", "NOME", "MARIO")
        NuovaRiga("D", "ID", 1, "CodiceAz", "1", "PROGRESSIVO", 1)     ' TIPOINVIO and PROTOCOLLO null, as in older files
        Dim visti = Avvia()
        ' The only dialog recorded is the activation form, whose text is empty; the conversion
        ' shows no message.
        Assert.Equal({"Attivazione licenza Certificazione Unica 2016|"}, visti)
        Dim v = CU2016.My.MyProject.Application.Info.Version
        ' _RELEASE holds the running version with each part padded to three digits: major 1, minor
        ' 2, revision 3 would read "001002003".
        Assert.Equal({Format(v.Major, "000") & Format(v.Minor, "000") & Format(v.Revision, "000")},
                     Valori("_RELEASE", "Major || Minor || Revision"))
        ' The null TIPOINVIO and PROTOCOLLO of the seeded row are filled in by start-up, and
        ' PROTOCOLLO_SOST_ANN reads empty as well.
        Assert.Equal({"0"}, Valori("D", "TIPOINVIO"))
        Assert.Equal({""}, Valori("D", "PROTOCOLLO"))
        Assert.Equal({""}, Valori("D", "PROTOCOLLO_SOST_ANN"))
        Dim lista = F.frmInputAzienda
        Assert.True(lista.Visible)
        ' Column 1 of the selected row holds surname and name of the only company.
        Assert.Equal("ROSSI MARIO", lista.rptcLista.SelectedItems(0).GetRow().Cells(1).Value)
        ' A selected company enables the button that opens it.
        Assert.True(lista.cmdGestioneModello.Enabled)
    End Sub

    <Fact>
    Public Sub DatiAziendaControllatiPoiSalvati()
        ApriProgramma()
        F.frmInputAzienda.Show()
        F.frmInputAzienda.cmdCreaNuova.PerformClick()
        Dim g = F.frmGestioneModello
        ' With the fiscal code empty, the model command stops at the check.
        Assert.Equal({"Controllo|Campo codice fiscale obbligatorio."}, ConDialoghi(Sub() g.cmdModello.PerformClick()))
        g.txtCF.Text = "RSSMRA80A01H501X"
        ' A malformed code asks whether to force it; No leaves the screen open with nothing
        ' written.
        Assert.Equal({"Controllo|Campo 'codice fiscale' formalmente errato. Forzatura?"}, ConDialoghi(Sub() g.cmdModello.PerformClick(), DialogResult.No))
        Assert.True(g.Visible)
        Assert.Empty(Valori("AB_AZIENDE", "CF"))
        g.txtCF.Text = "RSSMRA80A01H501U"
        g.txtCOGNOME.Text = "ROSSI"
        g.txtNOME.Text = "MARIO"
        ' Changing company with unsaved data asks to save; Yes writes the row and goes back to the
        ' list, which selects the new company.
        Assert.EndsWith("|Salvare i dati anagrafici inseriti?", ConDialoghi(Sub() g.cmdCambioAzienda.PerformClick(), DialogResult.Yes).Single())
        Assert.Equal({"RSSMRA80A01H501U ROSSI MARIO"}, Valori("AB_AZIENDE", "CF || ' ' || COGNOME || ' ' || NOME"))
        Assert.Equal("ROSSI MARIO", F.frmInputAzienda.rptcLista.SelectedItems(0).GetRow().Cells(1).Value)
    End Sub

    <Fact>
    Public Sub AziendaApertaDallElenco()
        ApriProgramma()
        ' Two companies, so the list has rows 0 and 1.
        NuovaAzienda()
        Dim cod = NuovaAzienda("VRDLGU75B02F205X", "VERDI")
        Dim lista = F.frmInputAzienda
        lista.Show()
        lista.rptcLista.Row = 1     ' the list is in CF order
        lista.cmdGestioneModello.PerformClick()
        ' Opening sets the program's current company code to the selected one.
        Assert.Equal(cod, basModulo.CodAnaAzienda)
        Assert.True(F.frmGestioneModello.Visible)
        Assert.Equal("VRDLGU75B02F205X", F.frmGestioneModello.txtCF.Text)
        Assert.Equal("VERDI", F.frmGestioneModello.txtCOGNOME.Text)
    End Sub

    <Fact>
    Public Sub SecondaAziendaRifiutataInProva()
        NuovoFileDati()
        ' A real start-up with the 15-day trial licence, which allows a single company.
        Avvia()
        NuovaAzienda()
        Dim messaggio As String = Nothing
        ConDialoghi(Sub() F.frmInputAzienda.cmdCreaNuova.PerformClick(),
                    Function(d, t)
                        messaggio = CType(d, frmLicenza).txtMessaggio.Text
                        Return DialogResult.Cancel
                    End Function)
        Assert.Equal("Versione licenza demo o mono aziendale impossibile creare una nuova azienda.", messaggio)
        ' No company screen opens for the refused company.
        Assert.False(Application.OpenForms.OfType(Of frmGestioneModello).Any())
    End Sub

    <Fact>
    Public Sub AziendaEliminataConISuoiModelli()
        ApriProgramma()
        Dim cod = NuovaAzienda()
        Dim altra = NuovaAzienda("VRDLGU75B02F205X", "VERDI")
        Dim tabelle = {"AB_FRONTESPIZIO", "CT", "D", "G1", "G2", "H"}
        For Each t In tabelle
            ' Each table gets one row for each company, so deletion has to pick out the right
            ' ones.
            NuovaRiga(t, "CodiceAz", cod)
            NuovaRiga(t, "CodiceAz", altra)
        Next
        Dim lista = F.frmInputAzienda
        lista.Show()
        lista.rptcLista.Row = 0
        ' Yes confirms deleting the company in row 0.
        Dim visti = ConDialoghi(Sub() lista.cmdEliminaAzienda.PerformClick(), DialogResult.Yes)
        Assert.Equal({"Eliminazione archivio azienda|Attenzione! Eliminando l'azienda ROSSI MARIO verranno eliminati anche tutti i suoi modelli. Confermi?"}, visti)
        For Each t In tabelle.Append("AB_AZIENDE")
            ' In every table only the other company's rows remain.
            Assert.Equal({altra}, Valori(t, "CodiceAz"))
        Next
        Assert.Equal(1, lista.rptcLista.RowCount)
    End Sub

    ' The instructions and the FAQ are handed to the desktop's opener (here one that records them).
    <Fact>
    Public Sub IstruzioniEFaqPassateAllApertura()
        Dim cartella = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim registro = IO.Path.Combine(cartella, "aperti.txt")
        ' A shell script named xdg-open appends its arguments to aperti.txt, one line per call.
        IO.File.WriteAllText(IO.Path.Combine(cartella, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$*"" >> " & registro & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(cartella, "xdg-open")).WaitForExit()
        Dim percorso = Environment.GetEnvironmentVariable("PATH")
        ' Put first on PATH so a call to xdg-open reaches the script; PATH is restored in Finally.
        Environment.SetEnvironmentVariable("PATH", cartella & ":" & percorso)
        ' Waits up to 20 s for the file to hold n lines, then returns the last; if the file never
        ' appears, ReadAllLines throws.
        Dim aperti = Function(n As Integer)
                         Dim limite = Now.AddSeconds(20)
                         ' AndAlso binds tighter than OrElse, so the loop ends on n lines or on
                         ' the deadline.
                         Do Until IO.File.Exists(registro) AndAlso IO.File.ReadAllLines(registro).Length = n OrElse Now > limite
                             Threading.Thread.Sleep(50)
                         Loop
                         Return IO.File.ReadAllLines(registro).Last()
                     End Function
        Try
            Dim dati = ApriProgramma()
            F.frmInputAzienda.Show()
            Assert.Empty(ConDialoghi(Sub() F.frmInputAzienda.cmdIstruzioni_Ministeriali.PerformClick()))
            ' ApriProgramma returns the data file's path; the instructions are taken from
            ' Modelli/Pagine in the same folder.
            Assert.Equal(IO.Path.Combine(IO.Path.GetDirectoryName(dati), "Modelli", "Pagine", "Istruzioni_CU_2016.pdf"), aperti(1))
            Assert.Empty(ConDialoghi(Sub() F.frmInputAzienda.cmdFaq.PerformClick()))
            ' The FAQ is handed over as a web address rather than a file path.
            Assert.Equal("http://www.produttore.example/prodotti/cu/faq.aspx", aperti(2))
        Finally
            Environment.SetEnvironmentVariable("PATH", percorso)
        End Try
    End Sub

    <Fact>
    Public Sub ModelloNuovoOppureRichiamato()
        ApriProgramma()
        Dim cod = NuovaAzienda()
        F.frmGestioneModello.Show()
        F.frmGestioneModello.cmdModello.PerformClick()
        Assert.True(F.frmModello.Visible)
        Assert.Equal("0", F.frmModello.lblID.Text)     ' a new model's ID
        ConDialoghi(Sub() F.frmModello.Close(), DialogResult.No)     ' "Salvo le modifiche?" No: back to the company
        ' A front-page row gives the company one saved model; its ID is the row's first field.
        Dim id = NuovaRiga("AB_FRONTESPIZIO", "CodiceAz", cod, "TIPOINVIO", "0")
        Dim g = F.frmGestioneModello
        Assert.True(g.Visible)
        Dim righe = -1
        Dim visti = ConDialoghi(Sub() g.cmdModello.PerformClick(),
                                Function(d, t)
                                    If TypeOf d Is frmSceltaModello Then
                                        ' The choice dialog must default to recalling a saved
                                        ' model; OK accepts it.
                                        Assert.True(CType(d, frmSceltaModello).optModello2.Checked)     ' "Richiama modello esistente"
                                        CType(d, frmSceltaModello).OK_Button.PerformClick()
                                    ElseIf TypeOf d Is frmRicerca Then
                                        ' The search lists the company's saved models; OK opens
                                        ' the highlighted one.
                                        righe = CType(d, frmRicerca).rptcListaCerca.RowCount
                                        CType(d, frmRicerca).cmdOk.PerformClick()
                                    End If
                                    Return DialogResult.None
                                End Function)
        ' Two dialogs: the choice and the search.
        Assert.Equal(2, visti.Count)
        Assert.Equal(1, righe)
        ' The opened model carries the saved row's ID.
        Assert.Equal(CStr(id), F.frmModello.lblID.Text)
    End Sub

End Class
