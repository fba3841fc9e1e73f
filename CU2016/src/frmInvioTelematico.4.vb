' Works out how many telematic sends the one ticked model in rptcListaModelli needs, and keeps the
' model list in step with the CF combo and the option buttons. ContaRecord adds up the rows held
' for that model's ID in tables D, CT, H and G1. It compares the total with LimiteRecordXFile and
' sets the shared TotInvii and ProgrInvio. The change handlers reload the models through
' RichiamaModelli only when a CF is selected. The two Esistono functions report whether D holds
' rows of TIPOINVIO '1' or '2' for an ID.
Partial Public Class frmInvioTelematico
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Records are counted only when exactly one model is ticked. With none or several ticked,
    ''' TotRecord stays 0, so TotInvii and ProgrInvio are both set to 0.
    ''' </summary>
    Private Sub ContaRecord()
        On Error GoTo Errore
        Dim Rc As ADODB.Recordset
        Dim I As Integer
        Dim Flag As Long
        Dim TotRecord As Long
        Dim X As Janus.Windows.GridEX.GridEXRow
        Rc = New ADODB.Recordset
        Flag = 0
        TotRecord = 0
        ' Each row is made current by setting Row and is then read through SelectedItems(0). A
        ' ticked first cell adds one to Flag. The loop leaves the last row as the current one.
        For I = 0 To rptcListaModelli.RowCount - 1
            rptcListaModelli.Row = I
            X = rptcListaModelli.SelectedItems(0).GetRow
            If X.Cells(0).Value = True Then
                Flag = Flag + 1
            End If
        Next
        If Flag = 1 Then
            ' The second pass finds the single ticked row again and adds up its counts from the
            ' four tables.
            For I = 0 To rptcListaModelli.RowCount - 1
                rptcListaModelli.Row = I
                X = rptcListaModelli.SelectedItems(0).GetRow
                If X.Cells(0).Value = True Then
                    ' The ID in the second cell goes through CLng before it is put into the SQL. A
                    ' value that is not numeric raises an error, which is handled at Errore.
                    Rc.Open("SELECT COUNT (PROGRESSIVO) FROM D WHERE ID=" & CLng(X.Cells(1).Value) & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    If Rc.Fields(0).Value > 0 Then
                        TotRecord = TotRecord + CLng(Rc.Fields(0).Value)
                    End If
                    ' The one Recordset is reused for every query, so it must be closed before the
                    ' next Open.
                    Rc.Close()
                    Rc.Open("SELECT COUNT (ID) FROM CT WHERE ID=" & CLng(X.Cells(1).Value) & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    If Rc.Fields(0).Value > 0 Then
                        TotRecord = TotRecord + CLng(Rc.Fields(0).Value)
                    End If
                    Rc.Close()
                    Rc.Open("SELECT COUNT (PROGRESSIVO) FROM H WHERE ID=" & CLng(X.Cells(1).Value) & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    If Rc.Fields(0).Value > 0 Then
                        TotRecord = TotRecord + CLng(Rc.Fields(0).Value)
                    End If
                    Rc.Close()
                    Rc.Open("SELECT COUNT (PROGRESSIVO) FROM G1 WHERE ID=" & CLng(X.Cells(1).Value) & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    If Rc.Fields(0).Value > 0 Then
                        TotRecord = TotRecord + CLng(Rc.Fields(0).Value)
                    End If
                    Rc.Close()
                End If
            Next
        End If
        ' Sends are split only when the total is strictly above the limit. With a limit of 1000
        ' and exactly 1000 records, the Else branch sets TotInvii to 0.
        If TotRecord > LimiteRecordXFile Then
            ' Assigning to a Long rounds to the nearest whole number, with ties going to even. Two
            ' records per file are then added. The file count is rounded up. Example with a
            ' limit of 1000 and 2500 records: 2.5 becomes 2, the total becomes 2504, and 2.504
            ' rounded up gives 3 files.
            TotInvii = (TotRecord / LimiteRecordXFile)
            TotRecord = TotInvii * 2 + TotRecord
            TotInvii = Math.Ceiling(TotRecord / LimiteRecordXFile)
            ProgrInvio = 1
        Else
            ' When no split is needed, TotInvii and ProgrInvio are both 0.
            TotInvii = 0
            ProgrInvio = 0
        End If
        Exit Sub
Errore:
        ' Any reply from GestioneERRORE other than "N" resumes at the statement after the failing
        ' one. "N" ends the whole application through End.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "ContaRecord", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub chkModelliInviati_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkModelliInviati.CheckedChanged
        ' Trim makes a blank or whitespace-only selection skip the reload.
        If Trim(cmbCF.SelectedValue) <> "" Then
            RichiamaModelli()
        End If
    End Sub

    Private Sub cmbCF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCF.SelectedIndexChanged
        If Trim(cmbCF.SelectedValue) <> "" Then
            RichiamaModelli()
        End If

    End Sub

    ''' <summary>
    ''' Both option buttons share this handler, so the CF combo is refilled whenever either one's
    ''' checked state changes.
    ''' </summary>
    Private Sub optIntermediario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIntermediario2.CheckedChanged, optIntermediario1.CheckedChanged
        CompilaComboCF()
    End Sub

    ''' <summary>
    ''' Only whether a row exists is checked, through EOF, and the row's content is never read.
    ''' Annullamento below does the same for TIPOINVIO '2'.
    ''' </summary>
    Private Function EsistonoRecorDiSostituzione(ByVal ID As Long) As Boolean
        Dim Rc As ADODB.Recordset
        Dim Esiste As Boolean
        Esiste = False
        Rc = New ADODB.Recordset
        Rc.Open("SELECT TIPOINVIO FROM D WHERE ID=" & ID & " AND TIPOINVIO='1'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Rc.EOF = False Then
            Esiste = True
        End If
        Rc.Close()
        EsistonoRecorDiSostituzione = Esiste
    End Function
    Private Function EsistonoRecorDiAnnullamento(ByVal ID As Long) As Boolean
        Dim Rc As ADODB.Recordset
        Dim Esiste As Boolean
        Esiste = False
        Rc = New ADODB.Recordset
        Rc.Open("SELECT TIPOINVIO FROM D WHERE ID=" & ID & " AND TIPOINVIO='2'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Rc.EOF = False Then
            Esiste = True
        End If
        Rc.Close()
        EsistonoRecorDiAnnullamento = Esiste
    End Function

End Class
