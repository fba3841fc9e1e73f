Imports CU2016

' The model window (frmModello) and the payee editor (frmCU): jobs J14-J20 and J33, through the
' forms as the program opens them, on a fresh data file with one company.
Public Class ModelloTests
    Implements IDisposable

    Private Shared ReadOnly Forms As CU2016.My.MyProject.MyForms = CU2016.My.MyProject.Forms

    ' The data file is left closed, as the other tests expect to find it.
    Public Sub Dispose() Implements IDisposable.Dispose
        Base.Close()
    End Sub

    ' A new ordinary model of a new company, opened by frmGestioneModello's "Modello" button as the
    ' company list opens that form; the payees tab (which enables the list commands) is selected.
    Private Shared Function ApriModello() As frmModello
        ApriProgramma()
        NuovaAzienda()
        Forms.frmGestioneModello.Show()
        Forms.frmGestioneModello.cmdModello.PerformClick()
        Dim f = Forms.frmModello
        Assert.True(f.Visible)
        f.tabModello.SelectedIndex = 2
        Return f
    End Function

    ' Closes the model window without the "Salvo le modifiche?" question and the form it leads to.
    Private Shared Sub Chiudi(f As frmModello)
        f.Dispose()
        Forms.frmGestioneModello.Dispose()
    End Sub

    ' Clicks the command's item in the menu bar, as the user does.
    Private Shared Sub Comando(f As frmModello, key As String)
        Dim testo = f.uiCommandManagerStandard.Commands(key).Text
        Voci(f.UiCommandBarMenu.Items).First(Function(v) v.Text = testo).PerformClick()
    End Sub

    Private Shared Iterator Function Voci(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each v As ToolStripItem In items
            Yield v
            If TypeOf v Is ToolStripDropDownItem Then
                For Each s In Voci(CType(v, ToolStripDropDownItem).DropDownItems)
                    Yield s
                Next
            End If
        Next
    End Function

    ' Every dialog answered Yes (an error report answered otherwise would end the program).
    Private Shared Function Dialoghi(azione As Action) As List(Of String)
        Return ConDialoghi(azione, DialogResult.Yes)
    End Function

    ' frmCU's Ok, clicked once the dialog handler has returned (its checks open dialogs of their own).
    Private Shared Sub Ok(cu As frmCU)
        cu.BeginInvoke(Sub() cu.cmdOK.PerformClick())
    End Sub

    ' Adds a payee by "Nuovo Rigo" and frmCU's Ok with full personal data, optionally a section G
    ' module (DB001001 1000) and a section H module (AU001001 "A", AU001004 500); every check is
    ' answered Yes. Returns the dialogs seen after frmCU itself.
    Private Shared Function NuovoPercipiente(f As frmModello, cf As String, cognome As String, Optional g As Boolean = False, Optional h As Boolean = False) As List(Of String)
        Return ConDialoghi(Sub() Comando(f, "cmdInserisci"),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                cu.txtCF.Text = cf : cu.txtCOGNOME.Text = cognome : cu.txtNOME.Text = "MARIA"
                cu.cmbSESSO.SelectedValue = "F" : cu.txtDATANASCITA.Text = "05/03/1985"
                cu.txtCOMUNENASCITA.Text = "ROMA" : cu.txtPRNASCITA.Text = "RM"
                cu.chkQuadroG.Checked = g : cu.txtDB001001.Value = 1000
                cu.chkQuadroH.Checked = h : cu.cmbAU001001.SelectedValue = "A" : cu.txtAU001004.Value = 500
                Ok(cu)
                Return DialogResult.None
            End Function).Skip(1).ToList()
    End Function

    ' The rows of a table of the data file, each as its field values.
    Private Shared Function Righe(tabella As String) As List(Of Dictionary(Of String, Object))
        Dim rs As New ADODB.Recordset, r As New List(Of Dictionary(Of String, Object))
        rs.Open("SELECT * FROM " & tabella, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            r.Add(rs.Fields.Cast(Of ADODB.Field).ToDictionary(Function(c) c.Name, Function(c) c.Value))
            rs.MoveNext()
        Loop
        rs.Close()
        Return r
    End Function

    Private Shared Function Griglia(f As frmModello, colonna As String) As List(Of String)
        Return Enumerable.Range(0, f.rptcD.RowCount).Select(
            Function(i)
                f.rptcD.Row = i
                Return f.rptcD.SelectedItems(0).GetRow().Cells(colonna).Text
            End Function).ToList()
    End Function

    <Fact>
    Public Sub J14_QuadroCTConCodiceDiversoOSezioniAeBInsiemeNonSiSalva()
        Dim f = ApriModello()
        f.txtDATAFIRMA.Text = "11/02/2016"
        f.chkFISCONLINE.Checked = True
        f.txtCTCF.Text = "VRDLGU75B02F205A"
        Dim visti = Dialoghi(Sub() Comando(f, "cmdSalva"))
        f.txtCTCF.Text = "RSSMRA80A01H501U"
        f.txtINTCF.Text = "BNCLRA85C45H501Z"
        visti.AddRange(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Assert.Equal({"Controllo|Il codice fiscale del sostituto richiedente non è uguale al dichiarante.",
                      "Controllo|Compilare la sezione A o la sezione B del quadro CT."}, visti)
        Assert.Empty(Righe("AB_FRONTESPIZIO"))
        f.txtINTCF.Text = ""
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Assert.Single(Righe("CT"))
        Chiudi(f)
    End Sub

    <Fact>
    Public Sub J15_SalvaScriveIlModelloCheSiRichiamaEAzzeraInviato()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI", g:=True, h:=True)
        f.txtDATAIMPEGNO.Text = "10/02/2016"
        f.txtDATAFIRMA.Text = "11/02/2016"
        f.chkFISCONLINE.Checked = True
        f.txtCTCF.Text = "RSSMRA80A01H501U"
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Base.Execute("UPDATE AB_FRONTESPIZIO SET INVIATO=True")
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Dim testata = Righe("AB_FRONTESPIZIO").Single()
        Assert.Equal(f.lblID.Text, CStr(testata("ID")))
        Assert.Equal({"10/02/2016", "11/02/2016", "0", "1", "1"}, {testata("DATAIMPEGNO"), testata("DATAFIRMA"), testata("TIPOINVIO"), testata("NG"), testata("NH")}.Select(Function(v) CStr(v)))
        Assert.False(CBool(testata("INVIATO")))
        Assert.True(CBool(Righe("CT").Single()("FISCONLINE")))
        For Each t In {"D", "G1", "G2", "G3", "H"}
            Assert.Equal("VRDLGU75B02F205A", Righe(t).Single()("CF"))
        Next
        Assert.Equal(1000D, CDec(Righe("G1").Single()("DB001001")))
        Assert.Equal(500.0, CDbl(Righe("H").Single()("AU001004")))
        Chiudi(f)

        ' Read back as frmGestioneModello opens an existing model.
        Dim r = Forms.frmModello
        Assert.Empty(Dialoghi(Sub()
                                     r.CreaColonne("0")
                                     r.RichiamaModelloEsistente(CLng(testata("ID")))
                                     r.Show()
                                 End Sub))
        Assert.Equal({"RSSMRA80A01H501U", "10/02/2016", "11/02/2016", "1", "1"}, {r.txtCTCF.Text, r.txtDATAIMPEGNO.Text, r.txtDATAFIRMA.Text, r.lblNG.Text, r.lblNH.Text})
        Assert.True(r.chkFISCONLINE.Checked)
        Assert.Equal({"VERDI"}, Griglia(r, "COGNOME"))
        Assert.Equal({1, 1, 1, 1}, {r.dsG1.Tables("G1").Rows.Count, r.dsG2.Tables("G2").Rows.Count, r.dsG3.Tables("G3").Rows.Count, r.dsH.Tables("H").Rows.Count})
        Chiudi(r)
    End Sub

    <Fact>
    Public Sub J16_NuovoPercipienteConIModuliGEH()
        Dim f = ApriModello()
        Dim visti = NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI", g:=True, h:=True)
        Assert.DoesNotContain(visti, Function(v) Not v.StartsWith("Controllo|"))
        Assert.Equal({"VERDI"}, Griglia(f, "COGNOME"))
        Assert.Equal({"1", "VRDLGU75B02F205A", "True", "True", "1", "1"}, {"PROGRESSIVO", "CF", "QUADROG", "QUADROH", "NMODULIG", "NMODULIH"}.Select(Function(c) Griglia(f, c).Single()))
        For Each t In {f.dsG1.Tables("G1"), f.dsG2.Tables("G2"), f.dsG3.Tables("G3"), f.dsH.Tables("H")}
            Assert.Equal({"1|1|VRDLGU75B02F205A"}, t.Rows.Cast(Of DataRow).Select(Function(x) x("PROGRESSIVO") & "|" & x("MODULO") & "|" & x("CF")))
        Next
        Chiudi(f)
    End Sub

    <Fact>
    Public Sub J33_CodiceFiscaleVuotoRifiutatoEAnomaliaAccettataSegnaIlRigo()
        Dim f = ApriModello()
        Dim aperto As Boolean
        Dim visti = ConDialoghi(Sub() Comando(f, "cmdInserisci"),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                cu.BeginInvoke(Sub()
                                   cu.cmdOK.PerformClick()
                                   aperto = cu.Visible
                                   cu.txtCF.Text = "VRDLGU75B02F205A"
                                   cu.txtCOGNOME.Text = "VERDI"
                                   cu.cmdOK.PerformClick()
                               End Sub)
                Return DialogResult.None
            End Function)
        Assert.True(aperto)
        Assert.Equal({"Certificazione Unica 2016|", "Controllo|Campo 1 - Codice Fiscale obbligatorio.", "Controllo|Campo 3 - Nome obbligatorio. Continuare?"}, visti.Take(3))
        Assert.Equal({"VRDLGU75B02F205A|True"}, {Griglia(f, "CF").Single() & "|" & Griglia(f, "DatoAnomalo").Single()})
        Chiudi(f)
    End Sub

    <Fact>
    Public Sub J17_ModificaApreIlRigoEOkLoSovrascrive()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI")
        NuovoPercipiente(f, "BNCLRA85C45H501Z", "BIANCHI", h:=True)
        Dim letti As New List(Of String)
        Dim leggi = Function(cu As frmCU) cu.txtCF.Text & " " & cu.txtCOGNOME.Text & " " & cu.cmbSESSO.SelectedValue & " " & cu.txtAU001004.Value
        f.rptcD.Row = 1
        ConDialoghi(Sub() Comando(f, "cmdModifica"),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                letti.Add(leggi(cu))
                cu.txtCOGNOME.Text = "BIANCHINI"
                Ok(cu)
                Return DialogResult.None
            End Function)
        ' A double-click on the first row opens it the same way; Annulla leaves it.
        f.rptcD.Row = 0
        Dim doppio = GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ConDialoghi(Sub() doppio.Invoke(f.rptcD, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))}),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                letti.Add(leggi(cu))
                Return DialogResult.Cancel
            End Function)
        Assert.Equal({"BNCLRA85C45H501Z BIANCHI F 500", "VRDLGU75B02F205A VERDI F 0"}, letti)
        Assert.Equal({"VERDI", "BIANCHINI"}, Griglia(f, "COGNOME"))
        Assert.Equal({"1", "2"}, Griglia(f, "PROGRESSIVO"))
        Assert.Equal({"2|1|500"}, f.dsH.Tables("H").Select().Select(Function(x) x("PROGRESSIVO") & "|" & x("MODULO") & "|" & x("AU001004")))
        Chiudi(f)
    End Sub

    <Fact>
    Public Sub J18_EliminaUnRigoConIModuliPoiTuttoLElenco()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI", h:=True)
        NuovoPercipiente(f, "BNCLRA85C45H501Z", "BIANCHI", h:=True)
        NuovoPercipiente(f, "RSSMRA80A01H501U", "ROSSI")
        f.rptcD.Row = 0
        Assert.Equal({"Eliminazione percipienti|Confermi la cancellazione del rigo?"}, Dialoghi(Sub() Comando(f, "cmdElimina")))
        Assert.Equal({"BIANCHI", "ROSSI"}, Griglia(f, "COGNOME"))
        Assert.Equal({"2"}, f.dsH.Tables("H").Select().Select(Function(x) CStr(x("PROGRESSIVO"))))
        Assert.Equal({"Eliminazione percipienti|Verranno cancellati tutti i percipienti e le loro certificazioni. Continuare?"}, Dialoghi(Sub() Comando(f, "cmdEliminaQuadro")))
        Assert.Equal(0, f.rptcD.RowCount)
        Assert.Empty(f.dsH.Tables("H").Select())
        Chiudi(f)
    End Sub

    <Fact>
    Public Sub J19_FiltroETarghettaAnomalie()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI")
        Assert.False(f.lblAnamalieDettagli.Visible)
        NuovoPercipiente(f, "BNCLRA85C45H501Z", "BIANCHI", g:=True)
        Assert.True(f.lblAnamalieDettagli.Visible)
        f.txtFiltro.Text = "bianc"
        Assert.Equal({"BIANCHI"}, Griglia(f, "COGNOME"))
        f.txtFiltro.Text = ""
        Assert.Equal({"VERDI", "BIANCHI"}, Griglia(f, "COGNOME"))
        Chiudi(f)
    End Sub

    <Fact>
    Public Sub J20_StampaElencoApreLAnteprimaDeiPercipienti()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI")
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdStampaLista")))
        Dim anteprima = Application.OpenForms.OfType(Of frmPrintPreview).Single()
        Assert.Equal(f.Text, anteprima.Text)
        ' One landscape A4 page.
        Dim pagine = anteprima.Controls(0).Controls.OfType(Of PictureBox).Select(Function(p) p.Image.Size)
        Assert.Equal({New Size(1169, 827)}, pagine)
        anteprima.Dispose()
        Chiudi(f)
    End Sub
End Class
