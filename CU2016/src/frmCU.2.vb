' Loads one certification entry into the form and returns it to frmModello. Rigo copies the
' caller's settings into form-level fields and, when editing, fills the controls from the Dato
' array, then enables the G and H tabs and buttons from their checkboxes. The OK button runs
' ControllaDati, then Salva, then frmModello.AggiungiRiga. The municipality boxes clear their
' province and code fields on each keystroke and refill the empty ones on leaving focus. Errors go
' to GestioneERRORE: "N" ends the routine, and any other answer resumes at the next statement.
Imports Janus.Windows.GridEX.EditControls

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must run before the form is shown, because it sets Modifica, which cmdOK_Click later passes
    ''' to AggiungiRiga. Dato must already hold the entry. Indices 22 to 24 and 31 are not read
    ''' here.
    ''' </summary>
    Public Sub Rigo(ByVal bModifica As Boolean, ByVal bQuadroH As Boolean, ByVal bQuadroG As Boolean, ByVal bProgressivo As Long, ByVal bTipoModello As String)
        On Error GoTo Errore

        Modifica = bModifica
        QuadroH = bQuadroH
        QuadroG = bQuadroG
        ProgressivoCU = bProgressivo
        TipoModello = bTipoModello
        ' The combo lists are filled first so that the SelectedValue assignments below have items
        ' to match.
        RiempiCombo()

        If Modifica = True Then

            txtCF.Text = Dato(1)
            txtCOGNOME.Text = Dato(2)
            txtNOME.Text = Dato(3)
            cmbSESSO.SelectedValue = Dato(4)
            txtDATANASCITA.Text = Dato(5)
            txtCOMUNENASCITA.Text = Dato(6)
            txtPRNASCITA.Text = Dato(7)
            cmbCATECORIEPARTICOLARI.SelectedValue = Dato(8)
            cmbEVENTIECCEZ.SelectedValue = Dato(9)
            cmbCASIDIESCLUSIONE.SelectedValue = Dato(10)
            txtCOMUNE2015.Text = Dato(11)
            txtPR2015.Text = Dato(12)
            txtCODICECOMUNE2015.Text = Dato(13)
            txtCOMUNE2016.Text = Dato(14)
            txtPR2016.Text = Dato(15)
            txtCODICECOMUNE2016.Text = Dato(16)
            txtRCF.Text = Dato(17)
            txtECF.Text = Dato(18)
            txtELOCALITA.Text = Dato(19)
            txtEINDIRIZZO.Text = Dato(20)
            cmbECODICESTATO.SelectedValue = Dato(21)
            chkENORESSHUMAKER.Checked = Dato(32)
            chkQuadroG.Checked = QuadroG
            chkQuadroH.Checked = QuadroH
            txtORDINEINTERNO.Text = Dato(25)
            If QuadroG Then
                ' Maximum is set before Value so the Value stays within range. For example, with
                ' Dato(26) = 3 both become 3. The handler is then called directly with Nothing, so
                ' it runs even if Value did not change, and it must not depend on sender or e.
                udNModuliG.Maximum = Dato(26)
                udNModuliG.Value = Dato(26)
                udNModuliG_ValueChanged(Nothing, Nothing)
            End If
            If QuadroH Then
                udNModuliH.Maximum = Dato(27)
                udNModuliH.Value = Dato(27)
                udNModuliH_ValueChanged(Nothing, Nothing)
            End If
            ' TipoModello "0" hides the send-type group. Otherwise Dato(28) "1" or "2" selects an
            ' option, and any other value leaves both options as they were.
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                ElseIf Dato(28) = "2" Then
                    optTipoInvio_2.Checked = True
                    optTipoInvio_1.Checked = False
                End If
            End If

            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
        Else

            ' A new entry still reads Dato(28) to Dato(30), so those indices must be filled even
            ' when Modifica is False.
            If TipoModello = "0" Then
                grpTIPOINVIO.Visible = False
            Else
                grpTIPOINVIO.Visible = True
                If Dato(28) = "1" Then
                    optTipoInvio_1.Checked = True
                    optTipoInvio_2.Checked = False
                ElseIf Dato(28) = "2" Then
                    optTipoInvio_2.Checked = True
                    optTipoInvio_1.Checked = False
                End If
            End If
            txtPROTOCOLLO_SOST_ANN.Text = Dato(29)
            txtPROTOCOLLO.Text = Dato(30)
        End If

        ' Tab 1 belongs to quadro G and tab 2 to quadro H. For a new entry the checkboxes keep
        ' whatever state they already have.
        tabCertificazione.TabPages(2).Enabled = chkQuadroH.Checked
        tabCertificazione.TabPages(1).Enabled = chkQuadroG.Checked

        cmdQuadroG.Enabled = chkQuadroG.Checked
        cmdQuadroH.Enabled = chkQuadroH.Checked
        Exit Sub

Errore:
        Cursor.Current = Cursors.Default
        ' GestioneERRORE decides whether to stop ("N") or skip the failing statement. Resume Next
        ' can leave later fields unfilled or unchanged.
        Select Case GestioneERRORE(Err.Number, Err.Description, "Rigo", False)
            Case "N"
                Exit Sub
            Case Else
                Resume Next
        End Select
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' If validation fails, nothing is saved and the form stays open. AggiungiRiga runs only
        ' after Salva has completed.
        If ControllaDati() = True Then
            Salva()
            frmModello.AggiungiRiga(Modifica, NModuloQH, NModuloQG, False)
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Any keystroke in a municipality box clears its dependent fields, so the LostFocus handler
    ''' looks them up again for the new name.
    ''' </summary>
    Private Sub txtComune_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCOMUNENASCITA.KeyPress, txtCOMUNE2016.KeyPress, txtCOMUNE2015.KeyPress
        On Error GoTo Errore

        Dim l_txtTesto As EditBox = DirectCast(sender, EditBox)
        Select Case sender.Name
            Case "txtCOMUNENASCITA"
                txtPRNASCITA.Text = ""
            Case "txtCOMUNE2015"
                txtPR2015.Text = ""
                txtCODICECOMUNE2015.Text = ""
            Case "txtCOMUNE2016"
                txtPR2016.Text = ""
                txtCODICECOMUNE2016.Text = ""
        End Select
        Exit Sub

Errore:
        Cursor.Current = Cursors.Default
        Select Case GestioneERRORE(Err.Number, Err.Description, "txtComune_KeyPress", False)
            Case "N"
                Exit Sub
            Case Else
                Resume Next
        End Select
    End Sub
    Private Sub txtComune_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOMUNENASCITA.LostFocus, txtCOMUNE2016.LostFocus, txtCOMUNE2015.LostFocus
        On Error GoTo Errore

        Dim l_txtTesto As EditBox = DirectCast(sender, EditBox)
        Select Case sender.Name
            Case "txtCOMUNENASCITA"
                ' Fields are filled only when empty. This keeps a province or code the user typed
                ' by hand after the municipality.
                If Trim(txtPRNASCITA.Text) = "" Then
                    txtPRNASCITA.Text = ProvinciaDaComune(l_txtTesto.Text)
                End If
            Case "txtCOMUNE2015"
                If Trim(txtPR2015.Text) = "" Then
                    txtPR2015.Text = ProvinciaDaComune(txtCOMUNE2015.Text)
                End If
                If Trim(txtCODICECOMUNE2015.Text) = "" Then
                    txtCODICECOMUNE2015.Text = CodiceComuneDaComune(txtCOMUNE2015.Text)
                End If
            Case "txtCOMUNE2016"
                If Trim(txtPR2016.Text) = "" Then
                    txtPR2016.Text = ProvinciaDaComune(txtCOMUNE2016.Text)
                End If
                If Trim(txtCODICECOMUNE2016.Text) = "" Then
                    txtCODICECOMUNE2016.Text = CodiceComuneDaComune(txtCOMUNE2016.Text)
                End If
        End Select
        Exit Sub

Errore:
        Cursor.Current = Cursors.Default
        Select Case GestioneERRORE(Err.Number, Err.Description, "txtComune_LostFocus", False)
            Case "N"
                Exit Sub
            Case Else
                Resume Next
        End Select
    End Sub
End Class
