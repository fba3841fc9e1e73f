Imports CU2016.basFunzioni
Imports CU2016.basGestioneErrore
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every check on the form before saving. The result starts as True and becomes False in
    ''' two cases: Campo 1 is empty, or the user answers No to a warning. In both cases the faulty
    ''' tab is shown and the field gets focus. Each warning offers Yes or No, with No as the default
    ''' button, so pressing Enter goes back to the field. Answering Yes moves on to the next check
    ''' and sets DatoAnomaloDettagli. A True result with DatoAnomaloDettagli set therefore means the
    ''' data was accepted with at least one anomaly. Checks run in a fixed order and stop at the
    ''' first No, so moving a block changes which anomaly the user sees first.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        ' Starting at True means a run with no warnings, or with every warning answered Yes,
        ' returns True with no further assignment.
        ControllaDati = True
        ' This flag is reset on every call, so it reflects only the warnings accepted during this
        ' run. A False return leaves it as it stood at that point, which may already be True from
        ' warnings the user accepted earlier.
        DatoAnomaloDettagli = False
        ' Any runtime error from here on jumps to Errore instead of showing a warning. This
        ' includes a failed conversion of field text.
        On Error GoTo Errore


        ' From here each path either leaves the result True or sets it False immediately before
        ' Exit Function. The return value and the field that receives focus therefore always
        ' match.
        ControllaDati = True
        'Percipiente
        If Trim(Me.txtCF.Text) = "" Then
            ' The tab page is selected before Focus is called, because Focus only succeeds on a
            ' visible control. Every branch below keeps this order, including the inner UiTabPageG
            ' and UiTabPageH selection that comes between them.
            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
            ' This is the only check with no option to continue. An empty fiscal code always
            ' blocks the save.
            MsgBox("Campo 1 - Codice Fiscale obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
            ' Here the tab was switched before the message box, while the later checks switch tabs
            ' only after a No. Focus is called once the dialog has closed, so the caret lands in
            ' the code field.
            txtCF.Focus()
            ' This is the first check, so DatoAnomaloDettagli is still False when the function
            ' stops here.
            ControllaDati = False
            Exit Function
        Else
            ' Text that IsNumeric accepts is validated as an Italian VAT number. Anything else is
            ' validated as a personal fiscal code. Both paths show the same message and offer the
            ' same choice to continue.
            If Not IsNumeric(Me.txtCF.Text) Then
                ' Non-numeric text, such as a 16-character code with letters, goes to the
                ' personal-code check. Empty text never reaches this point because it was stopped
                ' above.
                If basCheckCFPIVA.CheckCodFiscale(Me.txtCF.Text) = False Then
                    ' Only the answer is tested. The field text is left exactly as typed, so
                    ' answering Yes keeps the code as the user entered it.
                    If (MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    ' Reached only after Yes. The flag stays True for the rest of this run even if
                    ' every later check passes.
                    DatoAnomaloDettagli = True
                End If
            Else
                ' IsNumeric also accepts text with surrounding spaces or a decimal separator. Such
                ' text is passed to the VAT check unchanged, together with the IT country code.
                If basCheckCFPIVA.CheckPartitaIVA(Me.txtCF.Text, "IT") = False Then
                    ' The message matches the one on the personal-code path, so the prompt does
                    ' not say which of the two checks failed.
                    If (MsgBox("Campo 1 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
        End If
        ' Trim makes a surname of only spaces count as empty. Unlike Campo 1, an empty surname can
        ' be accepted by answering Yes.
        If Trim(Me.txtCOGNOME.Text) = "" Then
            If (MsgBox("Campo 2 - Cognome o Denominazione obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                txtCOGNOME.Focus()
                ControllaDati = False
                Exit Function
            End If
            DatoAnomaloDettagli = True
        End If
        ' Name, sex and birth data are required only when the code is exactly 16 characters long.
        ' An 11-digit VAT number skips this whole block. Len measures the untrimmed text, so
        ' leading or trailing spaces change which branch applies.
        If Len(txtCF.Text) = 16 Then
            ' Reached only for 16-character codes. Campo 3 and the four checks after it run in
            ' field order, 3 to 7, and stop at the first No.
            If Trim(Me.txtNOME.Text) = "" Then
                If (MsgBox("Campo 3 - Nome obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' SelectedValue is compared to Nothing with =, a late-bound comparison. It is also
            ' true when the value is an empty string or zero, so those entries count as no
            ' selection as well.
            If Me.cmbSESSO.SelectedValue = Nothing Then
                ' Focus goes to the combo itself, so the user can pick a value as soon as the box
                ' closes.
                If (MsgBox("Campo 4 - Sesso obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    cmbSESSO.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' Only emptiness is tested. Text that is not a valid date passes here.
            If Trim(Me.txtDATANASCITA.Text) = "" Then
                If (MsgBox("Campo 5 - Data nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtDATANASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' The birth municipality and its province are tested separately, so leaving both empty
            ' gives two prompts in a row.
            If Trim(Me.txtCOMUNENASCITA.Text) = "" Then
                If (MsgBox("Campo 6 - Comune nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtCOMUNENASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If Trim(Me.txtPRNASCITA.Text) = "" Then
                If (MsgBox("Campo 7 - Provincia di nascita obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPRNASCITA.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
        End If

        ' Fields 20 to 22 are required whenever txtDB001021 is nonzero, except for categories Z
        ' and Z1. An unselected category compares as an empty string, so leaving it blank does not
        ' exempt the fields.
        If txtDB001021.Value <> 0 Then
            ' For example, txtDB001021 at 1,000 with category Z skips all three checks. With any
            ' other category, or none, each empty field among 20, 21 and 22 gives its own warning.
            If cmbCATECORIEPARTICOLARI.SelectedValue <> "Z" Then
                If cmbCATECORIEPARTICOLARI.SelectedValue <> "Z1" Then
                    ' Each field is tested on its own trimmed text. A filled code with an empty
                    ' municipality therefore still warns for field 20.
                    If Trim(Me.txtCOMUNE2015.Text) = "" Then
                        If (MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                            txtCOMUNE2015.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                    If Trim(Me.txtPR2015.Text) = "" Then
                        If (MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                            txtPR2015.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                    If Trim(Me.txtCODICECOMUNE2015.Text) = "" Then
                        If (MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                            txtCODICECOMUNE2015.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
        End If

        ' When the Quadro H box is ticked and cmbAU001001 is N, both residence blocks are
        ' required: fields 20 to 22 and fields 23 to 25. If the block above already warned about
        ' 20 to 22 and the user continued, the same warnings appear again here.
        If Me.chkQuadroH.Checked = True Then
            ' Only the value N triggers this block. An unselected field 1 is handled by the Quadro
            ' H check on field 1 further down.
            If cmbAU001001.SelectedValue = "N" Then
                If Trim(Me.txtCOMUNE2015.Text) = "" Then
                    If (MsgBox("Campo 20 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCOMUNE2015.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If Trim(Me.txtPR2015.Text) = "" Then
                    If (MsgBox("Campo 21 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtPR2015.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If Trim(Me.txtCODICECOMUNE2015.Text) = "" Then
                    If (MsgBox("Campo 22 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCODICECOMUNE2015.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                ' Fields 23 to 25 are checked only here, never by the txtDB001021 rule above.
                If Trim(Me.txtCOMUNE2016.Text) = "" Then
                    If (MsgBox("Campo 23 - Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCOMUNE2016.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If Trim(Me.txtPR2016.Text) = "" Then
                    If (MsgBox("Campo 24 - Provincia obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtPR2016.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If Trim(Me.txtCODICECOMUNE2016.Text) = "" Then
                    If (MsgBox("Campo 25 - Codice Comune obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtCODICECOMUNE2016.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
        End If

        ' The representative's code is optional. An empty field skips both checks, and only a
        ' filled one is validated.
        If Trim(Me.txtRCF.Text) <> "" Then
            'CONTROLLO DATI DEL RAPPRESENTANTE
            If Not IsNumeric(Me.txtRCF.Text) Then
                ' Same split as Campo 1: non-numeric text is checked as a personal fiscal code,
                ' numeric text as a VAT number.
                If basCheckCFPIVA.CheckCodFiscale(Me.txtRCF.Text) = False Then
                    If (MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            Else
                If basCheckCFPIVA.CheckPartitaIVA(Me.txtRCF.Text, "IT") = False Then
                    If (MsgBox("Campo 30 - Codice fiscale formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                        txtRCF.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
        End If

        ' A foreign code in txtECF makes the state code required. The foreign code itself is not
        ' validated.
        If Trim(Me.txtECF.Text) <> "" Then
            If cmbECODICESTATO.SelectedValue = Nothing Then
                ' The focus goes to the state combo, the missing value, not to the foreign code
                ' that triggered the rule.
                If (MsgBox("Campo 43 - Codice stato estero obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    cmbECODICESTATO.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
        End If

        ' The protocol fields are checked only when TipoModello is not "0". CDbl raises an error
        ' on empty or non-numeric text. That error goes to Errore rather than producing this
        ' warning, so the zero test only reports text that converts to 0.
        If TipoModello <> "0" Then
            ' For example, seventeen zeros convert to 0 and warn here, then pass the length test
            ' below.
            If CDbl(txtPROTOCOLLO_SOST_ANN.Text) = 0 Then
                If (MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' The length is counted on the raw text, so only exactly 17 characters pass. A value
            ' that is nonzero can still warn here, with the same message as the zero test above.
            If Len(txtPROTOCOLLO_SOST_ANN.Text) <> 17 Then
                ' Both protocol messages are identical, so the user cannot tell whether the zero
                ' test or the length test fired.
                If (MsgBox("Campo protocollo telematico non corretto. Previsti 17 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO_SOST_ANN.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' This is the same pair of checks for the second protocol: it must convert to a
            ' nonzero number and be exactly 6 characters long. CDbl errors on empty text as above.
            If CDbl(txtPROTOCOLLO.Text) = 0 Then
                ' For example, "000123" converts to 123 and has 6 characters, so both tests pass.
                ' "123" passes this test and then warns on length.
                If (MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Len counts every character, spaces included. "12345 " with a trailing space is 6
            ' long and passes, and CDbl above reads it as 12345.
            If Len(txtPROTOCOLLO.Text) <> 6 Then
                If (MsgBox("Campo protocollo non corretto. Previsti 6 numeri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabPercipiente").Selected = True
                    txtPROTOCOLLO.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
        End If

        ' Every check down to the company code runs only when chkQuadroG is ticked. Fields 6 and 7
        ' are day counts whose combined total must fall between 1 and 365. Example: 200 and 200
        ' give 400 and warn, 0 and 0 warn, and 120 and 245 pass.
        If chkQuadroG.Checked = True Then
            ' CAMPI  da 6 a 7
            If txtDB001006.Value + txtDB001007.Value = 0 Then
                ' The focus goes to field 6 even when the fault lies in field 7, since the rule
                ' concerns the total of both.
                If (MsgBox("La somma dei campi 6 e 7  deve essere un valore tra 1 e 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001006.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' 366 is the first total rejected. A total of exactly 365 passes.
            If txtDB001006.Value + txtDB001007.Value >= 366 Then
                ' For example, 300 and 100 give 400 and warn here. Neither field is zero, so the
                ' single-field tests below stay silent.
                If (MsgBox("La somma dei campi 6 e 7  non può superare 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001006.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Each field is also tested alone when the other is zero. With field 7 at zero, a
            ' field 6 of 366 warns here again after warning above.
            If txtDB001007.Value = 0 Then
                ' Reached only when field 7 is zero. A negative field 6 warns here, as does a zero
                ' one, so with both at zero this repeats the warning about the total.
                If txtDB001006.Value <= 0 Or txtDB001006.Value >= 366 Then
                    If (MsgBox("Campo 6 indicare un valore compreso tra 1 e 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001006.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001006.Value = 0 Then
                ' Mirrors the field 6 test: with field 6 at zero, field 7 must lie between 1 and
                ' 365 on its own.
                If txtDB001007.Value <= 0 Or txtDB001007.Value >= 366 Then
                    If (MsgBox("Campo 7 indicare un valore compreso tra 1 e 365. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001007.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Campo 8 Data inizio
            If txtDB001008.Text = "" Then
                ' Field 8 is needed when the total of fields 1 to 3 is nonzero. Any one of them
                ' carrying an amount is enough to require it.
                If txtDB001001.Value + txtDB001002.Value + txtDB001003.Value <> 0 Then
                    ' The text is compared without Trim, so a start date of only spaces counts as
                    ' present. The date's format is not checked here.
                    If (MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 1, 2 o 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Field 4 alone also requires the start date. It is a separate check, so its message
            ' names field 4 rather than fields 1 to 3.
            If txtDB001008.Text = "" Then
                ' A nonzero field 4 warns even when fields 1 to 3 have already raised the field 8
                ' warning, so both prompts can appear for the same empty date.
                If txtDB001004.Value <> 0 Then
                    If (MsgBox("Campo 8 Data inizio obbligatorio se compilato il Campo 4 Altri redditi assimilati. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001008.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If


            ' Fields 21, 22 and 29 are each capped by the sum of fields 1 to 5. The cap applies
            ' only while chkDB001475 is ticked and 361 is positive. Otherwise no cap applies to
            ' them here. Example: fields 1 to 5 totalling 30,000 allow each of the three to reach
            ' 30,000 but not 30,000.01.
            If chkDB001475.Checked = True And txtDB001361.Value > 0 Then
                ' For example, fields 1 to 5 totalling 20,000, box 475 ticked and field 361 at 500
                ' make a field 21 of 25,000 warn. With 475 unticked the same value passes.
                If txtDB001021.Value > txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value Then
                    If (MsgBox("Il campo 21 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 475 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001021.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If chkDB001475.Checked = True And txtDB001361.Value > 0 Then
                ' Same cap and same sum as the field 21 check just above, applied to field 22.
                If txtDB001022.Value > txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value Then
                    If (MsgBox("Il campo 22 non può essere superiore alla somma del campo 1 + campo 2 + campo 3 + campo 4 + campo 5 se è barrata la casella 475 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001022.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If chkDB001475.Checked = True And txtDB001361.Value > 0 Then
                ' The test uses the full sum of fields 1 to 5, like the two checks before it.
                If txtDB001029.Value > txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value Then
                    If (MsgBox("Il campo 29 non può essere superiore alla somma del campo 1 + campo 3 + campo 4 + campo 5 se è barrata la casella 475 e il campo 361 è maggiore di 0. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG1").Selected = True
                        txtDB001029.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Fields 30 and 31 are each capped by field 21 on their own, not by their combined
            ' total.
            If txtDB001030.Value > txtDB001021.Value Then
                ' For example, field 21 at 5,000 lets fields 30 and 31 reach 5,000 each, 10,000
                ' together, without a warning.
                If (MsgBox("Il campo 30 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001030.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001031.Value > txtDB001021.Value Then
                If (MsgBox("Il campo 31 non può essere superiore al campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001031.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' The bound here is a sum. For example, 23 = 1,000 and 24 = 500 allow field 32 up to
            ' 1,500.
            If txtDB001032.Value > txtDB001023.Value + txtDB001024.Value Then
                If (MsgBox("Il campo 32 non può essere superiore alla samma del campo 23 e 24. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001032.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Fields 33 and 34 each have a single cap, fields 26 and 27 respectively.
            If txtDB001033.Value > txtDB001026.Value Then
                If (MsgBox("Il campo 33 non può essere superiore al campo 26. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001033.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001034.Value > txtDB001027.Value Then
                If (MsgBox("Il campo 34 non può essere superiore al campo 27. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001034.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' For example, field 25 at 300 and field 28 at 200 allow field 35 up to 500.
            If txtDB001035.Value > txtDB001025.Value + txtDB001028.Value Then
                If (MsgBox("Il campo 35 non può essere superiore alla samma del campo 25 e 28. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG1").Selected = True
                    txtDB001035.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Field 75 is tested on its Value, so zero counts as missing. Fields 85, 125, 285, 325
            ' and 399 are tested on their Text instead, where any non-empty entry satisfies the
            ' rule.
            If txtDB001075.Value = 0 Then
                ' The test is on the total of 71 and 74, not on each field. Amounts that cancel
                ' out, such as 100 and -100, let an empty 75 pass.
                If txtDB001071.Value + txtDB001074.Value <> 0 Then
                    If (MsgBox("Il campo 75 è obbligatorio se valorizzato il compo 71 o il campo 74. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001075.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001085.Text = "" Then
                ' From this check on, the prerequisite tests select UiTabPageG2 before focusing,
                ' instead of UiTabPageG1.
                If txtDB001081.Value + txtDB001084.Value <> 0 Then
                    If (MsgBox("Il campo 85 è obbligatorio se valorizzato il compo 81 o il campo 84. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001085.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001125.Text = "" Then
                ' Field 125 depends only on 124. Like field 8, its text is compared without Trim.
                If txtDB001124.Value <> 0 Then
                    If (MsgBox("Il campo 125 è obbligatorio se valorizzato il compo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001125.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' For example, field 121 at 800 and field 122 at 200 allow field 131 up to 1,000.
            If txtDB001131.Value > txtDB001121.Value + txtDB001122.Value Then
                If (MsgBox("Il campo 131 non può essere superiore alla samma del campo 121 e 122. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG2").Selected = True
                    txtDB001131.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' Field 132 has a single cap, field 124. Field 124 is also the field that makes 125
            ' required above.
            If txtDB001132.Value > txtDB001124.Value Then
                If (MsgBox("Il campo 132 non può essere superiore al campo 124. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG2").Selected = True
                    txtDB001132.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' Same form as the field 131 check, with fields 126 and 127 as the cap.
            If txtDB001133.Value > txtDB001126.Value + txtDB001127.Value Then
                If (MsgBox("Il campo 133 non può essere superiore alla samma del campo 126 e 127. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG2").Selected = True
                    txtDB001133.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' At least one of the fourteen listed fields must be nonzero for 141 to be filled. The
            ' test adds them together, so a single amount is enough. Field 151 below uses the same
            ' list.
            If txtDB001141.Value <> 0 Then
                ' A zero sum is the failing case, so amounts that cancel out, such as 61 at 50 and
                ' 91 at -50, also warn.
                If txtDB001061.Value + txtDB001091.Value + txtDB001101.Value + txtDB001106.Value + txtDB001111.Value + txtDB001121.Value + txtDB001126.Value + txtDB001261.Value + txtDB001291.Value + txtDB001301.Value + txtDB001306.Value + txtDB001311.Value + txtDB001321.Value + txtDB001326.Value = 0 Then
                    If (MsgBox("Il campo 141 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 106, 111, 121, 126, 261, 291, 301, 306, 311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001141.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 142 and 152 need 71 or 271. Fields 143 and 153 need one of 81, 124, 281 or
            ' 324.
            If txtDB001142.Value <> 0 Then
                ' For example, field 142 at 10 with 71 and 271 both zero warns. Either one being
                ' nonzero lets it pass.
                If txtDB001071.Value + txtDB001271.Value = 0 Then
                    If (MsgBox("Il campo 142 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001142.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001143.Value <> 0 Then
                ' Field 143 shares its prerequisites with field 153 below.
                If txtDB001081.Value + txtDB001124.Value + txtDB001281.Value + txtDB001324.Value = 0 Then
                    If (MsgBox("Il campo 143 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001143.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            If txtDB001151.Value <> 0 Then
                ' Identical to the test for 141, with the focus on 151.
                If txtDB001061.Value + txtDB001091.Value + txtDB001101.Value + txtDB001106.Value + txtDB001111.Value + txtDB001121.Value + txtDB001126.Value + txtDB001261.Value + txtDB001291.Value + txtDB001301.Value + txtDB001306.Value + txtDB001311.Value + txtDB001321.Value + txtDB001326.Value = 0 Then
                    If (MsgBox("Il campo 151 può essere valorizzato solo se presente almeno uno dei campi 61, 91, 101, 106, 111, 121, 126, 261, 291, 301, 306, 311, 321, 326. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001151.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001152.Value <> 0 Then
                ' Same pairing as 142, with fields 71 and 271 as prerequisites.
                If txtDB001071.Value + txtDB001271.Value = 0 Then
                    If (MsgBox("Il campo 152 può essere valorizzato solo se presente almeno uno dei campi 71, 271. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001152.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001153.Value <> 0 Then
                ' Same four prerequisites as 143.
                If txtDB001081.Value + txtDB001124.Value + txtDB001281.Value + txtDB001324.Value = 0 Then
                    If (MsgBox("Il campo 153 può essere valorizzato solo se presente almeno uno dei campi 81, 124, 281, 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG2").Selected = True
                        txtDB001153.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 161 to 167 are taken as a group. Any nonzero one needs at least one of 61,
            ' 153, 261 or 333. Field 153 here is the value whose own prerequisites were tested
            ' above.
            If txtDB001161.Value + txtDB001162.Value + txtDB001163.Value + txtDB001164.Value + txtDB001165.Value + txtDB001166.Value + txtDB001167.Value <> 0 Then
                ' Field 153 counts as a prerequisite here. The group 161 to 167 can therefore rest
                ' on 153, which in turn needs 81, 124, 281 or 324.
                If txtDB001061.Value + txtDB001153.Value + txtDB001261.Value + txtDB001333.Value = 0 Then
                    If (MsgBox("I campi dal 161 al 167  possono essere valorizzati solo se presente almeno uno dei campi 61, 153, 261, 333. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        ' These checks move to UiTabPageG3, where the focus lands on 161, the
                        ' first field of the group.
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001161.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 275 is tested on its Value, so zero counts as missing whenever 271 or 274
            ' holds an amount.
            If txtDB001275.Value = 0 Then
                If txtDB001271.Value + txtDB001274.Value <> 0 Then
                    If (MsgBox("Il campo 275 è obbligatorio se valorizzato il compo 271 o 274. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001275.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001285.Text = "" Then
                ' Field 285 needs 281 or 284 and, like 85, is compared on its untrimmed text.
                If txtDB001281.Value + txtDB001284.Value <> 0 Then
                    If (MsgBox("Il campo 285 è obbligatorio se valorizzato il compo 281 o 284. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001285.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001325.Text = "" Then
                ' Same rule as 125, with 324 as the amount and 325 as the required text.
                If txtDB001324.Value <> 0 Then
                    If (MsgBox("Il campo 325 è obbligatorio se valorizzato il compo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG3").Selected = True
                        txtDB001325.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Fields 331, 332 and 333 follow the same pattern as 131, 132 and 133, each capped by
            ' its own source fields.
            If txtDB001331.Value > txtDB001321.Value + txtDB001322.Value Then
                ' For example, field 321 at 1,200 and field 322 at 300 allow field 331 up to
                ' 1,500.
                If (MsgBox("Il campo 331 non può essere superiore al campo 321 + 322. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG3").Selected = True
                    txtDB001331.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' Field 332 is capped by field 324 alone.
            If txtDB001332.Value > txtDB001324.Value Then
                If (MsgBox("Il campo 332 non può essere superiore al campo 324. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG3").Selected = True
                    txtDB001332.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001333.Value > txtDB001326.Value + txtDB001327.Value Then
                ' Capped by 326 plus 327, matching the cap of 133 by 126 plus 127.
                If (MsgBox("Il campo 333 non può essere superiore al campo 326 + 327. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG3").Selected = True
                    txtDB001333.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' The 43% ceiling is computed in Decimal with no rounding. Example: fields 1 to 5
            ' totalling 10,000 give a ceiling of 4,300, so 4,300.00 passes and 4,300.01 warns.
            ' When fields 1 to 5 are all zero the ceiling stays 0, so any positive 361 warns.
            If txtDB001361.Value <> 0 Then
                Dim nDB001001_002_003_004_005_max As Decimal
                nDB001001_002_003_004_005_max = txtDB001001.Value + txtDB001002.Value + txtDB001003.Value + txtDB001004.Value + txtDB001005.Value
                Dim nDB001001_002_003_004_005_43x100max As Decimal
                nDB001001_002_003_004_005_43x100max = 0
                ' The guard only skips the multiplication. A zero total would give a ceiling of 0
                ' either way.
                If nDB001001_002_003_004_005_max <> 0 Then
                    nDB001001_002_003_004_005_43x100max = (nDB001001_002_003_004_005_max * 43) / 100
                End If
                ' The comparison is made in Decimal against the ceiling just computed. A negative
                ' 361 lies below any non-negative ceiling and passes.
                If txtDB001361.Value > nDB001001_002_003_004_005_43x100max Then
                    If (MsgBox("Il campo 361 non può essere superiore del 43% della somma die campi 1, 2, 3, 4 e 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    ' A Yes here leaves the breach in the data. The category test below still runs
                    ' inside the same block.
                    DatoAnomaloDettagli = True
                End If

                ' CONTROLLO VALIDO PER TUTTO I MODELLLI UNICA, LAV AUTONOMO, DIPENDENTI
                If cmbCATECORIEPARTICOLARI.SelectedValue = "Z" Or cmbCATECORIEPARTICOLARI.SelectedValue = "Z1" Then
                    ' Reached only inside the 361 block, so Z or Z1 warns only while 361 is
                    ' nonzero, and the focus goes to 361.
                    If (MsgBox("In presenza del caso particolare 'Z' o 'Z1' il campo 101 non deve essere compilato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001361.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If

            End If
            ' A fixed ceiling of 1,880 that does not depend on any other field.
            If txtDB001367.Value > 1880 Then
                ' For example, 1,880 passes and 1,880.01 warns.
                If (MsgBox("Il campo 367 non può essere superiore a 1.880. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG4").Selected = True
                    txtDB001367.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' The total is held in Decimal, so the comparisons with 361 and 373 below are exact.
            Dim nSommaDEduzioni As Decimal
            nSommaDEduzioni = 0
            ' Fields 362, 363, 367, 368 and 369 make up the total. Fields 364 to 366 are not part
            ' of it.
            nSommaDEduzioni = txtDB001362.Value + txtDB001363.Value + txtDB001367.Value + txtDB001368.Value + txtDB001369.Value
            ' Field 373 is compared only when the deduction total does not exceed field 361. In
            ' that case 373 must equal either the total or 361 itself. Example: with 361 = 5,000
            ' and a total of 3,000, field 373 passes at 3,000 or 5,000 and warns at 4,000. When
            ' the total is above 361, no warning is given whatever 373 holds.
            If nSommaDEduzioni <= txtDB001361.Value Then
                ' For example, with 361 at 0 and the total at 0, field 373 must be 0, because both
                ' allowed values are 0.
                If nSommaDEduzioni <> txtDB001373.Value Then
                    ' For example, 361 at 5,000, a total of 3,000 and 373 at 5,000 make the outer
                    ' test true and this one false, so no prompt appears.
                    If txtDB001373.Value <> txtDB001361.Value Then
                        If (MsgBox("Il campo 373 deve essere uguale alla somma dei campi 362 363 367 365 369 o deve essere uguale al campo 361. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001373.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If


            ' Field 375 and fields 376, 377 and 378 go together. With 375 empty, each filled
            ' companion warns. With 375 selected, each empty companion warns. There is one message
            ' per field, so several prompts can follow in a row.
            If cmbDB001375.SelectedValue = Nothing Then
                ' Field 376 is text and is trimmed, while 377 and 378 are amounts tested against
                ' zero.
                If Trim(Me.txtDB001376.Text) <> "" Then
                    If (MsgBox("Il campo 375 è obbligatorio se compilato il campo 376. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        ' Every prompt in this branch focuses 375, the missing field, rather than
                        ' the companion that was filled.
                        cmbDB001375.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If txtDB001377.Value <> 0 Then
                    If (MsgBox("Il campo 375 è obbligatorio se compilato il campo 377. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001375.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If txtDB001378.Value <> 0 Then
                    If (MsgBox("Il campo 375 è obbligatorio se compilato il campo 378. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001375.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            Else
                If Trim(Me.txtDB001376.Text) = "" Then
                    ' In this branch the focus moves to the missing companion instead of to 375.
                    If (MsgBox("Il campo 376 è obbligatorio se compilato il campo 375. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001376.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If txtDB001377.Value = 0 Then
                    If (MsgBox("Il campo 377 è obbligatorio se compilato il campo 375. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001377.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If txtDB001378.Value = 0 Then
                    If (MsgBox("Il campo 378 è obbligatorio se compilato il campo 375. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001378.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 391 is required only when field 1 carries an amount. With field 1 at zero, the
            ' whole block is skipped, including the 392 and 393 rules.
            If txtDB001001.Value <> 0 Then
                ' An unselected 391 answered Yes here also meets the next test, because Nothing =
                ' 0 is true in a late-bound comparison, so the same prompt can appear twice.
                If cmbDB001391.SelectedValue = Nothing Then
                    If (MsgBox("Il campo 391 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001391.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                ' A selected value of 0 gets the same warning as no selection. Both leave 391
                ' effectively unset.
                If cmbDB001391.SelectedValue = 0 Then
                    ' If 391 holds text that cannot convert to a number, the = 0 comparison raises
                    ' an error and goes to Errore.
                    If (MsgBox("Il campo 391 è obbligatorio. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        cmbDB001391.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                ' The Else branch covers every value except 1. If 391 was left empty and the user
                ' continued past the two warnings above, these tests still apply: 392 must be zero
                ' and 393 must be filled.
                If cmbDB001391.SelectedValue = 1 Then
                    ' For example, 391 at 1 with 392 at 0 warns. With 391 at 1 and 392 at 500 it
                    ' passes, and 393 is not tested.
                    If txtDB001392.Value = 0 Then
                        If (MsgBox("Il campo 392 è obbligatorio se il campo 391 è uguale a 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001392.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                Else
                    ' Every value other than 1 lands here, so 392 must be zero and 393 nonzero.
                    If txtDB001392.Value <> 0 Then
                        If (MsgBox("Il campo 392 deve essere 0 se il campo 391 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001392.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                    If txtDB001393.Value = 0 Then
                        If (MsgBox("Il campo 393 è obbligatorio se il campo 391 è uguale a 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG4").Selected = True
                            txtDB001393.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If
            End If
            ' Field 399 is tested on its Text, so any entry satisfies it once 396 is nonzero.
            If txtDB001399.Text = "" Then
                ' The text is compared without Trim, so spaces alone in 399 count as filled.
                If txtDB001396.Value <> 0 Then
                    If (MsgBox("Il campo 399 è obbligatorio se valorizzato il compo 396. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG4").Selected = True
                        txtDB001399.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' With 411 empty, any amount in 412 to 414 or 416 to 423 warns. Field 415 is a text
            ' date and is tested separately, on whether it is filled.
            If cmbDB001411.SelectedValue = Nothing Then
                ' The sum includes 420 and leaves out 415. Amounts that cancel out, such as 412 at
                ' 100 and 413 at -100, make it zero and give no warning.
                If txtDB001412.Value + txtDB001413.Value + txtDB001414.Value + txtDB001416.Value + txtDB001417.Value + txtDB001418.Value + txtDB001419.Value + txtDB001420.Value + txtDB001421.Value + txtDB001422.Value + txtDB001423.Value <> 0 Then
                    If (MsgBox("Il campo 411 è obbligatorio se è presente almeno un campo da 412 a 423. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG5").Selected = True
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                ' With 411 empty, any text in 415 warns, and the focus goes to 411, the field that
                ' ought to be filled.
                If txtDB001415.Text <> "" Then
                    If (MsgBox("Il campo 415 è obbligatorio se è presente almeno un campo da 411. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG5").Selected = True
                        cmbDB001411.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            Else

                ' The empty Then branch is deliberate. When 411 is 4 and 414 holds an amount, the
                ' requirement for 412 or 413 is waived. Every other selection in 411 needs at
                ' least one of them.
                If cmbDB001411.SelectedValue = 4 And txtDB001414.Value <> 0 Then
                Else
                    ' For example, 411 at 2 with 412 and 413 both zero warns. 411 at 4 with 414 at
                    ' 300 skips this test.
                    If txtDB001412.Value + txtDB001413.Value = 0 Then
                        If (MsgBox("Se campo 411 è compilato deve essere presente un valore nel campo 412 o 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG5").Selected = True
                            txtDB001412.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If

                ' Field 417 is allowed only when 411 is 3, and it may not exceed 2,583. Both tests
                ' run, so an entry that breaks both rules gives two prompts.
                If txtDB001417.Value <> 0 Then
                    ' Late-bound: a selected value of 3 passes whether it is held as text or as a
                    ' number. An empty selection compares as 0, which is not 3, so it warns.
                    If cmbDB001411.SelectedValue <> 3 Then
                        If (MsgBox("Il campo 417 può essere valorizzato solo se il campo 411 assume il valore 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG5").Selected = True
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                    ' Exactly 2,583 passes, and 2,583.01 warns.
                    If txtDB001417.Value > 2583 Then
                        If (MsgBox("Il campo 147 può essere maggiore di 2.583,00. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG5").Selected = True
                            txtDB001417.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If

            End If
            ' IsDate follows the date formats of the current culture, so the same text can pass on
            ' one machine and fail on another.
            If txtDB001415.Text <> "" Then
                If Not IsDate(txtDB001415.Text) Then
                    If (MsgBox("Il campo 415 non è una data valida. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG5").Selected = True
                        txtDB001415.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' A fixed ceiling of 19 on field 420.
            If txtDB001420.Value > 19 Then
                ' For example, 19 passes and 20 warns.
                If (MsgBox("Il campo 420 non può essere maggiore di 19. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001420.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' Fields 422 and 423 are each capped by their own source field, 412 and 413
            ' respectively.
            If txtDB001422.Value > txtDB001412.Value Then
                ' Fields 422 and 423 are tested separately, so a pair whose sum fits within 412
                ' plus 413 can still warn.
                If (MsgBox("Il campo 422 non può essere maggiore del campo 412. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001422.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001423.Value > txtDB001413.Value Then
                If (MsgBox("Il campo 423 non può essere maggiore del campo 413. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001423.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' The cap on field 440 is the sum of fields 438 and 439.
            If txtDB001440.Value > txtDB001438.Value + txtDB001439.Value Then
                ' For example, field 438 at 400 and field 439 at 100 allow field 440 up to 500.
                If (MsgBox("Il campo 440 non può essere maggiore alla somma dei camp1 441 e 442. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG5").Selected = True
                    txtDB001440.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001452.Value > txtDB001451.Value Then
                ' The G6 checks compare each field with its own partner: 452 with 451, 462 with
                ' 461, 483 with 482 and 488 with 487.
                If (MsgBox("Il campo 452 non può essere maggiore del campo 451. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001452.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001462.Value > txtDB001461.Value Then
                If (MsgBox("Il campo 462 non può essere maggiore del campo 461. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001462.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' Fields 472 and 474 are each capped by field 21, in the same way as fields 30 and 31.
            If txtDB001472.Value > txtDB001021.Value Then
                ' For example, with field 21 at 0, any positive 472 or 474 warns.
                If (MsgBox("Il campo 472 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001472.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001474.Value > txtDB001021.Value Then
                If (MsgBox("Il campo 474 non può essere maggiore del campo 21. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001474.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001483.Value > txtDB001482.Value Then
                If (MsgBox("Il campo 483 non può essere maggiore del campo 482. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001483.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001488.Value > txtDB001487.Value Then
                If (MsgBox("Il campo 488 non può essere maggiore del campo 487. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001488.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Fields 498 and 499 each need 496 or 497. Fields 500 and 501 are then capped by 498
            ' and 499 respectively.
            If txtDB001498.Value <> 0 Then
                ' For example, 498 at 100 with 496 and 497 both zero warns. Field 500 is still
                ' compared with 498 further down.
                If txtDB001496.Value + txtDB001497.Value = 0 Then
                    If (MsgBox("Il campo 498 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG6").Selected = True
                        txtDB001498.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001499.Value <> 0 Then
                If txtDB001496.Value + txtDB001497.Value = 0 Then
                    If (MsgBox("Il campo 499 può essere presente solo se compilato del campo 496 o 497. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG6").Selected = True
                        txtDB001499.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' This runs whether or not 498 passed its own test, so a 498 accepted with Yes still
            ' caps 500.
            If txtDB001500.Value > txtDB001498.Value Then
                If (MsgBox("Il campo 500 non può essere maggiore del campo 498. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001500.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001501.Value > txtDB001499.Value Then
                If (MsgBox("Il campo 501 non può essere maggiore del campo 499. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG6").Selected = True
                    txtDB001501.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Text that is not numeric skips the year check with no warning. CInt rounds a
            ' fractional entry before the comparison. Field 515 must be below 2016.
            If IsNumeric(txtDB001515.Text) Then
                ' CInt rounds halves to the even integer, so a value of 2015.5 becomes 2016 and
                ' warns. An entry too large for Integer raises an error and goes to Errore.
                If CInt(txtDB001515.Text) >= 2016 Then
                    If (MsgBox("Il campo 515 deve essere minore del 2016. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG7").Selected = True
                        txtDB001515.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 519 is capped by field 518 alone.
            If txtDB001519.Value > txtDB001518.Value Then
                If (MsgBox("Il campo 519 non può essere maggiore del campo 518. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG7").Selected = True
                    txtDB001519.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Field 521 must be below 2015. An empty 521 is handled by the next check, which
            ' requires it whenever 520 carries an amount.
            If IsNumeric(txtDB001521.Text) Then
                ' For example, a value of 2014.5 rounds to 2014 and passes, while 2015 warns.
                If CInt(txtDB001521.Text) >= 2015 Then
                    If (MsgBox("Il campo 521 deve essere minore del 2015. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG7").Selected = True
                        txtDB001521.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            If txtDB001521.Text = "" Then
                ' The text is compared without Trim. A 521 of only spaces passes this test and is
                ' also skipped by the IsNumeric test above.
                If txtDB001520.Value <> 0 Then
                    If (MsgBox("Il campo 521 è obbligatorio se valorizzato il campo 520. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG7").Selected = True
                        txtDB001521.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Fields 531 to 535 are each capped by the matching field from 1 to 5.
            If txtDB001531.Value > txtDB001001.Value Then
                ' For example, field 1 at 2,000 lets 531 reach 2,000, and 2,000.01 warns. Fields
                ' 532 to 535 follow the same one-to-one pairing.
                If (MsgBox("Il campo 531 non può essere maggiore del campo 1. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG8").Selected = True
                    txtDB001531.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001532.Value > txtDB001002.Value Then
                If (MsgBox("Il campo 532 non può essere maggiore del campo 2. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG8").Selected = True
                    txtDB001532.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001533.Value > txtDB001003.Value Then
                If (MsgBox("Il campo 533 non può essere maggiore del campo 3. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG8").Selected = True
                    txtDB001533.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001534.Value > txtDB001004.Value Then
                If (MsgBox("Il campo 534 non può essere maggiore del campo 4. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG8").Selected = True
                    txtDB001534.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtDB001535.Value > txtDB001005.Value Then
                If (MsgBox("Il campo 535 non può essere maggiore del campo 5. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG8").Selected = True
                    txtDB001535.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            '----------------------------------------- dati coniuge

            If Me.chkDB601001.Checked = True Then
                ' The spouse checks run only while chkDB601001 is ticked. In that case the code
                ' must be present and valid as a personal fiscal code, and the months must be
                ' between 1 and 12.
                If Trim(Me.txtDB601004.Text) = "" Then
                    ' The code is trimmed before the test, so spaces alone count as missing.
                    If (MsgBox("Il campo Codice fiscale coniuge obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        txtDB601004.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If Trim(Me.txtDB601004.Text) <> "" Then
                    ' The spouse's code is validated only as a personal fiscal code. A numeric
                    ' code is not tried as a VAT number.
                    If basCheckCFPIVA.CheckCodFiscale(Me.txtDB601004.Text) = False Then
                        If (MsgBox("Il campo Codice fiscale coniuge formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            txtDB601004.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' The first values rejected are 0 and 13.
                If Me.udDB601005.Value <= 0 Or Me.udDB601005.Value >= 13 Then
                    ' For example, 12 passes, while 0 and 13 warn.
                    If (MsgBox("Il campo mesi a carico coniuge deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        udDB601005.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' This runs even when the spouse box is unticked. A filled code then asks for the box,
            ' while an empty code with the box unticked passes.
            If Trim(Me.txtDB601004.Text) <> "" Then
                If Me.chkDB601001.Checked = False Then
                    If (MsgBox("In presenza del Codice fiscale del coniuge è obbligatorio spuntare il campo coniuge. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        chkDB601001.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            '----------------------------------------- dati figlio 1

            For nFiglio As Integer = 2 To 9
                ' Slots 2 to 9 share one set of checks. The Select binds the controls of the
                ' current slot to these variables, and all eight cases are listed, so every
                ' variable is assigned before it is used.
                Dim txtDB60004 As Janus.Windows.GridEX.EditControls.EditBox
                Dim cmbDB60001 As Janus.Windows.EditControls.UIComboBox
                Dim udDB60005 As Janus.Windows.GridEX.EditControls.IntegerUpDown
                Dim udDB60006 As Janus.Windows.GridEX.EditControls.IntegerUpDown
                Dim txtDB60A07 As Janus.Windows.GridEX.EditControls.NumericEditBox

                ' Each case sets all five variables, so nothing from the previous slot carries
                ' over.
                Select Case nFiglio

                    Case 2
                        ' Slot 2 uses the 602 controls. Each later case follows the same
                        ' numbering, up to the 609 controls for slot 9.
                        txtDB60004 = txtDB602004
                        cmbDB60001 = cmbDB602001
                        udDB60005 = udDB602005
                        udDB60006 = udDB602006
                        txtDB60A07 = txtDB602A07
                    Case 3
                        txtDB60004 = txtDB603004
                        cmbDB60001 = cmbDB603001
                        udDB60005 = udDB603005
                        udDB60006 = udDB603006
                        txtDB60A07 = txtDB603A07
                    Case 4
                        txtDB60004 = txtDB604004
                        cmbDB60001 = cmbDB604001
                        udDB60005 = udDB604005
                        udDB60006 = udDB604006
                        txtDB60A07 = txtDB604A07
                    Case 5
                        txtDB60004 = txtDB605004
                        cmbDB60001 = cmbDB605001
                        udDB60005 = udDB605005
                        udDB60006 = udDB605006
                        txtDB60A07 = txtDB605A07
                    Case 6
                        txtDB60004 = txtDB606004
                        cmbDB60001 = cmbDB606001
                        udDB60005 = udDB606005
                        udDB60006 = udDB606006
                        txtDB60A07 = txtDB606A07
                    Case 7
                        txtDB60004 = txtDB607004
                        cmbDB60001 = cmbDB607001
                        udDB60005 = udDB607005
                        udDB60006 = udDB607006
                        txtDB60A07 = txtDB607A07
                    Case 8
                        txtDB60004 = txtDB608004
                        cmbDB60001 = cmbDB608001
                        udDB60005 = udDB608005
                        udDB60006 = udDB608006
                        txtDB60A07 = txtDB608A07
                    Case 9
                        txtDB60004 = txtDB609004
                        cmbDB60001 = cmbDB609001
                        udDB60005 = udDB609005
                        udDB60006 = udDB609006
                        txtDB60A07 = txtDB609A07
                End Select

                ' A child's code is validated only as a personal fiscal code, never as a VAT
                ' number, even when it is numeric.
                If Trim(txtDB60004.Text) <> "" Then
                    'CONTROLLO CODICE FISCALE
                    If basCheckCFPIVA.CheckCodFiscale(txtDB60004.Text) = False Then
                        ' All eight slots share this message, so the prompt does not say which
                        ' child is at fault. The focused control shows which one it is.
                        If (MsgBox("Il campo Codice fiscale del figlio formalmente errato. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            txtDB60004.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If
                ' The code and the family-member type go together: each one without the other
                ' warns, once per slot.
                If Trim(txtDB60004.Text) <> "" And cmbDB60001.SelectedValue = Nothing Then
                    ' The code is trimmed, and the type counts as missing when its value is
                    ' Nothing, an empty string or zero.
                    If (MsgBox("In presenza del Codice fiscale del figlio a carico è obbligatorio indicare il tipo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        cmbDB60001.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If Trim(txtDB60004.Text) = "" And cmbDB60001.SelectedValue <> Nothing Then
                    ' A type without a code warns here. The month and percentage tests below need
                    ' a code, so they are skipped for that slot.
                    If (MsgBox("In presenza del tipo famigliare a carico è obbligatorio indicare il codice fiscale. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabG").Selected = True
                        UiTabPageG.TabPages("UiTabPageG9").Selected = True
                        txtDB60004.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                ' The month checks run only for slots that have a code. The code's own month count
                ' must be 1 to 12, and its sum with udDB60006 must also stay within 1 to 12.
                ' Example: 8 plus 5 makes 13 and warns, while 8 plus 4 passes.
                If Trim(txtDB60004.Text) <> "" Then
                    ' For example, 0 and 13 warn, and 1 to 12 pass.
                    If udDB60005.Value <= 0 Or udDB60005.Value >= 13 Then
                        If (MsgBox("Il campo mesi a carico deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            udDB60005.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                    ' Once the first check has passed, a total of zero or less can only come from
                    ' a negative udDB60006.
                    If udDB60006.Value + udDB60005.Value <= 0 Or udDB60006.Value + udDB60005.Value >= 13 Then
                        ' The focus goes to udDB60005 even though udDB60006 is part of the sum.
                        If (MsgBox("La somma dei mesi a carico e minore di 3 anni deve essere compreso tra 1 e 12. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            udDB60005.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                    ' The percentage is capped at 100 for each slot. Only the upper bound is
                    ' tested.
                    If txtDB60A07.Value > 100 Then
                        ' For example, 100 passes and 100.01 warns. A negative percentage is not
                        ' tested.
                        If (MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                            tabCertificazione.TabPages.Item("tabG").Selected = True
                            UiTabPageG.TabPages("UiTabPageG9").Selected = True
                            txtDB60A07.Focus()
                            ControllaDati = False
                            Exit Function
                        End If
                        DatoAnomaloDettagli = True
                    End If
                End If

            Next
            ' This percentage is checked once after the loop, whether or not any child slot is
            ' filled.
            If txtDB610001.Value > 100 Then
                ' Exactly 100 passes. Anything above it warns.
                If (MsgBox("La percentuale di detrazione non può essere maggiore di 100. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG9").Selected = True
                    txtDB610001.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            '----------------------------------------- dati 10

            If Len(txtDC001001.Text) <> 10 Then
                ' Len counts every character, spaces included, so an empty code warns and only
                ' exactly 10 characters pass. This is the last check of the Quadro G block.
                If (MsgBox("La matricola azienda deve essere di 10 caratteri. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabG").Selected = True
                    UiTabPageG.TabPages("UiTabPageG10").Selected = True
                    txtDC001001.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

        End If

        ' The Quadro H checks are independent of Quadro G, so both blocks can run on the same
        ' certificate.
        If Me.chkQuadroH.Checked = True Then
            If cmbAU001001.SelectedValue = Nothing Then
                ' Field 1 uses the same late-bound test, so an empty string or zero counts as not
                ' selected.
                If (MsgBox("Il campo 1 del quadro lavoratore autonomo è obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    cmbAU001001.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' The year in field 2 is required only when field 1 is G, H or I, or when chkAU001003
            ' is ticked.
            If Trim(Me.txtAU001002.Text) = "" Then
                ' For example, field 1 at G with an empty year warns. Field 1 at N with
                ' chkAU001003 unticked does not.
                If cmbAU001001.SelectedValue = "G" Or cmbAU001001.SelectedValue = "H" Or cmbAU001001.SelectedValue = "I" Or chkAU001003.Checked = True Then
                    If (MsgBox("Il campo 2 anno del quadro lavoratore autonomo è obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                        txtAU001002.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Field 4 is required unless cmbAU001001 is X or Y, or chkAU001003 is ticked. An
            ' unselected field 1 compares as an empty string, so it does not count as X or Y and
            ' field 4 is still required. A zero value and an empty text both count as missing.
            If cmbAU001001.SelectedValue <> "X" Then
                If cmbAU001001.SelectedValue <> "Y" Then
                    If chkAU001003.Checked = False Then
                        ' For example, field 1 at N, the box unticked and field 4 at 0 warns.
                        ' Field 1 at X passes whatever field 4 holds.
                        If (txtAU001004.Value = 0 Or txtAU001004.Text = "") Then
                            If (MsgBox("Il campo 4 ammontare lordo corrisposto del quadro lavoratore autonomo è obbligatorio.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                                tabCertificazione.TabPages.Item("tabH").Selected = True
                                UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                                txtAU001004.Focus()
                                ControllaDati = False
                                Exit Function
                            End If
                            DatoAnomaloDettagli = True
                        End If
                    End If
                End If
            End If
            ' The sum of fields 5 and 7 is capped by field 4. Example: with field 4 at 10,000,
            ' fields 5 and 7 at 6,000 and 5,000 make 11,000 and warn.
            If txtAU001005.Value + txtAU001007.Value > txtAU001004.Value Then
                ' The focus goes to field 4, the cap, not to field 5 or field 7.
                If (MsgBox("La somma dei campi 5 e 7 non può essere maggiore al valore del campo 4 nel quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    txtAU001004.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' An amount in field 7 requires a selection in field 6.
            If txtAU001007.Value <> 0 Then
                ' Only an amount in field 7 makes field 6 required. Field 5 has no such effect.
                If cmbAU001006.SelectedValue = Nothing Then
                    If (MsgBox("Campo 6 obbligatorio nel quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                        cmbAU001006.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If
            ' Field 8 must equal field 4 minus field 5 minus field 7 exactly, compared in Decimal.
            ' Example: 10,000 - 2,000 - 500 = 7,500, so 7,500 passes and 7,499.99 warns. There is
            ' no tolerance for rounding differences.
            Dim nSommaCampo4_5_7 As Decimal
            nSommaCampo4_5_7 = CDec(txtAU001004.Value) - CDec(txtAU001005.Value) - CDec(txtAU001007.Value)
            ' Both sides are converted with CDec, so the comparison is made in Decimal and only
            ' exact equality passes.
            If CDec(txtAU001008.Value) <> nSommaCampo4_5_7 Then
                If (MsgBox("Campo 8 non è uguale alla somma del campo 4 meno il campo 5 meno campo 7 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    txtAU001008.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            ' This check runs after the one on field 8 and compares against the value the user
            ' entered in field 8, not the computed difference.
            If CDec(txtAU001009.Value) + CDec(txtAU001010.Value) > CDec(txtAU001008.Value) Then
                ' For example, field 8 at 7,500 with field 9 at 5,000 and field 10 at 3,000 gives
                ' 8,000 and warns, with the focus on field 8.
                If (MsgBox("La somma del campo 9 più il campo 10 non può essere maggiore del campo 8 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    txtAU001008.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            ' Fields 12, 13, 15 and 16 must be zero unless field 1 is N.
            If cmbAU001001.SelectedValue <> "N" Then
                ' For example, field 1 at G with field 12 at 50 warns. With field 1 at N, the four
                ' fields may hold any amount.
                If txtAU001012.Value <> 0 Then
                    If (MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 12 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                        txtAU001012.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If txtAU001013.Value <> 0 Then
                    If (MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 13 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                        txtAU001013.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If

                If txtAU001015.Value <> 0 Then
                    If (MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 15 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                        txtAU001015.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
                If txtAU001016.Value <> 0 Then
                    If (MsgBox("Se il campo 1 assume il valore diverso da 'N' il campo 16 deve essere 0 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                        tabCertificazione.TabPages.Item("tabH").Selected = True
                        UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                        txtAU001016.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                    DatoAnomaloDettagli = True
                End If
            End If

            ' Field 14 is capped by 12 plus 13, field 17 by 15 plus 16, and field 19 by 18.
            If txtAU001014.Value > txtAU001012.Value + txtAU001013.Value Then
                ' For example, field 12 at 400 and field 13 at 100 allow field 14 up to 500.
                If (MsgBox("Il campo 14 non puù essere superiore alla somma del campo 12 più il campo 13 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    txtAU001014.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If
            If txtAU001017.Value > txtAU001015.Value + txtAU001016.Value Then
                ' Same form, with 15 plus 16 as the cap for 17.
                If (MsgBox("Il campo 17 non puù essere superiore alla somma del campo 15 più il campo 16 del quadro lavoratore autonomo. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    txtAU001017.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

            If txtAU001019.Value > txtAU001018.Value Then
                ' This is the last check of the function. Passing it ends the run with the result
                ' still True.
                If (MsgBox("Campo 19 non può essere superiore al campo 18 del quadro lavoratore autonomo.. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Controllo") = MsgBoxResult.No) Then
                    tabCertificazione.TabPages.Item("tabH").Selected = True
                    UiTabPageH.TabPages.Item("UiTabPageH1").Selected = True
                    txtAU001019.Focus()
                    ControllaDati = False
                    Exit Function
                End If
                DatoAnomaloDettagli = True
            End If

        End If
        ' The normal exit keeps the result set above. Only an empty Campo 1 or a No answer makes
        ' it False.
        Exit Function
' Any runtime error after On Error lands here. Examples are CDbl on empty protocol text, CInt on
' an oversized year, and a late-bound comparison such as SelectedValue = 0 on text that is not
' numeric.
Errore:
        ' The cursor and form state are restored before the handler shows anything. This leaves
        ' the window usable whether execution resumes or stops.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' If the handler returns anything other than "N", execution resumes at the statement after
        ' the one that failed, and the remaining checks still run. If it returns "N", the End that
        ' follows stops the whole application immediately rather than returning to the caller.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ControllaDati") <> "N" Then Resume Next
        End

    End Function

End Class
