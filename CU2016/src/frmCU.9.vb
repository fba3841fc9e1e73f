' Each double-click on one of the DN0010xx edit boxes looks up the typed code in _TCANNOTAZIONI
' and appends the matching description to txtANNOTAZIONI. An unknown code shows a warning and puts
' focus back on the box. Runtime errors go to GestioneERRORE, whose answer decides whether
' execution resumes. The help button opens the shared search form on the same table, so a valid
' code can be found first.
Imports System.Windows.Forms

Imports Janus.Windows.Common
Imports Janus.Windows.GridEX


Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    Private Sub txtDN0010XX_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDN001001.DoubleClick, txtDN001002.DoubleClick, txtDN001003.DoubleClick, txtDN001004.DoubleClick, txtDN001005.DoubleClick, txtDN001006.DoubleClick, txtDN001007.DoubleClick, txtDN001008.DoubleClick, txtDN001009.DoubleClick, txtDN001010.DoubleClick, txtDN001011.DoubleClick, txtDN001012.DoubleClick, txtDN001013.DoubleClick, txtDN001014.DoubleClick, txtDN001015.DoubleClick, txtDN001016.DoubleClick, txtDN001017.DoubleClick, txtDN001018.DoubleClick, txtDN001019.DoubleClick, txtDN001020.DoubleClick, txtDN001021.DoubleClick, txtDN001022.DoubleClick, txtDN001023.DoubleClick, txtDN001024.DoubleClick, txtDN001025.DoubleClick, txtDN001026.DoubleClick, txtDN001027.DoubleClick, txtDN001028.DoubleClick, txtDN001029.DoubleClick, txtDN001030.DoubleClick, txtDN001031.DoubleClick, txtDN001032.DoubleClick, txtDN001033.DoubleClick, txtDN001034.DoubleClick, txtDN001035.DoubleClick, txtDN001036.DoubleClick, txtDN001037.DoubleClick, txtDN001038.DoubleClick, txtDN001039.DoubleClick, txtDN001040.DoubleClick, txtDN001041.DoubleClick, txtDN001042.DoubleClick, txtDN001043.DoubleClick
        On Error GoTo errentra

        Dim txtAPP As Janus.Windows.GridEX.EditControls.EditBox
        txtAPP = CType(sender, Janus.Windows.GridEX.EditControls.EditBox)

        Dim RsApp As ADODB.Recordset

        ' Blank or whitespace-only text skips the lookup entirely, so nothing is appended and no
        ' warning appears.
        If Trim(txtAPP.Text) <> "" Then

            RsApp = New ADODB.Recordset

            ' Single quotes are doubled so a code containing an apostrophe stays inside the SQL
            ' string literal instead of ending it.
            Call RsApp.Open("SELECT DESCRIZIONE FROM _TCANNOTAZIONI WHERE CODICE='" & Replace(txtAPP.Text, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            If Not RsApp.EOF Then
                If Not IsDBNull(RsApp.Fields("DESCRIZIONE").Value) Then
                    ' The description is always preceded by a newline, so appending to an empty
                    ' box still leaves a leading blank line. Repeated double-clicks append the
                    ' same text again.
                    txtANNOTAZIONI.Text = txtANNOTAZIONI.Text & Environment.NewLine & RsApp.Fields("DESCRIZIONE").Value
                End If
            Else
                MsgBox("Codice assente in Tabella C annotazioni", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Controllo")
                txtAPP.Focus()
            End If

            RsApp.Close()

        End If

        Exit Sub
errentra:
        Cursor.Current = Cursors.Default

        ' Any reply other than "N" resumes at the statement after the failing one. On "N",
        ' execution falls through to close the recordset if it is still open.
        If GestioneERRORE(Err.Number, Err.Description, "txtDN0010XX_DoubleClick", False) <> "N" Then
            Resume Next
        End If

        If RsApp IsNot Nothing AndAlso RsApp.State = ADODB.ObjectStateEnum.adStateOpen Then
            RsApp.Close()
        End If

    End Sub
    Private Sub cmdHelpAnnotazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelpAnnotazioni.Click

        ' The search form is prepared with the table name and an empty second argument before it
        ' is shown modally.
        Call frmRicerca.CortruisciRicerca("_TCANNOTAZIONI", "")
        frmRicerca.ShowDialog()

    End Sub

End Class
