''' <summary>
''' Shows a licence message and runs the first licence check. TipoMessaggio fills the text, and when
''' both flags are True the MultiAziendale message wins because it is written last. The button hides
''' the form and starts activation, then waits with DoEvents until it finishes. The whole
''' application ends if no licence is present, and the form is closed otherwise.
''' </summary>
Public Class frmLicenza

    Public Sub TipoMessaggio(ByVal Demo As Boolean, ByVal MultiAziendale As Boolean)
        If Demo = True Then
            Me.txtMessaggio.Text = "Versione demo, founzionalità non abilitata."
        End If
        If MultiAziendale = True Then
            Me.txtMessaggio.Text = "Versione licenza demo o mono aziendale impossibile creare una nuova azienda."
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSito.LinkClicked
        basModulo.ApriLink("http://www.softwarehouse.example/prodotti/cu/listino.aspx")
    End Sub

    Private Sub PrimoControlloLicenza()

        Dim obj As RegistrazioneCU2016.clsRegistrazioneCU2016

        obj = New RegistrazioneCU2016.clsRegistrazioneCU2016
        obj.ControlloAttivazione(True)
        Cursor.Current = Cursors.Default
        ' Events are pumped while waiting, so the UI keeps running until activation reports it is
        ' finished.
        While Not obj.FinitoAttivazione()
            Application.DoEvents()
        End While
        If Not obj.PresenzaLicenza() Then End
        obj = Nothing
    End Sub

    Private Sub cmdCodice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCodice.Click
        Me.Visible = False
        Call PrimoControlloLicenza()
        Me.Close()
        Me.Dispose()
    End Sub
End Class
