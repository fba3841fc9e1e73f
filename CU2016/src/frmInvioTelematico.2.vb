' Lists the forms stored in AB_FRONTESPIZIO, joined to their company in AB_AZIENDE, for one
' submitter tax code picked by the user, and shows them in the rptcListaModelli grid. On load it
' reads or seeds a per-file record limit. If any form row exists, it then chooses the option
' button, fills cmbCF and loads the grid. The two option buttons switch between intermediary codes
' (INTCF) and companies with an empty INTCF. CompilaComboCF refills the combo for that choice, and
' RichiamaModelli rebuilds the grid for the selected code. Errors in the database routines go to
' GestioneERRORE, whose answer decides between resuming and ending the program.
Imports ADODB


Partial Public Class frmInvioTelematico
    Inherits System.Windows.Forms.Form


    Private Sub frmInvioTelematico_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing this form brings frmInputAzienda back into view.
        frmInputAzienda.Show()

    End Sub

    Private Sub frmInvioTelematico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo errfrmInvioTelematico_Load

        Dim objRecordSet As New ADODB.Recordset
        Dim objRecordSetN As New ADODB.Recordset
        Dim strSQL As String

        ' A blank setting is treated as unset, so the default 40000 is saved and later loads take
        ' the Else branch instead.
        If GetSetting("CU2016", "Costanti", "LimiteRecordXFile", "") = "" Then
            LimiteRecordXFile = 40000
            SaveSetting("CU2016", "Costanti", "LimiteRecordXFile", "40000")
        Else
            LimiteRecordXFile = GetSetting("CU2016", "Costanti", "LimiteRecordXFile", "")
        End If

        ' This query only tests whether any form row exists; with none, the combo and the grid are
        ' left untouched.
        objRecordSetN.Open("SELECT ID FROM AB_FRONTESPIZIO", Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
        If Not objRecordSetN.EOF Then

            strSQL = "SELECT INTCF FROM AB_AZIENDE WHERE INTCF<>'' GROUP BY INTCF " & _
                     "ORDER BY INTCF"

            objRecordSet.Open(strSQL, Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            ' If no company has an intermediary code, option 2 is selected before the combo is
            ' filled, so CompilaComboCF lists direct senders rather than an empty intermediary
            ' list.
            If objRecordSet.EOF Then
                optIntermediario2.Checked = True
            End If
            objRecordSet.Close()

            CompilaComboCF()

            ' When CompilaComboCF has already auto-selected a single code, this reloads the grid a
            ' second time; RichiamaModelli clears it first, so the rows are not duplicated.
            If Trim(cmbCF.SelectedValue) <> "" Then RichiamaModelli()

        End If
        objRecordSetN.Close()

        Exit Sub

errfrmInvioTelematico_Load:
        ' Any answer other than "N" resumes at the statement after the failing one; "N" ends the
        ' whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmInvioTelematico_Load", False) <> "N" Then Resume Next
        End

    End Sub

    Private Sub CompilaComboCF()
        On Error GoTo errCompilaComboCF

        Dim objRecordSet As New ADODB.Recordset
        Dim strSQL As String

        cmbCF.Items.Clear()
        ' The blank entry with value "" is what SelectedValue = "" selects below, giving the combo
        ' a no-selection state.
        cmbCF.Items.Add("", "")

        ' GROUP BY makes each code appear once. Option 1 lists intermediary codes, while option 2
        ' lists company CFs that have no intermediary.
        If optIntermediario1.Checked = True Then

            strSQL = "SELECT INTCF FROM AB_AZIENDE WHERE INTCF<>'' GROUP BY INTCF " & _
                     "ORDER BY INTCF"

            objRecordSet.Open(strSQL, Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)

            While Not objRecordSet.EOF

                ' Each item is shown as "code - name" with the bare code as its value; for
                ' intermediaries the name is a fixed marker, not a lookup.
                cmbCF.Items.Add(objRecordSet.Fields("INTCF").Value & " - " & DenominazioneDaCF(objRecordSet.Fields("INTCF").Value, True), objRecordSet.Fields("INTCF").Value)

                objRecordSet.MoveNext()
            End While
            objRecordSet.Close()
        Else

            strSQL = "SELECT CF FROM AB_AZIENDE WHERE INTCF='' GROUP BY CF " & _
               "ORDER BY CF"

            objRecordSet.Open(strSQL, Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)

            While Not objRecordSet.EOF

                cmbCF.Items.Add(objRecordSet.Fields("CF").Value & " - " & DenominazioneDaCF(objRecordSet.Fields("CF").Value, False), objRecordSet.Fields("CF").Value)

                objRecordSet.MoveNext()
            End While
            objRecordSet.Close()

        End If

        ' Grid rows belonged to the previously selected code, so they are dropped whenever the
        ' list is rebuilt.
        rptcListaModelli.ClearItems()

        ' A count of 2 means the blank entry plus exactly one code, which is selected and loaded
        ' automatically; with no codes or several, the blank stays selected and the grid stays
        ' empty.
        If cmbCF.Items.Count = 2 Then
            cmbCF.SelectedIndex = 1
            If Trim(cmbCF.SelectedValue) <> "" Then RichiamaModelli()
        Else
            cmbCF.SelectedValue = ""
        End If

        Exit Sub

errCompilaComboCF:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CompilaComboCF", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Returns a display name for CF. For an intermediary it returns fixed text without a query;
    ''' otherwise it uses the first AB_AZIENDE row with that CF: COGNOME plus " " plus NOME for a
    ''' natural person, RS otherwise, and "" when no row matches. With COGNOME null and NOME set,
    ''' the result starts with a space.
    ''' </summary>
    Private Function DenominazioneDaCF(ByVal CF As String, ByVal INTERMEDIARIO As Boolean) As Object
        On Error GoTo errDenominazioneDaCF

        Dim strSQL As String
        DenominazioneDaCF = ""

        If INTERMEDIARIO = True Then
            DenominazioneDaCF = "** Intermediario **"
        Else
            Dim objRecordSetI As New ADODB.Recordset

            ' Single quotes are doubled so a CF containing ' stays inside the SQL literal.
            strSQL = "SELECT * FROM AB_AZIENDE WHERE CF='" & Replace(CF, "'", "''") & "'"

            objRecordSetI.Open(strSQL, Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            If Not objRecordSetI.EOF Then
                If objRecordSetI.Fields("Persona").Value Then
                    'è una persona fisica
                    If IsDBNull(objRecordSetI.Fields("COGNOME").Value) = False Then DenominazioneDaCF = objRecordSetI.Fields("COGNOME").Value
                    If IsDBNull(objRecordSetI.Fields("NOME").Value) = False Then DenominazioneDaCF = DenominazioneDaCF & " " & objRecordSetI.Fields("NOME").Value
                Else
                    'è una persona giuridica
                    If IsDBNull(objRecordSetI.Fields("RS").Value) = False Then DenominazioneDaCF = objRecordSetI.Fields("RS").Value
                End If
            End If
            objRecordSetI.Close()
        End If

        Exit Function

errDenominazioneDaCF:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - DenominazioneDaCF", False) <> "N" Then Resume Next
        End

    End Function

    ''' <summary>
    ''' Requires a non-blank selection. Unless chkModelliInviati is checked, only rows with
    ''' INVIATO=0 are loaded. Each row becomes an unchecked grid row: cell 1 ID, 2 CF, 3 name, 4
    ''' send-type text, 5 TIPOINVIO, 6 RCF or RCFRS, 7 date.
    ''' </summary>
    Private Sub RichiamaModelli()
        On Error GoTo errRichiamaModelli

        Dim I As Janus.Windows.GridEX.GridEXRow
        Dim objRecordSet As New ADODB.Recordset
        Dim strSQLO As String

        Dim Tipo As String
        Dim INVIATO As String

        rptcListaModelli.ClearItems()

        If Trim(cmbCF.SelectedValue) = "" Then
            MsgBox("Selezionare il codice fiscale del soggetto che invia.", 48, "Controllo")
            cmbCF.Focus()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        INVIATO = ""
        If chkModelliInviati.Checked = False Then
            INVIATO = " AND AB_FRONTESPIZIO.INVIATO=0"
        End If

        If optIntermediario1.Checked = True Then
            strSQLO = "SELECT AB_AZIENDE.*, AB_FRONTESPIZIO.* FROM AB_AZIENDE INNER JOIN AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz " & _
                      "WHERE AB_AZIENDE.INTCF='" & Replace(CStr(cmbCF.SelectedValue), "'", "''") & "'" & INVIATO & _
                      " ORDER BY AB_FRONTESPIZIO.CodiceAz"

            objRecordSet.Open(strSQLO, Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        Else
            strSQLO = "SELECT AB_AZIENDE.*, AB_FRONTESPIZIO.* FROM AB_AZIENDE " & _
                      "INNER JOIN AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz " & _
                      "WHERE AB_AZIENDE.CF='" & Replace(CStr(cmbCF.SelectedValue), "'", "''") & "'" & INVIATO & _
                      " ORDER BY AB_FRONTESPIZIO.CodiceAz"

            objRecordSet.Open(strSQLO, Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        End If

        While Not objRecordSet.EOF

            I = rptcListaModelli.AddItem

            I.BeginEdit()

            I.CheckState = Janus.Windows.GridEX.RowCheckState.Unchecked

            If IsDBNull(objRecordSet.Fields("ID").Value) = False Then
                I.Cells(1).Value = CStr(objRecordSet.Fields("ID").Value)
            Else
                ' A missing ID is shown as "0" rather than left empty.
                I.Cells(1).Value = "0"
            End If

            If IsDBNull(objRecordSet.Fields("CF").Value) = False Then
                I.Cells(2).Value = objRecordSet.Fields("CF").Value
            Else
                I.Cells(2).Value = ""
            End If

            If objRecordSet.Fields("Persona").Value Then
                'persona fisica
                If IsDBNull(objRecordSet.Fields("COGNOME").Value) = False Then
                    I.Cells(3).Value = objRecordSet.Fields("COGNOME").Value
                Else
                    I.Cells(3).Value = ""
                End If
                If IsDBNull(objRecordSet.Fields("NOME").Value) = False Then
                    ' Trim removes the leading space left when COGNOME is null and only NOME is
                    ' present.
                    I.Cells(3).Value = Trim(I.Cells(3).Value & " " & objRecordSet.Fields("NOME").Value)
                End If
            Else
                'persona giuridica
                If IsDBNull(objRecordSet.Fields("RS").Value) = False Then
                    I.Cells(3).Value = objRecordSet.Fields("RS").Value
                Else
                    I.Cells(3).Value = ""
                End If
            End If


            If IsDBNull(objRecordSet.Fields("TIPOINVIO").Value) = False Then
                I.Cells(5).Value = objRecordSet.Fields("TIPOINVIO").Value
            Else
                I.Cells(5).Value = "0"
            End If

            Tipo = ""
            ' Only "0", including the default for a null TIPOINVIO, counts as ordinary; any other
            ' value, such as "1", shows the replacement/cancellation text.
            If I.Cells(5).Value = "0" Then
                Tipo = "Invio ordinario"
            Else
                Tipo = "Invio sostitutivo/annullamento"
            End If
            I.Cells(4).Value = Tipo

            If IsDBNull(objRecordSet.Fields("RCF").Value) = False Then
                I.Cells(6).Value = objRecordSet.Fields("RCF").Value
            Else
                I.Cells(6).Value = ""
            End If
            ' RCFRS is used only when RCF is null or empty.
            If I.Cells(6).Value = "" Then
                If IsDBNull(objRecordSet.Fields("RCFRS").Value) = False Then
                    I.Cells(6).Value = objRecordSet.Fields("RCFRS").Value
                Else
                    I.Cells(6).Value = ""
                End If
            End If

            If IsDBNull(objRecordSet.Fields("DATAFIRMA").Value) = False Then
                I.Cells(7).Value = objRecordSet.Fields("DATAFIRMA").Value
            Else
                I.Cells(7).Value = ""
            End If
            ' A valid DATACREAZIONEMOD overwrites DATAFIRMA in cell 7 as a short date; otherwise
            ' the raw DATAFIRMA value stays.
            If IsDBNull(objRecordSet.Fields("DATACREAZIONEMOD").Value) = False Then
                If IsDate(objRecordSet.Fields("DATACREAZIONEMOD").Value) Then
                    I.Cells(7).Value = FormatDateTime(objRecordSet.Fields("DATACREAZIONEMOD").Value, DateFormat.ShortDate)
                End If
            End If

            ' EndEdit commits the cell values set since BeginEdit.
            I.EndEdit()

            objRecordSet.MoveNext()

        End While

        objRecordSet.Close()

        ' Makes the first model the current row whenever any were loaded.
        If rptcListaModelli.RowCount > 0 Then rptcListaModelli.Row = 0

        Cursor.Current = Cursors.Default

        ' This routine never disables the form itself; it only ensures the form is enabled on
        ' exit.
        Me.Enabled = True

        Exit Sub

errRichiamaModelli:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - RichiamaModelli", False) <> "N" Then Resume Next
        End
    End Sub

    Private Sub cmdRichiamaModelli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRichiamaModelli.Click

        RichiamaModelli()

    End Sub

    ''' <summary>
    ''' Both option buttons share this handler; switching rebuilds the combo, which also clears the
    ''' grid.
    ''' </summary>
    Private Sub optIntermediario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIntermediario2.Click, optIntermediario1.Click

        CompilaComboCF()

    End Sub


End Class
