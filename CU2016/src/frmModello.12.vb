' Updates and deletes rows in the form's in-memory DataSets for the G3, H, G1 and G2 tables, with
' each row identified by its PROGRESSIVO and MODULO pair. Each method builds a temporary
' BindingSource over one table and filters it to that pair. It then either writes the form-level
' fields into the first matching row or deletes the first matching row that is not already
' deleted. ModificaRecordG3 calls CreaRecordG3 when no row matches. Deleting from H or G1 also
' lowers the counters shown in lblNH and lblNG. Errors go to GestioneERRORE, which decides whether
' execution resumes or the application ends.
Imports RegistrazioneCU2016
Imports ADODB
Imports DllStampaModello
Imports ZallaFenGestioneErrore.basGestioneErrore
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports System.ComponentModel
Imports Janus.Windows.UI
Imports System.Threading.Thread


Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the form's DF and DN fields and ANNOTAZIONI into the G3 row keyed by progressivo and
    ''' modulo. If no row matches, it creates one instead, so callers can use this sub for both
    ''' updating and inserting. When several rows share the key, only the first one in the filtered
    ''' view is changed.
    ''' </summary>
    Private Sub ModificaRecordG3(ByVal mrg3Progressivo As Long, ByVal mrg3Modulo As Long)
        On Error GoTo Errore

        Dim ds As New BindingSource

        ds.DataSource = dsG3
        ds.DataMember = "G3"
        ' The filter is built by string concatenation, and the Long arguments become plain
        ' numbers. For example, progressivo 5 and modulo 2 give "PROGRESSIVO =5 AND MODULO=2".
        ds.Filter = "PROGRESSIVO =" & mrg3Progressivo & " AND MODULO=" & mrg3Modulo & ""
        Dim drG3 As DataRowView

        If ds.Count <> 0 Then
            drG3 = ds(0)

            ' BeginEdit holds back every column assignment until EndEdit, so bound controls see
            ' one change instead of one per column.
            drG3.BeginEdit()
            ' CF is the only column taken from basModulo.Dato(1) instead of a field of the same
            ' name on this form.
            drG3.Item("CF") = basModulo.Dato(1)
            drG3.Item("DF001854") = DF001854
            drG3.Item("DF001855") = DF001855
            drG3.Item("DF001856") = DF001856
            drG3.Item("DF001A57") = DF001A57
            drG3.Item("DF001B57") = DF001B57
            drG3.Item("DF001A58") = DF001A58
            drG3.Item("DF001B58") = DF001B58
            drG3.Item("DF001A59") = DF001A59
            drG3.Item("DF001B59") = DF001B59
            drG3.Item("DF001860") = DF001860
            drG3.Item("DF001861") = DF001861
            drG3.Item("DF001862") = DF001862
            drG3.Item("DF001863") = DF001863
            drG3.Item("DF001864") = DF001864
            drG3.Item("DF001865") = DF001865
            drG3.Item("DF001866") = DF001866
            drG3.Item("DF001867") = DF001867
            drG3.Item("DF001868") = DF001868
            drG3.Item("DF001869") = DF001869
            drG3.Item("DF001870") = DF001870
            drG3.Item("DF001871") = DF001871
            drG3.Item("DF001872") = DF001872
            drG3.Item("DF001873") = DF001873
            drG3.Item("DF001874") = DF001874
            drG3.Item("DF001A75") = DF001A75
            drG3.Item("DF001B75") = DF001B75
            drG3.Item("DF001876") = DF001876
            drG3.Item("DF001877") = DF001877
            drG3.Item("DF001878") = DF001878
            drG3.Item("DF001879") = DF001879
            drG3.Item("DF001880") = DF001880
            drG3.Item("DF001881") = DF001881
            drG3.Item("DF001882") = DF001882
            drG3.Item("DF001A83") = DF001A83
            drG3.Item("DF001B83") = DF001B83
            drG3.Item("DF001884") = DF001884
            drG3.Item("DF001885") = DF001885
            drG3.Item("DF001886") = DF001886
            drG3.Item("DF001887") = DF001887
            drG3.Item("DF001888") = DF001888
            drG3.Item("DF001889") = DF001889
            drG3.Item("DF001890") = DF001890
            drG3.Item("DF001891") = DF001891
            drG3.Item("DF001892") = DF001892
            drG3.Item("DF001893") = DF001893
            drG3.Item("DF001894") = DF001894
            drG3.Item("DF001895") = DF001895
            drG3.Item("DF001A96") = DF001A96
            drG3.Item("DF001B96") = DF001B96
            drG3.Item("DF001A97") = DF001A97
            drG3.Item("DF001B97") = DF001B97
            drG3.Item("DF001898") = DF001898
            drG3.Item("DF001899") = DF001899
            drG3.Item("DF001900") = DF001900
            drG3.Item("DF001901") = DF001901
            drG3.Item("DF001902") = DF001902
            drG3.Item("DF001903") = DF001903
            drG3.Item("DF001904") = DF001904
            drG3.Item("DF001905") = DF001905
            drG3.Item("DF001906") = DF001906
            drG3.Item("DF001907") = DF001907
            drG3.Item("DF001908") = DF001908
            drG3.Item("DF001909") = DF001909
            drG3.Item("DF001910") = DF001910
            drG3.Item("DF001911") = DF001911
            ' The sequence jumps from DF001911 to DF001914, so any columns in between keep the
            ' values they already had.
            drG3.Item("DF001914") = DF001914
            drG3.Item("DF001915") = DF001915
            drG3.Item("DF001916") = DF001916
            drG3.Item("DN001001") = DN001001
            drG3.Item("DN001002") = DN001002
            drG3.Item("DN001003") = DN001003
            drG3.Item("DN001004") = DN001004
            drG3.Item("DN001005") = DN001005
            drG3.Item("DN001006") = DN001006
            drG3.Item("DN001007") = DN001007
            drG3.Item("DN001008") = DN001008
            drG3.Item("DN001009") = DN001009
            drG3.Item("DN001010") = DN001010
            drG3.Item("DN001011") = DN001011
            drG3.Item("DN001012") = DN001012
            drG3.Item("DN001013") = DN001013
            drG3.Item("DN001014") = DN001014
            drG3.Item("DN001015") = DN001015
            drG3.Item("DN001016") = DN001016
            drG3.Item("DN001017") = DN001017
            drG3.Item("DN001018") = DN001018
            drG3.Item("DN001019") = DN001019


            drG3.Item("DN001020") = DN001020
            drG3.Item("DN001021") = DN001021
            drG3.Item("DN001022") = DN001022
            drG3.Item("DN001023") = DN001023
            drG3.Item("DN001024") = DN001024

            drG3.Item("DN001025") = DN001025
            drG3.Item("DN001026") = DN001026
            drG3.Item("DN001027") = DN001027
            drG3.Item("DN001028") = DN001028
            drG3.Item("DN001029") = DN001029
            drG3.Item("DN001030") = DN001030
            drG3.Item("DN001031") = DN001031
            drG3.Item("DN001032") = DN001032
            drG3.Item("DN001033") = DN001033
            drG3.Item("DN001034") = DN001034
            drG3.Item("DN001035") = DN001035
            drG3.Item("DN001036") = DN001036
            drG3.Item("DN001037") = DN001037
            drG3.Item("DN001038") = DN001038
            drG3.Item("DN001039") = DN001039
            drG3.Item("DN001040") = DN001040
            drG3.Item("DN001041") = DN001041
            drG3.Item("DN001042") = DN001042
            drG3.Item("DN001043") = DN001043
            drG3.Item("ANNOTAZIONI") = ANNOTAZIONI

            ' EndEdit commits the edit to the DataRow in the DataSet only; nothing here writes to
            ' a database.
            drG3.EndEdit()
        Else
            ' The new row is created with the same progressivo and modulo that the filter looked
            ' for.
            CreaRecordG3(mrg3Progressivo, mrg3Modulo)
        End If
        Exit Sub
