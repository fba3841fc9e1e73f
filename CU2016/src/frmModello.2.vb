' Sets up the model form from the company registry and manages what happens when the form is
' closed. CreaColonne records the model type and adapts the marker labels and the recall command
' to it. The Load handler reads the company row to fill the header labels. The FormClosing handler
' asks whether to save, then opens either the telematic send form or the model management form
' before disposing this one. InviaFile chooses which of the two forms follows, and it is reset to
' False whenever closing is cancelled.
Imports ADODB
Imports Janus
Imports Janus.Windows

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

#Region "Import"

    Public Sub CreaColonne(ByVal cTipoModello As String)
        TipoModello = cTipoModello
        ' Type "0" marks the first sending label and shows the recall command; any other value
        ' marks the combined 1/2 label and hides the command.
        If TipoModello = "0" Then
            lblTIPOINVIO_0.Text = "X"
            uiCommandManagerStandard.Commands("cmdRichiamaD").Visible = Janus.Windows.UI.InheritableBoolean.True
        Else
            lblTIPOINVIO_1_2.Text = "X"
            uiCommandManagerStandard.Commands("cmdRichiamaD").Visible = Janus.Windows.UI.InheritableBoolean.False
        End If
        stbPanelLeft.Text = grpTipoModello.Text
    End Sub

    Private Sub frmModello_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When ControllaUscita is False no prompt appears and the form closes without opening
        ' either follow-up form.
        If ControllaUscita = True Then
            ' The button constants add up to 1 + 2 = 3, the Yes/No/Cancel set, so the answer is
            ' Yes, No or Cancel.
            Select Case MsgBox("Salvo le modifiche?", vbOKCancel + vbAbortRetryIgnore + vbQuestion, Me.Text)
                Case vbCancel
                    e.Cancel = True
                    InviaFile = False
                Case vbYes
                    ' Saving runs only after ControllaDati passes; otherwise closing is cancelled
                    ' so the data can be corrected.
                    If ControllaDati() = True Then
                        Salva()

                        If InviaFile = True Then
                            frmInvioTelematico.Show()
                        Else
                            frmGestioneModello.Show()
                        End If
                        ' Any error raised by Dispose here is skipped, and normal error handling
                        ' is restored right after.
                        On Error Resume Next
                        Me.Dispose()
                        On Error GoTo 0

                    Else
                        e.Cancel = True
                        InviaFile = False
                    End If

                ' Answering No skips saving but still moves on to the next form.
                Case Else
                    If InviaFile = True Then
                        frmInvioTelematico.Show()
                    Else
                        frmGestioneModello.Show()
                    End If
                    On Error Resume Next
                    Me.Dispose()
                    On Error GoTo 0
            End Select
        End If
    End Sub


    Private Sub frmModello_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ERR_frmModello_Load
        '
        Me.tabModello.TabIndex = 0
        '
        Dim RsAna As New Recordset
        '
        If CodAnaAzienda = "" Then Exit Sub
        '
        If AziendaAbaco = True Then
            uiCommandManagerStandard.Commands("cmdImportDaAbaco").Enabled = Janus.Windows.UI.InheritableBoolean.True
        End If
        '
        RsAna.Open("SELECT * FROM AB_AZIENDE " _
                 & "WHERE CodiceAZ='" & Replace(CodAnaAzienda, "'", "''") & "'", Base)
        '
        If RsAna.EOF = False Then
            If IsDBNull(RsAna.Fields("CF").Value) = False Then lblCF.Text = RsAna.Fields("CF").Value
            If IsDBNull(RsAna.Fields("Persona").Value) = False Then
                ' When Persona is true the name is surname, a space, then first name, so a missing
                ' surname leaves a leading space; otherwise the company name in RS is used.
                If RsAna.Fields("Persona").Value Then
                    If IsDBNull(RsAna.Fields("COGNOME").Value) = False Then lblDenominazione.Text = RsAna.Fields("COGNOME").Value
                    If IsDBNull(RsAna.Fields("NOME").Value) = False Then lblDenominazione.Text = lblDenominazione.Text & " " & RsAna.Fields("NOME").Value
                Else
                    If IsDBNull(RsAna.Fields("RS").Value) = False Then lblDenominazione.Text = RsAna.Fields("RS").Value
                End If
            End If
            '
            If IsDBNull(RsAna.Fields("TEL_FAX").Value) = False Then lblTelFax.Text = RsAna.Fields("TEL_FAX").Value
            If IsDBNull(RsAna.Fields("EMAIL").Value) = False Then lblEmail.Text = RsAna.Fields("EMAIL").Value
            stbPanelLeftAna.Text = lblDenominazione.Text
            If IsDBNull(RsAna.Fields("RCF").Value) = False Then lblRCF.Text = RsAna.Fields("RCF").Value
            If IsDBNull(RsAna.Fields("RCODICECARICA").Value) = False Then lblRCODICECARICA.Text = RsAna.Fields("RCODICECARICA").Value
            ' The representative's name is built the same way as the company holder's name above.
            If IsDBNull(RsAna.Fields("RCOGNOME").Value) = False Then lblRDenominazione.Text = RsAna.Fields("RCOGNOME").Value
            If IsDBNull(RsAna.Fields("RNOME").Value) = False Then lblRDenominazione.Text = lblRDenominazione.Text & " " & RsAna.Fields("RNOME").Value
            If IsDBNull(RsAna.Fields("RCFRS").Value) = False Then lblRCFRS.Text = RsAna.Fields("RCFRS").Value
            If IsDBNull(RsAna.Fields("RCF").Value) = False Then lblRCF.Text = RsAna.Fields("RCF").Value
            If IsDBNull(RsAna.Fields("INTCF").Value) = False Then lblINTCF.Text = RsAna.Fields("INTCF").Value
        End If
        '
        RsAna.Close()
        '
        'Controllo se bisogna accendere le label che indicano se ci sono delle anomalie
        AccendiLBLAnomalie()
        '
        Exit Sub
ERR_frmModello_Load:
        ' If GestioneERRORE returns "N", execution resumes at the line after the failing one; any
        ' other answer ends the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " frmModello_Load", False) = "N" Then
            Resume Next
        Else
            End
        End If
    End Sub


#End Region

End Class
