Public Class frmAbout

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' A priority change is attempted only while the F10 slider is shown; otherwise OK just
        ' closes.
        If sldPriorita.Visible Then
            ' A cancelled input box returns an empty string, so it is rejected.
            If InputBox("Chiave attivazione priorità", "Priorità aggiornamenti") = "LIVEUPDATE" Then
                SaveSetting("ZallaFenLiveUpdate", "CU2016", "Priorità", sldPriorita.Value)
                MsgBox("Variazione priorità accettata", MsgBoxStyle.Information, "Priorità")
            Else
                MsgBox("Variazione priorità NON accettata", MsgBoxStyle.Exclamation, "Priorità")
            End If
        End If
        
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub frmAbout_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        If e.KeyCode = Keys.F10 Then
            If sldPriorita.Visible = False Then
                sldPriorita.Visible = True
            Else
                sldPriorita.Visible = False
            End If
        End If

    End Sub

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPriorita As String

        strPriorita = GetSetting("ZallaFenLiveUpdate", "CU2016", "Priorità", "")

        ' An empty result means no saved setting, so level 10 is used for both the slider and the
        ' label.
        If strPriorita = "" Then
            strPriorita = "10"
        End If

        ' The stored text is converted implicitly, so it must be numeric and within the slider's
        ' range.
        sldPriorita.Value = strPriorita

        Version.Text = "Versione: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        ' The label shows the stored level, not the live slider value, so a saved change appears
        ' only the next time the form opens.
        Version.Text = Version.Text & " - Livello: " & strPriorita

        Copyright.Text = My.Application.Info.Copyright

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ApriLink("http://www.esempiosoft.example")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        ApriLink("mailto:info@esempiosoft.example")

    End Sub

    Private Sub PushButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PushButton1.Click

        ApriLink("http://www.esempiosoft.example")

    End Sub
End Class