Errore:
        ' If GestioneERRORE returns anything other than "N", Resume Next skips the failing
        ' statement, so one bad column assignment leaves that column unchanged and the rest
        ' continue. If it returns "N", End terminates the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ModificaRecordG3", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Deletes at most one H row matching progressivo and modulo, then lowers the counter shown in
    ''' lblNH by one.
    ''' </summary>
    Public Sub EliminaRecordH(ByVal erhProgressivo As Long, ByVal erhModulo As Long)
        On Error GoTo Errore

        Dim ds As New BindingSource

        ds.DataSource = dsH
        ds.DataMember = "H"
        ds.Filter = "PROGRESSIVO =" & erhProgressivo & " AND MODULO=" & erhModulo & ""
        Dim drH As DataRowView
        Dim i As Integer

        ' The loop stops after the first row it deletes. If no row matches, nothing is deleted and
        ' the label is left unchanged.
        For i = 0 To ds.Count - 1
            drH = ds.Item(i)
            If drH.Row.RowState <> DataRowState.Deleted Then
                drH.BeginEdit()
                ' Deleting a row added since the last AcceptChanges removes it from the table
                ' outright; any other row is only marked Deleted.
                CType(drH, DataRowView).Delete()
                drH.EndEdit()
                ' The label text must parse as an integer, otherwise CInt raises an error that
                ' goes to the handler. For example, "3" becomes 2, which is written back as text.
                lblNH.Text = CInt(lblNH.Text) - 1
                Exit For
            End If
        Next
        Exit Sub
