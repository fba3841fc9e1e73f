Imports CU2016

' Import from Abaco (companies, section H payees) against the stand-in Abaco database made from
' Dati/AbacoProva.sql, in the folder named by AbaAziendale/Costanti/CartellaProgramma.
Public Class AbacoTests
    Implements IDisposable

    ''' <summary>
    ''' Exact text of the message shown when the archive cannot be found; the test without a
    ''' registry entry compares it whole with the recorded dialog.
    ''' </summary>
    Private Const NonTrovato As String = "Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea."

    ' Abaco.mdb in a new folder, named by the registry value the program reads.
    Private Shared Sub NuovoAbaco()
        ' A new GUID-named folder per call keeps each test's database apart from files left by
        ' other tests or runs.
        Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), "Abaco-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        Dim sql = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dati", "AbacoProva.sql")
        ' Needs the sqlite3 command-line tool on PATH. -bail stops at the first failing statement,
        ' and .read runs the script into Abaco.mdb, which is therefore an SQLite file whatever its
        ' extension. UseShellExecute False starts the process directly so it can be waited on.
        Using p = Process.Start(New ProcessStartInfo("sqlite3", "-bail """ & IO.Path.Combine(cartella, "Abaco.mdb") & """ "".read '" & sql & "'""") With {.UseShellExecute = False})
            p.WaitForExit()
            ' A non-zero exit means the script failed, so the test stops before the registry
            ' points at a half-built file.
            Assert.Equal(0, p.ExitCode)
        End Using
        ' Written only after the database exists; the program locates the database through this
        ' value.
        SaveSetting("AbaAziendale", "Costanti", "CartellaProgramma", cartella)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' DeleteSetting throws ArgumentException when the section is absent, as after a test
            ' that never wrote it.
            DeleteSetting("AbaAziendale")
        Catch ex As ArgumentException
        End Try
        ' Assigning Nothing to a default form instance disposes it, so the next test gets a fresh
        ' form from My.Forms.
        CU2016.My.MyProject.Forms.frmInputAzienda = Nothing
        CU2016.My.MyProject.Forms.frmModello = Nothing
    End Sub

    ' frmModello opened on a new ordinary model of the company, as frmGestioneModello opens it, and
    ' its "Importa percipienti quadro H da Abaco Enterprise" command pressed.
    Private Shared Function ImportaH() As (Modello As frmModello, Dialoghi As List(Of String))
        Dim frm = CU2016.My.MyProject.Forms.frmModello
        ' Columns are created before the model is loaded; ID 0 loads no saved model, giving an
        ' empty one.
        frm.CreaColonne("0")
        frm.RichiamaModelloEsistente(0)
        frm.Show()
        ' ConDialoghi returns every dialog seen while the command runs, as "title|text".
        Return (frm, ConDialoghi(Sub() ModelloAltriTests.Comando(frm, "cmdImportDaAbaco")))
    End Function

    <Fact>
    Public Sub ImportaAziendaDaAbacoConIlFlagAbaco()
        ApriProgramma()
        NuovoAbaco()
        Dim elenco As String() = Nothing
        ' The import picker is answered by ticking only its first company and clicking Importa;
        ' the question starting "Vuoi importare" gets Yes and any other dialog OK.
        Dim dialoghi = ConDialoghi(Sub() CU2016.My.MyProject.Forms.frmInputAzienda.Show(),
            Function(f, testo)
                If TypeOf f Is frmImportAziendaAbaco Then
                    Dim imp = CType(f, frmImportAziendaAbaco)
                    elenco = imp.lstAziende.Items.Cast(Of String).ToArray()
                    imp.lstAziende.SetItemChecked(0, True)
                    ' The click is posted with BeginInvoke so it runs after this handler returns,
                    ' once the picker is up; returning None leaves closing the picker to that
                    ' click.
                    imp.BeginInvoke(New Action(AddressOf imp.cmdImporta.PerformClick))
                    Return DialogResult.None
                End If
                Return If(testo.StartsWith("Vuoi importare"), DialogResult.Yes, DialogResult.OK)
            End Function)
        Assert.Contains("Abaco Enterprise|Vuoi importare le aziende di Abaco Enterprise?", dialoghi)
        ' The picker lists both companies of the script, but only A01 was ticked.
        Assert.Equal({"A01", "A02"}, elenco)
        Assert.True(CU2016.My.MyProject.Forms.frmInputAzienda.cmdImportaAbaco.Visible)
        Dim rs As New ADODB.Recordset
        ' Base is the program's open connection; 1, 1 are adOpenKeyset and adLockReadOnly.
        rs.Open("SELECT CodiceAz, ABACO FROM AB_AZIENDE", Base, 1, 1)
        Assert.Equal("A01", rs.Fields("CodiceAz").Value)
        Assert.True(rs.Fields("ABACO").Value)
        rs.MoveNext()
        ' A single row: the unticked A02 was not imported.
        Assert.True(rs.EOF)
        rs.Close()
        Assert.Equal(1, CU2016.My.MyProject.Forms.frmInputAzienda.rptcLista.RowCount)
    End Sub

    <Fact>
    Public Sub ImportaPercipientiHDaAbacoConGliImportiSommati()
        ApriProgramma()
        NuovoAbaco()
        ' The last argument, A01, matches the code of the script's first company.
        SalvaAB_AZIENDE("RSSMRA80A01H501U", True, "ROSSI", "MARIO", "", "ROMA", "RM", "00100", "VIA ROMA 1", "", "",
                        "", "001", "", "", "", "", "", "", True, "A01")
        AziendaAbaco = True
        Dim r = ImportaH()
        Assert.Empty(r.Dialoghi)
        Dim d = r.Modello.dsD.Tables("D").Rows
        ' The second payee is identified by an 11-digit number rather than a 16-character fiscal
        ' code.
        Assert.Equal({"BNCLRA75B45F205V", "01234567897"}, d.Cast(Of DataRow).Select(Function(x) CStr(x("CF"))))
        Assert.Equal("BIANCHI", d(0)("COGNOME"))
        Assert.Equal("TORINO TO", d(0)("COMUNE2015") & " " & d(0)("PR2015"))
        Dim h = r.Modello.dsH.Tables("H").Rows
        ' Six section H columns of a row joined by spaces in a fixed order.
        Dim importi = Function(x As DataRow) String.Join(" ", {"AU001001", "AU001004", "AU001005", "AU001007", "AU001008", "AU001009"}.Select(Function(c) CStr(x(c))))
        ' The figures agree: 1500 − 100 − 50 = 1350, and 270 is 20% of 1350; the next row likewise
        ' gives 2000 − 0 − 200 = 1800, with 360 its 20%.
        Assert.Equal("A 1500 100 50 1350 270", importi(h(0)))
        Assert.Equal("M 2000 0 200 1800 360", importi(h(1)))
    End Sub

    <Fact>
    Public Sub SenzaAbacoIlPulsanteRestaNascostoELImportazioneLoDice()
        ApriProgramma()
        Try
            ' Without the section the program cannot locate the archive.
            DeleteSetting("AbaAziendale")
        Catch ex As ArgumentException
        End Try
        Assert.Empty(ConDialoghi(Sub() CU2016.My.MyProject.Forms.frmInputAzienda.Show()))
        Assert.False(CU2016.My.MyProject.Forms.frmInputAzienda.cmdImportaAbaco.Visible)
        SalvaAB_AZIENDE("RSSMRA80A01H501U", True, "ROSSI", "MARIO", "", "ROMA", "RM", "00100", "VIA ROMA 1", "", "",
                        "", "001", "", "", "", "", "", "", True, "A01")
        AziendaAbaco = True
        Dim r = ImportaH()
        ' The not-found message is the only dialog, and nothing reaches table D.
        Assert.Equal({"Controllo archivio Abaco Enterprise|" & NonTrovato}, r.Dialoghi)
        Assert.Equal(0, r.Modello.dsD.Tables("D").Rows.Count)
    End Sub

End Class
