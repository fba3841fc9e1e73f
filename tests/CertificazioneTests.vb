Imports CU2016
Imports Tests.ModelloAltriTests

' The payee editor frmCU, opened by frmModello's "Nuovo Rigo" on a new model.
Public Class CertificazioneTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes what the program left open.
        ChiudiProgramma()
    End Sub

    ' Opens frmCU by "Nuovo Rigo" on a new model, runs passi on it once shown, then leaves it by
    ' Annulla; every dialog on the way is answered Yes. Returns the dialogs seen after frmCU.
    Private Shared Function SuNuovoRigo(passi As Action(Of frmCU)) As List(Of String)
        ' ApriModello and Comando come from ModelloAltriTests, imported at the top.
        Dim f = ApriModello()
        Dim errore As Exception = Nothing
        Dim visti = ConDialoghi(Sub() Comando(f, "cmdInserisci"),
            Function(d, t)
                ' Every dialog other than frmCU, the closing confirmation included, is answered
                ' Yes.
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                ' The steps run on frmCU's thread once it is shown. An exception there would be
                ' lost in the message loop, so it is kept, and Annulla is clicked in any case so
                ' the modal form closes.
                cu.BeginInvoke(Sub()
                                   Try
                                       passi(cu)
                                   Catch ex As Exception
                                       errore = ex
                                   End Try
                                   cu.cmdCancel.PerformClick()
                               End Sub)
                Return DialogResult.None
            End Function)
        ' Rethrown on the test thread with its original stack trace.
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
        Assert.Equal("Annulla|Annullare le modifiche in corso?", visti.Last())
        ' The first entry is frmCU itself and the last the Annulla question, so only those in
        ' between are returned: 4 entries give 2.
        Return visti.Skip(1).Take(visti.Count - 2).ToList()
    End Function

    ' Focus moves from the box to the next one, as with Tab.
    Private Shared Sub Lascia(box As Control, testo As String, prossimo As Control)
        ' Entering, editing and then leaving the box runs the handlers that fire when focus leaves
        ' it.
        box.Focus()
        box.Text = testo
        prossimo.Focus()
    End Sub

    ' Raises a control event as a key release or double-click does (OnKeyUp, OnDoubleClick).
    Private Shared Sub Evento(box As Control, metodo As String, e As EventArgs)
        ' OnKeyUp and OnDoubleClick are protected, hence reflection; e is passed as their single
        ' argument.
        GetType(Control).GetMethod(metodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {e})
    End Sub

    <Fact>
    Public Sub CodiceFiscaleEComuneCompilanoGliAltriCampi()
        Dim letti As String() = Nothing
        Assert.Empty(SuNuovoRigo(
            Sub(cu)
                ' The fiscal code is entered and left first, then the municipality name.
                Lascia(cu.txtCF, "BNCLRA85C45H501Z", cu.txtCOGNOME)
                Lascia(cu.txtCOMUNE2016, "Milano", cu.txtCOGNOME)
                letti = {CStr(cu.cmbSESSO.SelectedValue), cu.txtDATANASCITA.Text, cu.txtCOMUNENASCITA.Text, cu.txtPRNASCITA.Text, cu.txtPR2016.Text, cu.txtCODICECOMUNE2016.Text}
            End Sub))
        ' Sex, birth date and birth place come from the fiscal code; province and municipality
        ' code come from the municipality name.
        Assert.Equal({"F", "05/03/1985", "ROMA", "RM", "MI", "F205"}, letti)
    End Sub

    <Fact>
    Public Sub ModuliDelQuadroGETuttiIMesi()
        Dim letti As New List(Of String)
        Dim righe As String() = Nothing
        SuNuovoRigo(
            Sub(cu)
                cu.txtCF.Text = "VRDLGU75B02F205A" : cu.txtCOGNOME.Text = "VERDI"
                cu.chkQuadroG.Checked = True
                cu.cmdQuadroG.PerformClick()
                ' After ticking chkDC001007, chkDC001008_3 reads unticked and disabled.
                cu.chkDC001008_3.Checked = True
                cu.chkDC001007.Checked = True
                letti.Add(cu.chkDC001008_3.Checked & " " & cu.chkDC001008_3.Enabled)
                cu.txtDB001001.Value = 1000 : cu.txtANNOTAZIONI.Text = "UNO" : cu.txtDF001A59.Value = 469 : cu.txtDF001B58.Value = 468
                ' Two clicks from one module give three.
                cu.cmdNuovoModuloG.PerformClick()
                cu.txtDB001001.Value = 2000 : cu.txtANNOTAZIONI.Text = "DUE"
                cu.cmdNuovoModuloG.PerformClick()
                letti.Add(CStr(cu.udNModuliG.Value))
                cu.udNModuliG.Value = 1
                ' Returning to module 1 shows its own values again.
                letti.Add(cu.udNModuliG.Value & " " & cu.txtDB001001.Value & " " & cu.chkDC001007.Checked & " " & cu.txtDF001A59.Value)
                ' Deleting module 1 leaves two modules, the former module 2 now first.
                cu.cmdEliminaModuloG.PerformClick()
                cu.udNModuliG.Value = 1
                letti.Add(cu.udNModuliG.Maximum & " " & cu.txtDB001001.Value & " " & cu.txtANNOTAZIONI.Text)
                With Forms.frmModello
                    ' The three G tables of frmModello at that point, each row as
                    ' table|progressive|module.
                    righe = .dsG1.Tables("G1").Select().Concat(.dsG2.Tables("G2").Select()).Concat(.dsG3.Tables("G3").Select()).
                        Select(Function(x) CStr(x.Table.TableName & "|" & x("PROGRESSIVO") & "|" & x("MODULO"))).ToArray()
                End With
            End Sub)
        Assert.Equal({"False False", "3", "1 1000 True 469", "2 2000 DUE"}, letti)
        ' Each table holds just one row, progressive 1 module 1, while the editor holds two
        ' modules.
        Assert.Equal({"G1|1|1", "G2|1|1", "G3|1|1"}, righe)
    End Sub

    <Fact>
    Public Sub QuadroHCalcolaIlCampo8EModuli()
        Dim letti As New List(Of String)
        Dim righe As String() = Nothing
        SuNuovoRigo(
            Sub(cu)
                cu.txtCF.Text = "VRDLGU75B02F205A" : cu.txtCOGNOME.Text = "VERDI"
                cu.chkQuadroH.Checked = True
                cu.cmdQuadroH.PerformClick()
                cu.cmbAU001001.SelectedValue = "A"
                cu.txtAU001004.Value = 1000 : cu.txtAU001005.Value = 200 : cu.txtAU001007.Value = 50
                ' The key release on field 7 starts the calculation of field 8: 1000 − 200 − 50 =
                ' 750.
                Evento(cu.txtAU001007, "OnKeyUp", New KeyEventArgs(Keys.D0))
                cu.cmdNuovoModuloH.PerformClick()
                cu.txtAU001004.Value = 300
                Evento(cu.txtAU001004, "OnKeyUp", New KeyEventArgs(Keys.D0))
                ' The second module's field 8 reads 50 after its field 4 becomes 300.
                letti.Add(cu.udNModuliH.Value & " " & cu.txtAU001008.Value)
                cu.cmdNuovoModuloH.PerformClick()
                cu.udNModuliH.Value = 1
                letti.Add(cu.txtAU001004.Value & " " & cu.txtAU001008.Value)
                ' Deleting module 1 of three leaves two, the former module 2 now first.
                cu.cmdEliminaModuloH.PerformClick()
                cu.udNModuliH.Value = 1
                letti.Add(cu.udNModuliH.Maximum & " " & cu.txtAU001004.Value & " " & cu.txtAU001008.Value)
                ' The H table holds one row, progressive 1 module 1, whose field 8 is 50, the
                ' value of the module now first.
                righe = Forms.frmModello.dsH.Tables("H").Select().Select(Function(x) CStr(x("PROGRESSIVO") & "|" & x("MODULO") & "|" & x("AU001008"))).ToArray()
            End Sub)
        Assert.Equal({"2 50", "1000 750", "2 300 50"}, letti)
        Assert.Equal({"1|1|50"}, righe)
    End Sub

    ' Self-employed "Dati Fiscali": each box of points 12-19 stands right under its own label.
    <Fact>
    Public Sub IPunti12_19HannoIlCampoSottoLaPropriaEtichetta()
        Dim scarti As New List(Of Integer)
        SuNuovoRigo(
            Sub(cu)
                For n = 12 To 19
                    ' Single fails unless exactly one box and one label match the point number.
                    Dim box = cu.Controls.Find("txtAU0010" & n, True).Single()
                    ' Gap in pixels from the label's bottom edge to the box's top edge.
                    scarti.Add(box.Top - box.Parent.Controls.OfType(Of Label).Single(Function(l) l.Text.StartsWith(n & " - ")).Bottom)
                Next
            End Sub)
        ' A box overlapping its label, or more than 5 px below it, fails.
        Assert.All(scarti, Sub(s) Assert.InRange(s, 0, 5))
    End Sub

    <Fact>
    Public Sub DoppioClicSulCodiceAnnotazioneAggiungeLaDescrizione()
        Dim testo As String = Nothing
        Dim visti = SuNuovoRigo(
            Sub(cu)
                cu.chkQuadroG.Checked = True
                ' A code missing from Table C shows the check message and adds nothing.
                cu.txtDN001001.Text = "AA"
                Evento(cu.txtDN001001, "OnDoubleClick", EventArgs.Empty)
                cu.txtDN001002.Text = "ZZ"
                ' A known code appends its description to the notes on a new line.
                Evento(cu.txtDN001002, "OnDoubleClick", EventArgs.Empty)
                testo = cu.txtANNOTAZIONI.Text
            End Sub)
        Assert.Equal(Environment.NewLine & "Tributi sospesi: alla ripresa della riscossione il contribuente versa da sé i tributi sospesi.", testo)
        Assert.Equal({"Controllo|Codice assente in Tabella C annotazioni"}, visti)
    End Sub

    ' frmCU shows its designed client area, Ok and Annulla whole at its foot.
    <Fact>
    Public Sub SiApreNellaDimensioneDisegnata()
        Dim dimensione As Size
        SuNuovoRigo(Sub(cu) dimensione = cu.ClientSize)
        ' The client size the form was designed with.
        Assert.Equal(New Size(868, 645), dimensione)
    End Sub

    ' A new payee whose module is added before Ok, in a list where a payee was deleted: it gets a
    ' progressive of its own and Ok leaves the other payees as they were.
    <Fact>
    Public Sub NuovoPercipienteConPiuModuliNonToccaGliAltri()
        Dim f = ApriModello()
        ' Two payees with section H, at progressives 1 and 2.
        NuovoPercipiente(f, "VRDLGU75B02F205A", "VERDI", h:=True)
        NuovoPercipiente(f, "RSSMRA80A01H501U", "ROSSI", h:=True)
        f.rptcD.Row = 0
        ' Deletes the payee in row 0, leaving one payee at progressive 2.
        ConDialoghi(Sub() Comando(f, "cmdElimina"), DialogResult.Yes)
        ConDialoghi(Sub() Comando(f, "cmdInserisci"),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                cu.BeginInvoke(Sub()
                                   cu.txtCF.Text = "BNCLRA85C45H501Z" : cu.txtCOGNOME.Text = "BIANCHI"
                                   cu.chkQuadroH.Checked = True
                                   cu.cmdQuadroH.PerformClick()
                                   cu.cmbAU001001.SelectedValue = "A" : cu.txtAU001004.Value = 700
                                   ' The second module is added before Ok, so the new payee is
                                   ' saved with two modules.
                                   cu.cmdNuovoModuloH.PerformClick()
                                   cu.txtAU001004.Value = 300
                                   cu.cmdOK.PerformClick()
                               End Sub)
                Return DialogResult.None
            End Function)
        ' The new payee takes 3, not 2: the remaining count plus one would give 2, already in use.
        Assert.Equal({"2|ROSSI|1", "3|BIANCHI|2"}, f.dsD.Tables("D").Select().Select(Function(x) CStr(x("PROGRESSIVO") & "|" & x("COGNOME") & "|" & x("NMODULIH"))))
        ' The new payee's modules hold 700 and 300 in field 4, and the remaining payee's row keeps
        ' its own value.
        Assert.Equal({"2|1|500", "3|1|700", "3|2|300"}, f.dsH.Tables("H").Select("", "PROGRESSIVO, MODULO").Select(Function(x) CStr(x("PROGRESSIVO") & "|" & x("MODULO") & "|" & x("AU001004"))))
    End Sub
End Class
