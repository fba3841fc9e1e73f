' Event handlers and save routines of frmCU keep paired checkbox groups consistent, recompute a
' derived amount, and manage the numbered G and H modules of the current record. Adding a module
' first validates with ControllaDati, then saves through Salva and SalvaG or SalvaH, and only then
' raises the module counter. Deleting a module removes that module's rows and renumbers the rows
' that remain from 1. Both save routines share ProgressivoCU and the Dato array. When
' ProgressivoCU is 0, they first take a progressive from frmModello.ProgressivoLibero and append a
' D row built from Dato, so the following CreaRecord calls receive that progressive.
Imports System.Data.SqlClient
Imports ADODB
Imports RegistrazioneCU2016
Imports Microsoft.VisualBasic.FileIO
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking chkDC001007 clears all twelve chkDC001008 boxes and locks them. Unchecking it only
    ''' unlocks them and does not restore their earlier ticks.
    ''' </summary>
    Private Sub chkDC001007_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001007.CheckedChanged
        If chkDC001007.Checked Then
            chkDC001008_1.Checked = False
            chkDC001008_2.Checked = False
            chkDC001008_3.Checked = False
            chkDC001008_4.Checked = False
            chkDC001008_5.Checked = False
            chkDC001008_6.Checked = False
            chkDC001008_7.Checked = False
            chkDC001008_8.Checked = False
            chkDC001008_9.Checked = False
            chkDC001008_10.Checked = False
            chkDC001008_11.Checked = False
            chkDC001008_12.Checked = False
        End If
        ' Enabled is set on every change, not only when checking, so unchecking the master box
        ' re-enables the group.
        chkDC001008_1.Enabled = Not (chkDC001007.Checked)
        chkDC001008_2.Enabled = Not (chkDC001007.Checked)
        chkDC001008_3.Enabled = Not (chkDC001007.Checked)
        chkDC001008_4.Enabled = Not (chkDC001007.Checked)
        chkDC001008_5.Enabled = Not (chkDC001007.Checked)
        chkDC001008_6.Enabled = Not (chkDC001007.Checked)
        chkDC001008_7.Enabled = Not (chkDC001007.Checked)
        chkDC001008_8.Enabled = Not (chkDC001007.Checked)
        chkDC001008_9.Enabled = Not (chkDC001007.Checked)
        chkDC001008_10.Enabled = Not (chkDC001007.Checked)
        chkDC001008_11.Enabled = Not (chkDC001007.Checked)
        chkDC001008_12.Enabled = Not (chkDC001007.Checked)
    End Sub
    ''' <summary>
    ''' This follows the same rule as chkDC001007, applied to the twelve chkDC001014 boxes.
    ''' </summary>
    Private Sub chkDC001013_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001013.CheckedChanged
        If chkDC001013.Checked Then
            chkDC001014_1.Checked = False
            chkDC001014_2.Checked = False
            chkDC001014_3.Checked = False
            chkDC001014_4.Checked = False
            chkDC001014_5.Checked = False
            chkDC001014_6.Checked = False
            chkDC001014_7.Checked = False
            chkDC001014_8.Checked = False
            chkDC001014_9.Checked = False
            chkDC001014_10.Checked = False
            chkDC001014_11.Checked = False
            chkDC001014_12.Checked = False
        End If
        chkDC001014_1.Enabled = Not (chkDC001013.Checked)
        chkDC001014_2.Enabled = Not (chkDC001013.Checked)
        chkDC001014_3.Enabled = Not (chkDC001013.Checked)
        chkDC001014_4.Enabled = Not (chkDC001013.Checked)
        chkDC001014_5.Enabled = Not (chkDC001013.Checked)
        chkDC001014_6.Enabled = Not (chkDC001013.Checked)
        chkDC001014_7.Enabled = Not (chkDC001013.Checked)
        chkDC001014_8.Enabled = Not (chkDC001013.Checked)
        chkDC001014_9.Enabled = Not (chkDC001013.Checked)
        chkDC001014_10.Enabled = Not (chkDC001013.Checked)
        chkDC001014_11.Enabled = Not (chkDC001013.Checked)
        chkDC001014_12.Enabled = Not (chkDC001013.Checked)
    End Sub
    ''' <summary>
    ''' This follows the same rule as chkDC001007, applied to the twelve chkDC001034 boxes.
    ''' </summary>
    Private Sub chkDC001033_CheckedChanged(sender As Object, e As EventArgs) Handles chkDC001033.CheckedChanged
        If chkDC001033.Checked Then
            chkDC001034_1.Checked = False
            chkDC001034_2.Checked = False
            chkDC001034_3.Checked = False
            chkDC001034_4.Checked = False
            chkDC001034_5.Checked = False
            chkDC001034_6.Checked = False
            chkDC001034_7.Checked = False
            chkDC001034_8.Checked = False
            chkDC001034_9.Checked = False
            chkDC001034_10.Checked = False
            chkDC001034_11.Checked = False
            chkDC001034_12.Checked = False
        End If
        chkDC001034_1.Enabled = Not (chkDC001033.Checked)
        chkDC001034_2.Enabled = Not (chkDC001033.Checked)
        chkDC001034_3.Enabled = Not (chkDC001033.Checked)
        chkDC001034_4.Enabled = Not (chkDC001033.Checked)
        chkDC001034_5.Enabled = Not (chkDC001033.Checked)
        chkDC001034_6.Enabled = Not (chkDC001033.Checked)
        chkDC001034_7.Enabled = Not (chkDC001033.Checked)
        chkDC001034_8.Enabled = Not (chkDC001033.Checked)
        chkDC001034_9.Enabled = Not (chkDC001033.Checked)
        chkDC001034_10.Enabled = Not (chkDC001033.Checked)
        chkDC001034_11.Enabled = Not (chkDC001033.Checked)
        chkDC001034_12.Enabled = Not (chkDC001033.Checked)
    End Sub
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' No is the default button, so pressing Enter keeps the form open with its edits intact.
        If MsgBox("Annullare le modifiche in corso?", vbYesNo + vbDefaultButton2 + vbQuestion, "Annulla") = vbNo Then Exit Sub
        ' Dato(0) is cleared before the form closes, so whoever reads Dato afterwards sees it
        ' reset.
        Dato(0) = ""
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub cmdQuadroG_Click(sender As Object, e As EventArgs) Handles cmdQuadroG.Click
        ' The outer tab is selected first, then the first inner page, so the G section always
        ' opens on its first page.
        tabCertificazione.TabPages("tabG").Selected = True
        UiTabPageG.TabPages("UiTabPageG1").Selected = True
    End Sub
    Private Sub cmdQuadroH_Click(sender As Object, e As EventArgs) Handles cmdQuadroH.Click
        ' As with cmdQuadroG, the outer H tab is selected, then its first inner page.
        tabCertificazione.TabPages("tabH").Selected = True
        UiTabPageH.TabPages("UiTabPageH1").Selected = True
    End Sub
    ''' <summary>
    ''' txtAU001008 is recomputed only when a key is released in one of the three source boxes. For
    ''' example, 1000 - 200 - 50 gives 750.
    ''' </summary>
    Private Sub txtAU00100457_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAU001007.KeyUp, txtAU001005.KeyUp, txtAU001004.KeyUp
        txtAU001008.Value = txtAU001004.Value - (txtAU001005.Value) - (txtAU001007.Value)
    End Sub
    ''' <summary>
    ''' Rewrites the H rows of the current module. Old rows for (ProgressivoCU, module) are deleted
    ''' and then recreated by frmModello.CreaRecordH.
    ''' </summary>
    Private Sub SalvaH()
        On Error GoTo EH
        ' The delete runs before the zero check, so for a brand-new recipient it is called with
        ' progressive 0.
        frmModello.EliminaRecordH(ProgressivoCU, (udNModuliH.Value))
        ' The new recipient takes the next free progressive.
        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero()
            ' The row is added to the table before it is filled, so an error in any Item
            ' assignment leaves a partly filled D row.
            Dim RwD As DataRow = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(RwD)
            RwD.BeginEdit()
            RwD.Item("PROGRESSIVO") = ProgressivoCU
            RwD.Item("CF") = Dato(1)
            RwD.Item("COGNOME") = Dato(2)
            RwD.Item("NOME") = Dato(3)
            RwD.Item("SESSO") = Dato(4)
            RwD.Item("DATANASCITA") = Dato(5)
            RwD.Item("COMUNENASCITA") = Dato(6)
            RwD.Item("PRNASCITA") = Dato(7)
            RwD.Item("CATECORIEPARTICOLARI") = Dato(8)
            RwD.Item("EVENTIECCEZ") = Dato(9)
            RwD.Item("CASIDIESCLUSIONE") = Dato(10)
            RwD.Item("COMUNE2015") = Dato(11)
            RwD.Item("PR2015") = Dato(12)
            RwD.Item("CODICECOMUNE2015") = Dato(13)
            RwD.Item("COMUNE2016") = Dato(14)
            RwD.Item("PR2016") = Dato(15)
            RwD.Item("CODICECOMUNE2016") = Dato(16)
            RwD.Item("RCF") = Dato(17)
            RwD.Item("ECF") = Dato(18)
            RwD.Item("ELOCALITA") = Dato(19)
            RwD.Item("EINDIRIZZO") = Dato(20)
            RwD.Item("ECODICESTATO") = Dato(21)
            ' Dato(32) is out of sequence here; the other fields take Dato(1) to Dato(30) in
            ' order, skipping 31.
            RwD.Item("ENORESSHUMAKER") = Dato(32)
            RwD.Item("QUADROG") = Dato(22)
            RwD.Item("QUADROH") = Dato(23)
            RwD.Item("DatoAnomalo") = Dato(24)
            RwD.Item("ORDINEINTERNO") = Dato(25)
            RwD.Item("NMODULIG") = Dato(26)
            RwD.Item("NMODULIH") = Dato(27)
            RwD.Item("TIPOINVIO") = Dato(28)
            RwD.Item("PROTOCOLLO_SOST_ANN") = Dato(29)
            RwD.Item("PROTOCOLLO") = Dato(30)
            RwD.EndEdit()
            ' The new row becomes the grid's current one, which Ok then overwrites.
            frmModello.rptcD.Row = frmModello.rptcD.RowCount - 1
            ' Modifica is set so the caller knows the D table gained a row.
            Modifica = True
        End If
        ' CreaRecordH receives the progressive just assigned when the record was new.
        frmModello.CreaRecordH(ProgressivoCU, (udNModuliH.Value))
        Exit Sub
