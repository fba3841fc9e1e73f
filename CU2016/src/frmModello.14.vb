' Drives the detail grid rptcD. Typing in txtFiltro rebuilds a filter over every column, and the
' check box switches the grid's own filter row on or off. Rows flagged DatoAnomalo are drawn red
' as they are formatted, and AccendiLBLAnomalie walks the grid to show a label when any flagged
' row exists. ProgressivoLibero takes the next progressive number from table D of dsD rather than
' from the grid. A timer polls a saved setting and ends the application when it reads SI.
Imports ChilkatP = Chilkat
Imports System.Net.Mail

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged

        ' Every keystroke rebuilds the whole filter from the current text, so no earlier filter
        ' has to be cleared first.
        AttivaFiltro()
    End Sub
    '**********************************************************************************************************
    Public Sub AttivaFiltro()
        'Routine che implementa il meccanismo della barra dei filtri per la maschera della testata
        '**********************************************************************************************************
        On Error GoTo errDarkModello

        Dim filter As Janus.Windows.GridEX.GridEXFilterCondition
        Dim filters As Janus.Windows.GridEX.GridEXFilterCondition
        Dim k As Int16
        Dim op As Janus.Windows.GridEX.ConditionOperator
        Dim first As Boolean = True
        op = Janus.Windows.GridEX.ConditionOperator.Contains

        filters = New Janus.Windows.GridEX.GridEXFilterCondition

        ' Adds one Contains condition per column, joined with Or, so a row stays visible when any
        ' column holds the text. For example, typing "ros" keeps a row whose name or whose city
        ' contains it. The first condition is added without an operator because there is nothing
        ' yet to join it to.
        For k = 0 To rptcD.RootTable.Columns.Count - 1
            filter = New Janus.Windows.GridEX.GridEXFilterCondition(rptcD.RootTable.Columns(k), op, txtFiltro.Text)
            If first Then
                filters.AddCondition(filter)
                first = False
            Else
                filters.AddCondition(Janus.Windows.GridEX.LogicalOperator.Or, filter)
            End If

        Next
        rptcD.RootTable.FilterCondition = filters


        Exit Sub
errDarkModello:
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' On error the cursor and the form are restored first. Unless the handler answers "N",
        ' execution resumes at the statement after the failing one.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AttivaFiltro", False) <> "N" Then
            Resume Next
        End If


    End Sub
    '**********************************************************************************************************
    Public Sub AccendiLBLAnomalie()
        'Routine che accende l'etichetta di DATO ANOMALO se presente nel dettaglio
        '**********************************************************************************************************
        On Error GoTo errDarkModello
        Dim row As Janus.Windows.GridEX.GridEXRow
        Dim segnalibro As Int32
        ' Hidden first, so a grid with no flagged rows, or no rows at all, leaves the label off.
        lblAnamalieDettagli.Visible = False
        For segnalibro = 0 To rptcD.RecordCount - 1
            ' Each row is reached by making it current and then reading SelectedItems(0). The loop
            ' stops at the first flagged row, so the grid's current row is left moved.
            rptcD.Row = segnalibro
            row = rptcD.SelectedItems(0).GetRow()

            If row.Cells("DatoAnomalo").Value = True Then
                lblAnamalieDettagli.Visible = True
                Exit For
            End If

        Next


        Exit Sub
errDarkModello:
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AccendiLBLAnomalie", False) <> "N" Then
            Resume Next
        End If


    End Sub
    '**********************************************************************************************************
    Function ProgressivoLibero() As Long
        'Ritorna il primo Progressivo disponibile, non omettendo le righe "cancellate" ma soprattutto non utilizzate in
        'LOTTOdoppio (D come Pennarello) e fungenti da segnaposto.
        '**********************************************************************************************************

        Dim PP As Long = 1
        Dim R As DataRow
        Dim r1 As Int32
        ' With no rows in the table the result stays 1.
        If dsD.Tables("D").Rows.Count > 0 Then
            pgbTempo.Maximum = dsD.Tables("D").Rows.Count
            pgbTempo.Value = pgbTempo.Minimum

            For r1 = 0 To dsD.Tables("D").Rows.Count - 1
                R = dsD.Tables("D").Rows(r1)
                ' Deleted rows are skipped because reading a deleted DataRow's current values
                ' raises an error. The result is the highest PROGRESSIVO plus one: values 1, 4 and
                ' 2 give 5, and the gaps are not reused.
                If R.RowState <> DataRowState.Deleted Then
                    If R("PROGRESSIVO") >= PP Then PP = R("PROGRESSIVO") + 1
                End If

            Next

        End If
        Return PP

    End Function

    Private Sub chkAttivaFiltro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAttivaFiltro.CheckedChanged
        ' When checked, the grid shows its automatic filter row with operator and value
        ' drop-downs. When unchecked, both are removed.
        If chkAttivaFiltro.Checked = True Then
            rptcD.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
            rptcD.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ConditionOperatorDropDownAndDropDownList
        Else
            rptcD.FilterMode = Janus.Windows.GridEX.FilterMode.None
            rptcD.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.None
        End If
    End Sub

    Private Sub rptcD_FormattingRow(ByVal sender As System.Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles rptcD.FormattingRow
        ' A payee saved with an accepted anomaly is drawn in red.
        If e.Row.Cells("DatoAnomalo").Value = True Then
            Dim fs As New Janus.Windows.GridEX.GridEXFormatStyle
            fs.ForeColor = Color.Red
            e.Row.RowStyle = fs
        End If
    End Sub


    Private Sub TimerErroreiClassi_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerErroreiClassi.Tick
        ' Checked on each tick. The setting is cleared before End so that the next start of the
        ' program does not close at once.
        If GetSetting("CU2016", "Run", "ChiudiXErrore") = "SI" Then
            SaveSetting("CU2016", "Run", "ChiudiXErrore", "")
            End
        End If
    End Sub

    Private Sub uiCommandManagerStandard_CommandClick_1(ByVal sender As Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles uiCommandManagerStandard.CommandClick

    End Sub
End Class
