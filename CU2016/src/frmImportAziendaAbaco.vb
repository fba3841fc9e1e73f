''' <summary>
''' Lists the companies of the Abaco Enterprise database (the company codes of its withholding
''' movements, MovRA.CODICEAZ, the key frmModello's import from Abaco reads them by) and adds the
''' ticked ones not yet present to AB_AZIENDE under the same code, flagged as Abaco companies.
''' Their details are then completed on the company screen.
''' </summary>
Public Class frmImportAziendaAbaco
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstAziende As New CheckedListBox
    Friend WithEvents cmdImporta As New Button
    Friend WithEvents cmdAnnulla As New Button

    Public Sub New()
        Dim pnlPulsanti As New FlowLayoutPanel
        Text = "Importa aziende da Abaco Enterprise"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(360, 320)
        MinimizeBox = False
        MaximizeBox = False
        lstAziende.Dock = DockStyle.Fill
        lstAziende.CheckOnClick = True
        cmdImporta.Text = "&Importa"
        cmdAnnulla.Text = "&Esci"
        cmdAnnulla.DialogResult = DialogResult.Cancel
        pnlPulsanti.Dock = DockStyle.Bottom
        pnlPulsanti.FlowDirection = FlowDirection.RightToLeft
        pnlPulsanti.AutoSize = True
        pnlPulsanti.Controls.AddRange(New Control() {cmdAnnulla, cmdImporta})
        Controls.Add(lstAziende)
        Controls.Add(pnlPulsanti)
        AcceptButton = cmdImporta
        CancelButton = cmdAnnulla
    End Sub

    Private Sub frmImportAziendaAbaco_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo errori
        Dim rs As New ADODB.Recordset

        lstAziende.Items.Clear()
        If ApriDBAbaco() = False Then
            MsgBox("Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea.",
                    MsgBoxStyle.Exclamation, "Controllo archivio Abaco Enterprise")
            cmdImporta.Enabled = False
            Exit Sub
        End If
        rs.Open("SELECT DISTINCT CODICEAZ FROM MovRA ORDER BY CODICEAZ", BaseAbaco, 1, 1)
        Do While Not rs.EOF
            If Not IsDBNull(rs.Fields("CODICEAZ").Value) Then lstAziende.Items.Add(CStr(rs.Fields("CODICEAZ").Value))
            rs.MoveNext()
        Loop
        rs.Close()
        BaseAbaco.Close()
        cmdImporta.Enabled = lstAziende.Items.Count > 0
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - frmImportAziendaAbaco_Load", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub cmdImporta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImporta.Click
        On Error GoTo errori
        Dim Presenti As New List(Of String)
        Dim rs As New ADODB.Recordset

        If lstAziende.CheckedItems.Count = 0 Then
            MsgBox("Non è stata selezionata nessuna azienda.", MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End If
        ' A code already in AB_AZIENDE is left as it is.
        rs.Open("SELECT CodiceAz FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            If Not IsDBNull(rs.Fields("CodiceAz").Value) Then Presenti.Add(UCase(rs.Fields("CodiceAz").Value))
            rs.MoveNext()
        Loop
        rs.Close()
        For Each Codice As String In lstAziende.CheckedItems
            If Not Presenti.Contains(UCase(Codice)) Then
                ' As for a new company, a further one needs the multi-company licence.
                If Presenti.Count > 0 AndAlso VersioneMultiaziendale() = False Then
                    Close()
                    Exit Sub
                End If
                SalvaAB_AZIENDE("", False, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", True, Codice)
                Presenti.Add(UCase(Codice))
            End If
        Next
        MsgBox("Importazione aziende terminata.", MsgBoxStyle.Information, Text)
        Close()
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - cmdImporta_Click", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub frmImportAziendaAbaco_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposed so the next ShowDialog reloads the list.
        Me.Dispose()
    End Sub

End Class