EH:
        ' The cursor is reset because an error may interrupt work that set a busy cursor.
        Windows.Forms.Cursor.Current = Cursors.Default
        ' Any answer other than "N" resumes at the statement after the failing one, so a failed
        ' step is skipped rather than retried.
        If GestioneERRORE((Err.Number), (Err.Description), "SalvaH", False) <> "N" Then
            Resume Next
        Else
            Exit Sub
        End If
    End Sub
    Private Sub cmdNuovoModuloH_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloH.Click
        ' If validation fails, nothing is saved and the module count is unchanged.
        If ControllaDati() = True Then
            ' The current module is saved before the counter moves, so its data is not lost when
            ' the display switches to the new module.
            Salva()
            SalvaH()
            Modifica = True
            ' Raising Maximum before setting Value is required, because Value cannot exceed
            ' Maximum. For example, with 2 modules, Maximum becomes 3 and Value becomes 3.
            udNModuliH.Maximum = udNModuliH.Maximum + 1
            udNModuliH.Value = (udNModuliH.Maximum)
        End If
    End Sub
    Private Sub cmdEliminaModuloH_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloH.Click
        On Error GoTo EH
        ' Removes the H rows of the module currently shown, identified by ProgressivoCU and
        ' udNModuliH.Value.
        frmModello.EliminaRecordH(ProgressivoCU, (udNModuliH.Value))
        Dim bBs As New BindingSource
        bBs.DataSource = frmModello.dsH
        bBs.DataMember = "H"
        ' The filter is on PROGRESSIVO only, so rewriting MODULO inside the loop does not change
        ' which rows the view holds.
        bBs.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Dim DRVH As DataRowView
        Dim i As Integer = 0
        ' Remaining modules are renumbered 1..n in the order the filtered view lists them. For
        ' example, deleting module 2 of modules 1, 2, 3 turns 1, 3 into 1, 2.
        For i = 0 To bBs.Count - 1
            DRVH = bBs.Item(i)
            DRVH.BeginEdit()
            DRVH.Item("MODULO") = i + 1
            DRVH.EndEdit()
        Next
        ' The counter shrinks by one but never below 1, and the display moves to the last module.
        If udNModuliH.Maximum > 1 Then
            udNModuliH.Maximum = udNModuliH.Maximum - 1
            udNModuliH.Value = (udNModuliH.Maximum)
        Else
            udNModuliH.Maximum = 1
            udNModuliH.Value = 1
        End If
        ' The handler is called directly because, when Maximum stays at 1, Value does not change
        ' and no change event would reload the display.
        udNModuliH_ValueChanged(Nothing, Nothing)
        Exit Sub
