Imports CU2016

' The model window's other commands, through frmModello as the program opens it,
' on a fresh data file with one company.
Public Class ModelloAltriTests
    Implements IDisposable

    ''' <summary>
    ''' Forms is the program's own My.Forms, so Forms.frmModello and the others are the default
    ''' instances the program itself opens and reads; ModelloTests reuses it through its Imports.
    ''' </summary>
    Friend Shared ReadOnly Forms As CU2016.My.MyProject.MyForms = CU2016.My.MyProject.Forms

    ' A new ordinary model, opened by frmGestioneModello's "Modello" button, with the signature
    ' date ("Firmato" starts ticked); payees tab selected.
    Friend Shared Function ApriModello() As frmModello
        ApriProgramma()
        NuovaAzienda()
        Forms.frmGestioneModello.Show()
        Forms.frmGestioneModello.cmdModello.PerformClick()
        Dim f = Forms.frmModello
        Assert.True(f.Visible)
        f.txtDATAFIRMA.Text = "11/02/2016"
        f.tabModello.SelectedIndex = 2
        Return f
    End Function

    ' After each test: every open form closed without its closing questions, and the data file.
    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiProgramma()
    End Sub

    ' Clicks the command's item in the menu bar, as the user does.
    Friend Shared Sub Comando(f As frmModello, key As String)
        ' The key only yields the command's caption. The menu item is then found by that caption,
        ' so the first item in menu order with the same text is clicked, and First throws if none
        ' matches.
        Dim testo = f.uiCommandManagerStandard.Commands(key).Text
        Voci(f.UiCommandBarMenu.Items).First(Function(v) v.Text = testo).PerformClick()
    End Sub

    ''' <summary>
    ''' Depth first: each item comes before the items of its drop-down, and nested drop-downs are
    ''' walked by recursion.
    ''' </summary>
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

    ' A left click on a grid cell (ticks a CheckBox column).
    Private Shared Sub Clic(g As Janus.Windows.GridEX.GridEX, riga As Integer, colonna As Integer)
        ' OnCellMouseClick is protected, so reflection calls it on the grid itself; the event args
        ' take the column before the row, so Clic(g, 0, 31) is row 0, column 31.
        GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(g, {New DataGridViewCellMouseEventArgs(colonna, riga, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))})
    End Sub

    ' A payee added by "Nuovo Rigo" and frmCU's Ok, with a G module (DB001001 1000) and/or an
    ' H module (AU001004 500); every check answered Yes.
    Friend Shared Sub NuovoPercipiente(f As frmModello, cf As String, cognome As String, Optional g As Boolean = False, Optional h As Boolean = False)
        ' frmCU is filled and its Ok queued with BeginInvoke to run once the handler has returned,
        ' and None is returned so frmCU itself gets no answer. Both amounts are set even when
        ' their box stays unticked.
        ConDialoghi(Sub() Comando(f, "cmdInserisci"),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                cu.txtCF.Text = cf : cu.txtCOGNOME.Text = cognome : cu.txtNOME.Text = "MARIA"
                cu.chkQuadroG.Checked = g : cu.txtDB001001.Value = 1000
                cu.chkQuadroH.Checked = h : cu.cmbAU001001.SelectedValue = "A" : cu.txtAU001004.Value = 500
                cu.BeginInvoke(Sub() cu.cmdOK.PerformClick())
                Return DialogResult.None
            End Function)
    End Sub

    Friend Shared Function Righe(tabella As String) As List(Of Dictionary(Of String, Object))
        ' A read-only keyset recordset on Base is copied row by row into dictionaries keyed by
        ' field name, so tests check what reached the data file rather than the form's datasets.
        Dim rs As New ADODB.Recordset, r As New List(Of Dictionary(Of String, Object))
        rs.Open("SELECT * FROM " & tabella, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            r.Add(rs.Fields.Cast(Of ADODB.Field).ToDictionary(Function(c) c.Name, Function(c) c.Value))
            rs.MoveNext()
        Loop
        rs.Close()
        Return r
    End Function

    Private Shared Function Colonna(t As DataTable, progressivo As Integer, campo As String) As List(Of String)
        ' Each row of one payee number becomes "MODULO|field", checking module and value together:
        ' module 1 holding 500 gives "1|500".
        Return t.Select("PROGRESSIVO=" & progressivo).Select(Function(x) CStr(x("MODULO")) & "|" & CStr(x(campo))).ToList()
    End Function

    <Fact>
    Public Sub RichiamaCopiaLeCertificazioniSpuntateConIModuli()
        Dim f = ApriModello()
        ' The first payee carries both modules and the second none, so the copy of row 0 shows
        ' whether modules come along.
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI", g:=True, h:=True)
        NuovoPercipiente(f, "BNCLRA85C45H501Z", "BIANCHI")
        Assert.Empty(ConDialoghi(Sub() Comando(f, "cmdSalva")))
        Dim elenco As New List(Of String)
        ' Inside the search dialog, after the handler returns, each row is made current to read
        ' its surname; then the first row's tick box is clicked and Ok confirms the copy.
        Dim visti = ConDialoghi(Sub() Comando(f, "cmdRichiamaD"),
            Function(d, t)
                Dim r = CType(d, frmRicercaCU)
                r.BeginInvoke(Sub()
                                  For i = 0 To r.rptcD.RowCount - 1
                                      r.rptcD.Row = i
                                      elenco.Add(r.rptcD.SelectedItems(0).GetRow().Cells("COGNOME").Text)
                                  Next
                                  Clic(r.rptcD, 0, 0)
                                  r.cmdOk.PerformClick()
                              End Sub)
                Return DialogResult.None
            End Function)
        Assert.Equal({"VERDI", "BIANCHI"}, elenco)
        ' The search window is the only dialog the copy raises.
        Assert.Single(visti)
        ' The copy takes number 3, after the two payees already on the grid, keeping the source's
        ' code and getting TIPOINVIO 1 and DatoAnomalo True.
        Dim copia = f.dsD.Tables("D").Select("PROGRESSIVO=3").Single()
        Assert.Equal({"VRDLGU75B02F205A", "1", "True"}, {copia("CF"), copia("TIPOINVIO"), copia("DatoAnomalo")}.Select(Function(v) CStr(v)))
        ' Each module of the ticked payee comes along under number 3 as module 1.
        Assert.Equal({"1|500"}, Colonna(f.dsH.Tables("H"), 3, "AU001004"))
        Assert.Equal({"1|1000"}, Colonna(f.dsG1.Tables("G1"), 3, "DB001001"))
        Assert.Equal({"1|VRDLGU75B02F205A"}, Colonna(f.dsG2.Tables("G2"), 3, "CF"))
        Assert.Equal({"1|VRDLGU75B02F205A"}, Colonna(f.dsG3.Tables("G3"), 3, "CF"))
    End Sub

    <Fact>
    Public Sub InProvaLeStampeRestanoChiuse()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI")
        Clic(f.rptcD, 0, 31)
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' Desktop PDFs, or none when the folder is missing, so the test can show that neither
        ' print wrote a file.
        Dim pdf = Function() If(IO.Directory.Exists(desktop), IO.Directory.GetFiles(desktop, "*.pdf"), {})
        Dim prima = pdf()
        Dim messaggi As New List(Of String)
        ' Each print command is expected to open frmLicenza; its message is kept and Cancel closes
        ' it.
        Dim visti = ConDialoghi(Sub()
                                    Comando(f, "cmdStampaModello")
                                    Comando(f, "cmdStampaSingoloModello")
                                End Sub,
            Function(d, t)
                messaggi.Add(CType(d, frmLicenza).txtMessaggio.Text)
                Return DialogResult.Cancel
            End Function)
        Assert.Equal(2, visti.Count)
        Assert.Equal({"Versione demo, founzionalità non abilitata.", "Versione demo, founzionalità non abilitata."}, messaggi)
        Assert.Single(Righe("D"))
        Assert.Equal(prima, pdf())
    End Sub

    <Fact>
    Public Sub EliminaModelloToglieLeSueRighe()
        Dim f = ApriModello()
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI", g:=True, h:=True)
        Assert.Empty(ConDialoghi(Sub() Comando(f, "cmdSalva")))
        Assert.Single(Righe("D"))
        Dim titolo = f.Text
        ' The delete is confirmed with Yes; the only dialog is the question, titled with the
        ' window's caption.
        Dim visti = ConDialoghi(Sub() Comando(f, "cmdEliminaModello"), DialogResult.Yes)
        Assert.Equal({titolo & "|Confermi eliminazione modello corrente?"}, visti)
        ' Every table listed is empty afterwards, the model window is disposed and the company
        ' window is shown again.
        For Each t In {"AB_FRONTESPIZIO", "D", "G1", "G2", "H"}
            Assert.Empty(Righe(t))
        Next
        Assert.True(f.IsDisposed)
        Assert.True(Forms.frmGestioneModello.Visible)
    End Sub

    <Fact>
    Public Sub ChiudendoSiRispondeSiESiSalva()
        Dim f = ApriModello()
        ' A changed field makes closing ask to save; Yes writes it to AB_FRONTESPIZIO before the
        ' window is disposed.
        f.txtFIRMAST.Text = "MARIO ROSSI"
        Dim titolo = f.Text
        Dim visti = ConDialoghi(Sub() f.Close(), DialogResult.Yes)
        Assert.Equal({titolo & "|Salvo le modifiche?"}, visti)
        Assert.Equal("MARIO ROSSI", Righe("AB_FRONTESPIZIO").Single()("FIRMAST"))
        Assert.True(f.IsDisposed)
        Assert.True(Forms.frmGestioneModello.Visible)
    End Sub

    ' "Invia file" answered Annulla keeps the model; leaving it later goes back to the company.
    <Fact>
    Public Sub InviaFileAnnullatoPoiSceltaModelliTornaAllAzienda()
        Dim f = ApriModello()
        ConDialoghi(Sub() Comando(f, "cmdInviaFile"), DialogResult.Cancel)
        Assert.True(f.Visible)
        ' No to cmdCambiaModello's question still goes back to frmGestioneModello, and no
        ' frmInvioTelematico stays open from the cancelled send.
        ConDialoghi(Sub() Comando(f, "cmdCambiaModello"), DialogResult.No)
        Assert.True(Forms.frmGestioneModello.Visible)
        Assert.False(Application.OpenForms.OfType(Of frmInvioTelematico).Any())
    End Sub

    <Fact>
    Public Sub InformazioniSuApreLaFinestra()
        Dim f = ApriModello()
        Comando(f, "cmdInformazioniSu")
        ' cmdInformazioniSu opens exactly one frmAbout, whose Ok disposes it.
        Dim a = Application.OpenForms.OfType(Of frmAbout).Single()
        Assert.True(a.Visible)
        Assert.StartsWith("Versione: ", a.Version.Text)
        a.cmdOK.PerformClick()
        Assert.True(a.IsDisposed)
    End Sub
End Class