Errore:
        ' The handler is the same as the one in ModificaRecordG3: a reply of "N" ends the
        ' application, and any other reply resumes at the next statement.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordH", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Deletes at most one G1 row matching progressivo and modulo, and lowers the lblNG counter.
    ''' </summary>
    Public Sub EliminaRecordG1(ByVal erg1Progressivo As Long, ByVal erg1Modulo As Long)
        On Error GoTo Errore

        Dim ds As New BindingSource

        ds.DataSource = dsG1
        ds.DataMember = "G1"
        ds.Filter = "PROGRESSIVO =" & erg1Progressivo & " AND MODULO=" & erg1Modulo & ""
        Dim drG1 As DataRowView
        Dim i As Integer

        For i = 0 To ds.Count - 1
            drG1 = ds.Item(i)
            If drG1.Row.RowState <> DataRowState.Deleted Then
                drG1.BeginEdit()
                CType(drG1, DataRowView).Delete()
                drG1.EndEdit()
                ' lblNG is lowered only here; the G2 and G3 deletions below leave it unchanged.
                lblNG.Text = CInt(lblNG.Text) - 1

                Exit For
            End If
        Next
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG1", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Deletes at most one G2 row matching progressivo and modulo; unlike the H and G1 versions, it
    ''' updates no counter label.
    ''' </summary>
    Public Sub EliminaRecordG2(ByVal erg2Progressivo As Long, ByVal erg2Modulo As Long)
        On Error GoTo Errore

        Dim ds As New BindingSource

        ds.DataSource = dsG2
        ds.DataMember = "G2"
        ds.Filter = "PROGRESSIVO =" & erg2Progressivo & " AND MODULO=" & erg2Modulo & ""
        Dim drG2 As DataRowView
        Dim i As Integer

        ' As in the other deletions, only the first matching row in a state other than Deleted is
        ' removed.
        For i = 0 To ds.Count - 1
            drG2 = ds.Item(i)
            If drG2.Row.RowState <> DataRowState.Deleted Then
                drG2.BeginEdit()
                CType(drG2, DataRowView).Delete()
                drG2.EndEdit()

                Exit For
            End If
        Next
        Exit Sub
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG2", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub


    ''' <summary>
    ''' Deletes at most one G3 row matching progressivo and modulo, without touching any counter.
    ''' </summary>
    Public Sub EliminaRecordG3(ByVal erg3Progressivo As Long, ByVal erg3Modulo As Long)
        On Error GoTo Errore

        Dim ds As New BindingSource

        ds.DataSource = dsG3
        ds.DataMember = "G3"
        ds.Filter = "PROGRESSIVO =" & erg3Progressivo & " AND MODULO=" & erg3Modulo & ""
        Dim drG3 As DataRowView
        Dim i As Integer

        ' An empty filter result skips the loop entirely, so calling this sub for a key with no G3
        ' row does nothing.
        For i = 0 To ds.Count - 1
            drG3 = ds.Item(i)
            If drG3.Row.RowState <> DataRowState.Deleted Then
                drG3.BeginEdit()
                CType(drG3, DataRowView).Delete()
                drG3.EndEdit()
                Exit For
            End If
        Next
        Exit Sub
Errore:
        ' Errors are handled as in the other subs: "N" ends the application, and any other reply
        ' resumes at the next statement.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaRecordG3", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

End Class