EH:
        If GestioneERRORE((Err.Number), (Err.Description), Me.Text & " - " & "cmdEliminaModuloH_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Works like SalvaH, but deletes and recreates rows in three tables, G1, G2 and G3, for the
    ''' current module.
    ''' </summary>
    Private Sub SalvaG()
        On Error GoTo EH
        ' All three deletes run before the zero check, so for a new recipient they use progressive
        ' 0.
        frmModello.EliminaRecordG1(ProgressivoCU, (udNModuliG.Value))
        frmModello.EliminaRecordG2(ProgressivoCU, (udNModuliG.Value))
        frmModello.EliminaRecordG3(ProgressivoCU, (udNModuliG.Value))
        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero()
            Dim RwD As DataRow = frmModello.dsD.Tables("D").NewRow
            frmModello.dsD.Tables("D").Rows.Add(RwD)
            RwD.BeginEdit()
            RwD.Item("PROGRESSIVO") = ProgressivoCU
            RwD.Item("CF") = Dato(1)
            RwD.Item("COGNOME") = Dato(2)
            RwD.Item("NOME") = Dato(3)
            RwD.Item("SESSO") = Dato(4)
            RwD.Item("DATANASCITA") = Dato(5)
            RwD.Item("COMUNENASCITA") = Dato(6)
            RwD.Item("PRNASCITA") = Dato(7)
            RwD.Item("CATECORIEPARTICOLARI") = Dato(8)
            RwD.Item("EVENTIECCEZ") = Dato(9)
            RwD.Item("CASIDIESCLUSIONE") = Dato(10)
            RwD.Item("COMUNE2015") = Dato(11)
            RwD.Item("PR2015") = Dato(12)
            RwD.Item("CODICECOMUNE2015") = Dato(13)
            RwD.Item("COMUNE2016") = Dato(14)
            RwD.Item("PR2016") = Dato(15)
            RwD.Item("CODICECOMUNE2016") = Dato(16)
            RwD.Item("RCF") = Dato(17)
            RwD.Item("ECF") = Dato(18)
            RwD.Item("ELOCALITA") = Dato(19)
            RwD.Item("EINDIRIZZO") = Dato(20)
            RwD.Item("ECODICESTATO") = Dato(21)
            RwD.Item("ENORESSHUMAKER") = Dato(32)
            RwD.Item("QUADROG") = Dato(22)
            RwD.Item("QUADROH") = Dato(23)
            RwD.Item("DatoAnomalo") = Dato(24)
            RwD.Item("ORDINEINTERNO") = Dato(25)
            RwD.Item("NMODULIG") = Dato(26)
            RwD.Item("NMODULIH") = Dato(27)
            RwD.Item("TIPOINVIO") = Dato(28)
            RwD.Item("PROTOCOLLO_SOST_ANN") = Dato(29)
            RwD.Item("PROTOCOLLO") = Dato(30)
            RwD.EndEdit()
            ' The new D row is made the current row of rptcD.
            frmModello.rptcD.Row = frmModello.rptcD.RowCount - 1
            Modifica = True
        End If
        ' G1, G2 and G3 rows are recreated with the same progressive and module number, keeping
        ' the three tables aligned by module.
        frmModello.CreaRecordG1(ProgressivoCU, (udNModuliG.Value))
        frmModello.CreaRecordG2(ProgressivoCU, (udNModuliG.Value))
        frmModello.CreaRecordG3(ProgressivoCU, (udNModuliG.Value))
        Exit Sub
EH:
        Windows.Forms.Cursor.Current = Cursors.Default
        If GestioneERRORE((Err.Number), (Err.Description), "SalvaG", False) <> "N" Then
            Resume Next
        Else
            Exit Sub
        End If
    End Sub
    Private Sub cmdNuovoModuloG_Click(sender As Object, e As EventArgs) Handles cmdNuovoModuloG.Click
        ' Same sequence as cmdNuovoModuloH: validate, save the current module, then grow
        ' udNModuliG.
        If ControllaDati() = True Then
            Salva()
            SalvaG()
            Modifica = True
            udNModuliG.Maximum = udNModuliG.Maximum + 1
            udNModuliG.Value = (udNModuliG.Maximum)
        End If
    End Sub
    Private Sub cmdEliminaModuloG_Click(sender As Object, e As EventArgs) Handles cmdEliminaModuloG.Click
        On Error GoTo EH
        ' The current module is removed from all three G tables, so the renumbering below starts
        ' from matching sets.
        frmModello.EliminaRecordG1(ProgressivoCU, (udNModuliG.Value))
        frmModello.EliminaRecordG2(ProgressivoCU, (udNModuliG.Value))
        frmModello.EliminaRecordG3(ProgressivoCU, (udNModuliG.Value))
        Dim bBs As New BindingSource
        bBs.DataSource = frmModello.dsG1
        bBs.DataMember = "G1"
        bBs.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Dim DRVG1 As DataRowView
        Dim i As Integer = 0
        ' G1 rows for this progressive get MODULO 1..n in view order, closing the gap left by the
        ' deleted module.
        For i = 0 To bBs.Count - 1
            DRVG1 = bBs.Item(i)
            DRVG1.BeginEdit()
            DRVG1.Item("MODULO") = i + 1
            DRVG1.EndEdit()
        Next

        Dim bBs1 As New BindingSource
        bBs1.DataSource = frmModello.dsG2
        bBs1.DataMember = "G2"
        bBs1.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Dim DRVG2 As DataRowView
        Dim i1 As Integer = 0
        ' G2 and then G3 rows are renumbered the same way, each from 1.
        For i1 = 0 To bBs1.Count - 1
            DRVG2 = bBs1.Item(i1)
            DRVG2.BeginEdit()
            DRVG2.Item("MODULO") = i1 + 1
            DRVG2.EndEdit()
        Next
        ' bBs1 and DRVG2 are reused for G3. The new BindingSource replaces the G2 one before the
        ' loop runs.
        bBs1 = New BindingSource With {.DataSource = frmModello.dsG3, .DataMember = "G3", .Filter = "PROGRESSIVO =" & ProgressivoCU}
        For i1 = 0 To bBs1.Count - 1
            DRVG2 = bBs1.Item(i1)
            DRVG2.BeginEdit()
            DRVG2.Item("MODULO") = i1 + 1
            DRVG2.EndEdit()
        Next

        ' Like the H case, the counter stays at least 1 and the display moves to the last module.
        If udNModuliG.Maximum > 1 Then
            udNModuliG.Maximum = udNModuliG.Maximum - 1
            udNModuliG.Value = (udNModuliG.Maximum)
        Else
            udNModuliG.Maximum = 1
            udNModuliG.Value = 1
        End If
        ' The direct call reloads the display even when Value did not change.
        udNModuliG_ValueChanged(Nothing, Nothing)
        Exit Sub
EH:
        ' An "N" answer ends the application through End.
        If GestioneERRORE((Err.Number), (Err.Description), Me.Text & " - " & "cmdEliminaModuloG_Click", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub
End Class
