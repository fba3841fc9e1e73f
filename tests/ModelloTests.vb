Imports CU2016
Imports Tests.ModelloAltriTests

' The model window (frmModello) and the payee editor (frmCU), through the
' forms as the program opens them (ModelloAltriTests.ApriModello), on a fresh data file with one
' company.
Public Class ModelloTests
    Implements IDisposable

    ' After each test: every open form closed without its closing questions, and the data file.
    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiProgramma()
    End Sub

    ' Every dialog answered Yes (an error report answered otherwise would end the program).
    Private Shared Function Dialoghi(azione As Action) As List(Of String)
        ' The list holds one "title|message" entry per dialog, in the order they appeared, so
        ' tests compare it directly.
        Return ConDialoghi(azione, DialogResult.Yes)
    End Function

    ' frmCU's Ok, clicked once the dialog handler has returned (its checks open dialogs of their own).
    Private Shared Sub Ok(cu As frmCU)
        cu.BeginInvoke(Sub() cu.cmdOK.PerformClick())
    End Sub

    ' Adds a payee by "Nuovo Rigo" and frmCU's Ok with full personal data (no check fires for it),
    ' optionally a section G module (DB001001 1000) and a section H module (AU001001 "A", AU001004
    ' 500); every check is answered Yes. Returns the dialogs seen after frmCU itself.
    Private Shared Function PercipienteCompleto(f As frmModello, cf As String, cognome As String, Optional g As Boolean = False, Optional h As Boolean = False) As List(Of String)
        ' Unlike NuovoPercipiente, sex and birth data are filled too, so only module checks are
        ' left to fire.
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

    Private Shared Function Griglia(f As frmModello, colonna As String) As List(Of String)
        ' Each index is made the current row and its selected item read, so values come in display
        ' order, only shown rows count, and the last row stays current.
        Return Enumerable.Range(0, f.rptcD.RowCount).Select(
            Function(i)
                f.rptcD.Row = i
                Return f.rptcD.SelectedItems(0).GetRow().Cells(colonna).Text
            End Function).ToList()
    End Function

    <Fact>
    Public Sub QuadroCTConCodiceDiversoOSezioniAeBInsiemeNonSiSalva()
        Dim f = ApriModello()
        ' With Fisconline ticked, a CT code unlike the declarant's stops the first save with a
        ' Controllo message.
        f.chkFISCONLINE.Checked = True
        f.txtCTCF.Text = "VRDLGU75B02F205A"
        Dim visti = Dialoghi(Sub() Comando(f, "cmdSalva"))
        ' A matching code plus an intermediary code fills both section A and section B, which
        ' stops the second save.
        f.txtCTCF.Text = "RSSMRA80A01H501U"
        f.txtINTCF.Text = "BNCLRA85C45H501Z"
        visti.AddRange(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Assert.Equal({"Controllo|Il codice fiscale del sostituto richiedente non è uguale al dichiarante.",
                      "Controllo|Compilare la sezione A o la sezione B del quadro CT."}, visti)
        ' Neither refused save wrote the header row.
        Assert.Empty(Righe("AB_FRONTESPIZIO"))
        ' Clearing section B lets the save pass with no dialog and write the CT row.
        f.txtINTCF.Text = ""
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Assert.Single(Righe("CT"))
    End Sub

    <Fact>
    Public Sub SalvaScriveIlModelloCheSiRichiamaEAzzeraInviato()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI", g:=True, h:=True)
        ' DATAIMPEGNO is typed here; DATAFIRMA comes from ApriModello.
        f.txtDATAIMPEGNO.Text = "10/02/2016"
        f.chkFISCONLINE.Checked = True
        f.txtCTCF.Text = "RSSMRA80A01H501U"
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdSalva")))
        ' INVIATO is set True straight in the data file, so the second save must put it back to
        ' False.
        Base.Execute("UPDATE AB_FRONTESPIZIO SET INVIATO=True")
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdSalva")))
        Dim testata = Righe("AB_FRONTESPIZIO").Single()
        Assert.Equal(f.lblID.Text, CStr(testata("ID")))
        ' Dates are stored as typed, TIPOINVIO is 0 for an ordinary model, and NG and NH count one
        ' module each.
        Assert.Equal({"10/02/2016", "11/02/2016", "0", "1", "1"}, {testata("DATAIMPEGNO"), testata("DATAFIRMA"), testata("TIPOINVIO"), testata("NG"), testata("NH")}.Select(Function(v) CStr(v)))
        Assert.False(CBool(testata("INVIATO")))
        Assert.True(CBool(Righe("CT").Single()("FISCONLINE")))
        ' Every detail table, G3 included, holds one row for the payee.
        For Each t In {"D", "G1", "G2", "G3", "H"}
            Assert.Equal("VRDLGU75B02F205A", Righe(t).Single()("CF"))
        Next
        Assert.Equal(1000D, CDec(Righe("G1").Single()("DB001001")))
        Assert.Equal(500.0, CDbl(Righe("H").Single()("AU001004")))

        ' Read back as frmGestioneModello opens an existing model.
        f.Dispose()
        ' After Dispose the next Forms.frmModello is a new default instance; CreaColonne("0") runs
        ' before RichiamaModelloEsistente with the saved ID, then Show.
        Dim r = Forms.frmModello
        Assert.Empty(Dialoghi(Sub()
                                     r.CreaColonne("0")
                                     r.RichiamaModelloEsistente(CLng(testata("ID")))
                                     r.Show()
                                 End Sub))
        ' Header fields, module counts, the grid and all four module tables come back as saved.
        Assert.Equal({"RSSMRA80A01H501U", "10/02/2016", "11/02/2016", "1", "1"}, {r.txtCTCF.Text, r.txtDATAIMPEGNO.Text, r.txtDATAFIRMA.Text, r.lblNG.Text, r.lblNH.Text})
        Assert.True(r.chkFISCONLINE.Checked)
        Assert.Equal({"VERDI"}, Griglia(r, "COGNOME"))
        Assert.Equal({1, 1, 1, 1}, {r.dsG1.Tables("G1").Rows.Count, r.dsG2.Tables("G2").Rows.Count, r.dsG3.Tables("G3").Rows.Count, r.dsH.Tables("H").Rows.Count})
    End Sub

    <Fact>
    Public Sub NuovoPercipienteConIModuliGEH()
        Dim f = ApriModello()
        Dim visti = PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI", g:=True, h:=True)
        ' Every dialog after frmCU must be a Controllo check.
        Assert.DoesNotContain(visti, Function(v) Not v.StartsWith("Controllo|"))
        Assert.Equal({"VERDI"}, Griglia(f, "COGNOME"))
        ' One grid row holds number 1, the code, both module flags and one module of each kind.
        Assert.Equal({"1", "VRDLGU75B02F205A", "True", "True", "1", "1"}, {"PROGRESSIVO", "CF", "QUADROG", "QUADROH", "NMODULIG", "NMODULIH"}.Select(Function(c) Griglia(f, c).Single()))
        For Each t In {f.dsG1.Tables("G1"), f.dsG2.Tables("G2"), f.dsG3.Tables("G3"), f.dsH.Tables("H")}
            ' Each module row reads "PROGRESSIVO|MODULO|CF": payee 1, module 1.
            Assert.Equal({"1|1|VRDLGU75B02F205A"}, t.Rows.Cast(Of DataRow).Select(Function(x) x("PROGRESSIVO") & "|" & x("MODULO") & "|" & x("CF")))
        Next
    End Sub

    <Fact>
    Public Sub CodiceFiscaleVuotoRifiutatoEAnomaliaAccettataSegnaIlRigo()
        Dim f = ApriModello()
        Dim aperto As Boolean
        ' The first Ok runs on an empty form, which must still be open afterwards; then code and
        ' surname are filled and Ok runs again.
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
        ' The first entry is frmCU itself, with nothing after the bar; the empty code is refused
        ' outright, while the missing name only asks to continue.
        Assert.Equal({"Certificazione Unica 2016|", "Controllo|Campo 1 - Codice Fiscale obbligatorio.", "Controllo|Campo 3 - Nome obbligatorio. Continuare?"}, visti.Take(3))
        ' The name question appears once, from the second Ok only, since the first stopped at the
        ' code.
        Assert.Single(visti, "Controllo|Campo 3 - Nome obbligatorio. Continuare?")
        ' Answering Yes to that question adds the row anyway and marks it DatoAnomalo.
        Assert.Equal({"VRDLGU75B02F205A|True"}, {Griglia(f, "CF").Single() & "|" & Griglia(f, "DatoAnomalo").Single()})
    End Sub

    ' Ok's checks, every answer Yes: 12 digits are no VAT number, a spouse's code wants the spouse
    ' box ticked, and with point 1 at "N" section H may hold the amounts of points 13, 15 and 16.
    <Fact>
    Public Sub PartitaIVAConiugeESommeConCausaleN()
        Dim f = ApriModello()
        Dim visti = ConDialoghi(Sub() Comando(f, "cmdInserisci"),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                ' The company name fills the surname and no birth data is given, so other checks
                ' may fire too; the test looks only for its own messages with Contains.
                cu.txtCF.Text = "012345678970" : cu.txtCOGNOME.Text = "ALFA SRL"
                cu.chkQuadroG.Checked = True : cu.txtDB601004.Text = "BNCLRA85C45H501Z"
                cu.chkQuadroH.Checked = True : cu.cmbAU001001.SelectedValue = "N" : cu.txtAU001013.Value = 100
                Ok(cu)
                Return DialogResult.None
            End Function)
        Assert.Contains("Controllo|Campo 1 - Codice fiscale formalmente errato. Continuare?", visti)
        Assert.Contains("Controllo|In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", visti)
        Assert.DoesNotContain(visti, Function(v) v.Contains("il campo 13 deve essere 0"))
    End Sub

    <Fact>
    Public Sub ModificaApreIlRigoEOkLoSovrascrive()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI")
        PercipienteCompleto(f, "BNCLRA85C45H501Z", "BIANCHI", h:=True)
        Dim letti As New List(Of String)
        ' leggi joins what frmCU shows for code, surname, sex and the H amount.
        Dim leggi = Function(cu As frmCU) cu.txtCF.Text & " " & cu.txtCOGNOME.Text & " " & cu.cmbSESSO.SelectedValue & " " & cu.txtAU001004.Value
        ' Row 1 is the second payee, the one with an H module; its surname is changed and Ok
        ' writes it back.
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
        ' OnCellMouseDoubleClick is protected, so it is called by reflection; the args give column
        ' 1, row 0 and a click count of 2.
        Dim doppio = GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ConDialoghi(Sub() doppio.Invoke(f.rptcD, {New DataGridViewCellMouseEventArgs(1, 0, 5, 5, New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))}),
            Function(d, t)
                Dim cu = TryCast(d, frmCU)
                If cu Is Nothing Then Return DialogResult.Yes
                letti.Add(leggi(cu))
                ' Cancel here is why the first payee's surname stays unchanged in the grid.
                Return DialogResult.Cancel
            End Function)
        ' The edited payee shows its H amount; the first, without an H module, shows 0, and the
        ' sex set at insertion reads back for both.
        Assert.Equal({"BNCLRA85C45H501Z BIANCHI F 500", "VRDLGU75B02F205A VERDI F 0"}, letti)
        Assert.Equal({"VERDI", "BIANCHINI"}, Griglia(f, "COGNOME"))
        ' Editing keeps each payee's number and the row order.
        Assert.Equal({"1", "2"}, Griglia(f, "PROGRESSIVO"))
        ' The H module stays under number 2 through the edit.
        Assert.Equal({"2|1|500"}, f.dsH.Tables("H").Select().Select(Function(x) x("PROGRESSIVO") & "|" & x("MODULO") & "|" & x("AU001004")))
    End Sub

    <Fact>
    Public Sub EliminaUnRigoConIModuliPoiTuttoLElenco()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI", h:=True)
        PercipienteCompleto(f, "BNCLRA85C45H501Z", "BIANCHI", h:=True)
        PercipienteCompleto(f, "RSSMRA80A01H501U", "ROSSI")
        ' Deleting row 0 after its confirmation removes that payee and its H module, leaving only
        ' number 2's module.
        f.rptcD.Row = 0
        Assert.Equal({"Eliminazione percipienti|Confermi la cancellazione del rigo?"}, Dialoghi(Sub() Comando(f, "cmdElimina")))
        Assert.Equal({"BIANCHI", "ROSSI"}, Griglia(f, "COGNOME"))
        Assert.Equal({"2"}, f.dsH.Tables("H").Select().Select(Function(x) CStr(x("PROGRESSIVO"))))
        ' cmdEliminaQuadro's confirmation, answered Yes, empties both the grid and the H table.
        Assert.Equal({"Eliminazione percipienti|Verranno cancellati tutti i percipienti e le loro certificazioni. Continuare?"}, Dialoghi(Sub() Comando(f, "cmdEliminaQuadro")))
        Assert.Equal(0, f.rptcD.RowCount)
        Assert.Empty(f.dsH.Tables("H").Select())
    End Sub

    <Fact>
    Public Sub FiltroETarghettaAnomalie()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI")
        ' The anomaly label stays hidden for a payee with full data and shows once the payee with
        ' a G module is added.
        Assert.False(f.lblAnamalieDettagli.Visible)
        PercipienteCompleto(f, "BNCLRA85C45H501Z", "BIANCHI", g:=True)
        Assert.True(f.lblAnamalieDettagli.Visible)
        ' Lowercase text still matches the upper-case surname.
        f.txtFiltro.Text = "bianc"
        Assert.Equal({"BIANCHI"}, Griglia(f, "COGNOME"))
        f.txtFiltro.Text = ""
        Assert.Equal({"VERDI", "BIANCHI"}, Griglia(f, "COGNOME"))
        ' A payee added while the filter hides every row takes the next free number.
        f.txtFiltro.Text = "nessuno"
        ' Here two rows exist though none is shown, so the next free number traced is 3.
        PercipienteCompleto(f, "RSSMRA80A01H501U", "ROSSI")
        f.txtFiltro.Text = ""
        Assert.Equal({"1", "2", "3"}, Griglia(f, "PROGRESSIVO"))
    End Sub

    <Fact>
    Public Sub IlPercipienteAnomaloERosso()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI")
        PercipienteCompleto(f, "BNCLRA85C45H501Z", "BIANCHI", g:=True)
        ' DoEvents and Refresh let the grid apply its row styles before they are read.
        Application.DoEvents()
        f.rptcD.Refresh()
        Dim colori = Enumerable.Range(0, f.rptcD.RowCount).Select(
            Function(i)
                f.rptcD.Row = i
                Dim stile = f.rptcD.SelectedItems(0).GetRow().RowStyle
                ' A row without a RowStyle reads as "", so only the second, anomalous row is
                ' expected in red.
                Return If(stile Is Nothing, "", stile.ForeColor.Name)
            End Function)
        Assert.Equal({"", "Red"}, colori)
    End Sub

    <Fact>
    Public Sub LaRigaDeiFiltriFiltraPerColonna()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI")
        PercipienteCompleto(f, "BNCLRA85C45H501Z", "BIANCHI")
        ' Ticking chkAttivaFiltro shows entry boxes in the header band; one is found as the child
        ' control at a point 5 pixels inside the bottom-left of column 2's header.
        f.chkAttivaFiltro.Checked = True
        ' The entry under the Cognome header.
        Dim cognome = f.rptcD.GetColumnDisplayRectangle(2, False)
        f.rptcD.GetChildAtPoint(New Point(cognome.X + 5, f.rptcD.ColumnHeadersHeight - 5)).Text = "bianc"
        Assert.Equal({"BIANCHI"}, Griglia(f, "COGNOME"))
        ' Unticking the box brings back every row.
        f.chkAttivaFiltro.Checked = False
        Assert.Equal({"VERDI", "BIANCHI"}, Griglia(f, "COGNOME"))
    End Sub

    <Fact>
    Public Sub StampaElencoApreLAnteprimaDeiPercipienti()
        Dim f = ApriModello()
        PercipienteCompleto(f, "VRDLGU75B02F205A", "VERDI")
        ' The list print raises no dialog and opens one preview titled like the model window.
        Assert.Empty(Dialoghi(Sub() Comando(f, "cmdStampaLista")))
        Dim anteprima = Application.OpenForms.OfType(Of frmPrintPreview).Single()
        Assert.Equal(f.Text, anteprima.Text)
        ' One landscape A4 page.
        Dim pagine = anteprima.Controls(0).Controls.OfType(Of PictureBox).Select(Function(p) p.Image.Size)
        Assert.Equal({New Size(1169, 827)}, pagine)
    End Sub
End Class
