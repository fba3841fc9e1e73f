''' <summary>
''' Edits a company's registry data, saves it, and opens a model for that company in frmModello.
''' Load fills the role combo, then fills the fields from the AB_AZIENDE row whose CodiceAz matches
''' CodAnaAzienda. ControllaDati validates the fields and SalvaDatiAnagrafici writes them through
''' SalvaAB_AZIENDE. cmdModello then searches AB_FRONTESPIZIO to pick a new or existing model, sets
''' frmDaAprire and closes the form. FormClosing reads frmDaAprire to choose the next form, so any
''' branch that closes the form must set that field first. Shared values are CodAnaAzienda,
''' ModelloNuovo and RisultatoRicerca, together with the forms frmModello, frmRicerca and
''' frmSceltaModello.
''' </summary>
Public Class frmGestioneModello


    ''' <summary>
    ''' Name of the form FormClosing shows next. It starts as "frmInputAzienda", so closing by the
    ''' window button or cmdCambioAzienda returns to company input; only the cmdModello branches
    ''' that load a model set "frmModello".
    ''' </summary>
    Private frmDaAprire As String = "frmInputAzienda"

    Private Sub frmGestioneModello_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        On Error GoTo errGestione

        ' When going back to company input with no current company code, the user chooses whether
        ' to save. No discards the data and still leaves. Yes followed by failed validation
        ' cancels the close and keeps the form open so the error can be fixed.
        If frmDaAprire = "frmInputAzienda" Then
            If CodAnaAzienda = "" Then
                If MsgBox("Salvare i dati anagrafici inseriti?", vbQuestion + vbYesNo + vbDefaultButton2) = vbYes Then
                    If ControllaDati() = True Then
                        SalvaDatiAnagrafici()
                    Else
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            Else
                ' An existing company is saved without running ControllaDati or asking the user.
                SalvaDatiAnagrafici()
            End If

            frmInputAzienda.Show()
        ElseIf frmDaAprire = "frmModello" Then
            frmModello.Show()
        End If
        Me.Dispose()

        Exit Sub
errGestione:
        ' If GestioneERRORE returns "N", execution resumes at the statement after the one that
        ' failed. Any other answer reaches End, which stops the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmGestioneModello_FormClosing") = "N" Then : Resume Next : End If
        End
    End Sub

    Private Sub SalvaDatiAnagrafici()
        On Error GoTo errGestione

        Dim ProSedAT As String = ""
        Dim CodSedeS As String = "0"
        Dim temp As String = "A"

        ' A blank representative tax code also clears the role, surname, name and the field beside
        ' them, so no partial representative data is saved.
        If Trim(txtRCF.Text) = "" Then
            cmbRCODICECARICA.SelectedValue = ""
            txtRCOGNOME.Text = ""
            txtRNOME.Text = ""
            txtRCFRS.Text = ""
        End If


        ' ProSedAT carries the selected role code, for example "01", into the save call. A combo
        ' with no selection saves as an empty string.
        If cmbRCODICECARICA.SelectedValue = Nothing Then
            ProSedAT = ""
        Else
            ProSedAT = cmbRCODICECARICA.SelectedValue
        End If

        SalvaAB_AZIENDE(txtCF.Text, optPersona1.Checked, txtCOGNOME.Text, txtNOME.Text, txtRS.Text, _
                        txtCOMUNE.Text, txtPR.Text, txtCAP.Text, _
                        txtINDIRIZZO.Text, txtTEL_FAX.Text, txtEMAIL.Text, _
                        txtCODICEATTIVITA.Text, txtCODICESEDE.Text, _
                        txtRCF.Text, ProSedAT, txtRCOGNOME.Text, txtRNOME.Text, txtRCFRS.Text, _
                        txtINTCF.Text, AziendaAbaco, "")

        Exit Sub
errGestione:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - SalvaDatiAnagrafici") = "N" Then : Resume Next : End If
        End
    End Sub

    Private Sub frmGestioneModello_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo errGestione

        ' A read-only, forward-only ADODB recordset (cursor 0, lock 1) is enough, because the row
        ' is only read once.
        Dim RsElenco As New ADODB.Recordset

        ' The combo is filled before the record is read, so the stored RCODICECARICA code can be
        ' matched against an existing item when it is set as SelectedValue.
        RiempiCombo()

        If CodAnaAzienda <> "" Then
            ' Single quotes are doubled to keep the SQL literal valid: a code O'B becomes 'O''B'.
            ' If no row matches, the fields keep their designer values.
            RsElenco.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "'", Base, 0, 1)
            If Not RsElenco.EOF Then
                ' Each IsDBNull check leaves the control unchanged when the column is null.
                If Not IsDBNull(RsElenco.Fields("CF").Value) Then txtCF.Text = RsElenco.Fields("CF").Value
                If Not IsDBNull(RsElenco.Fields("CODICEATTIVITA").Value) Then txtCODICEATTIVITA.Text = RsElenco.Fields("CODICEATTIVITA").Value
                If Not IsDBNull(RsElenco.Fields("CODICESEDE").Value) Then txtCODICESEDE.Text = RsElenco.Fields("CODICESEDE").Value
                If Not IsDBNull(RsElenco.Fields("TEL_FAX").Value) Then txtTEL_FAX.Text = RsElenco.Fields("TEL_FAX").Value
                If Not IsDBNull(RsElenco.Fields("EMAIL").Value) Then txtEMAIL.Text = RsElenco.Fields("EMAIL").Value
                ' The Persona flag picks between a person (surname and name) and an entity
                ' (company name). Setting the option also fires optPersona_CheckedChanged, which
                ' enables the matching fields.
                If RsElenco.Fields("Persona").Value Then
                    optPersona1.Checked = True
                    If Not IsDBNull(RsElenco.Fields("COGNOME").Value) Then txtCOGNOME.Text = RsElenco.Fields("COGNOME").Value
                    If Not IsDBNull(RsElenco.Fields("NOME").Value) Then txtNOME.Text = RsElenco.Fields("NOME").Value
                Else
                    optPersona2.Checked = True
                    If Not IsDBNull(RsElenco.Fields("RS").Value) Then txtRS.Text = RsElenco.Fields("RS").Value
                End If

                If Not IsDBNull(RsElenco.Fields("COMUNE").Value) Then txtCOMUNE.Text = RsElenco.Fields("COMUNE").Value
                If Not IsDBNull(RsElenco.Fields("PR").Value) Then txtPR.Text = RsElenco.Fields("PR").Value
                If Not IsDBNull(RsElenco.Fields("CAP").Value) Then txtCAP.Text = RsElenco.Fields("CAP").Value
                If Not IsDBNull(RsElenco.Fields("INDIRIZZO").Value) Then txtINDIRIZZO.Text = RsElenco.Fields("INDIRIZZO").Value
                If Not IsDBNull(RsElenco.Fields("RCF").Value) Then txtRCF.Text = RsElenco.Fields("RCF").Value
                If Not IsDBNull(RsElenco.Fields("RCODICECARICA").Value) Then cmbRCODICECARICA.SelectedValue = RsElenco.Fields("RCODICECARICA").Value
                If Not IsDBNull(RsElenco.Fields("RCOGNOME").Value) Then txtRCOGNOME.Text = RsElenco.Fields("RCOGNOME").Value
                If Not IsDBNull(RsElenco.Fields("RNOME").Value) Then txtRNOME.Text = RsElenco.Fields("RNOME").Value
                If Not IsDBNull(RsElenco.Fields("RCFRS").Value) Then txtRCFRS.Text = RsElenco.Fields("RCFRS").Value
                If Not IsDBNull(RsElenco.Fields("INTCF").Value) Then txtINTCF.Text = RsElenco.Fields("INTCF").Value
            End If
            RsElenco.Close()
        End If


        Exit Sub
errGestione:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - frmGestioneModello_Load") = "N" Then : Resume Next : End If
        End
    End Sub

    Private Sub optPersona_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPersona1.CheckedChanged, optPersona2.CheckedChanged

        ' Only the fields for the selected kind of party stay editable; optPersona1 means a person
        ' and optPersona2 means an entity.
        txtCOGNOME.Enabled = optPersona1.Checked
        txtNOME.Enabled = optPersona1.Checked
        txtRS.Enabled = optPersona2.Checked

    End Sub

    ''' <summary>
    ''' Returns True unless a check fails. Each failure shows a message and moves focus to the
    ''' failing field. The function also clears the fields of the kind of party that is not
    ''' selected, and SalvaDatiAnagrafici then saves those cleared values.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        ControllaDati = True


        If Trim(txtCF.Text) = "" Then
            MsgBox("Campo codice fiscale obbligatorio.", vbExclamation, "Controllo")
            txtCF.Focus()
            ControllaDati = False
            Exit Function
        Else
            ' A purely numeric code is checked as an Italian VAT number and anything else as a tax
            ' code. For a malformed value the user can force acceptance with Yes; the default
            ' button is No, which rejects it.
            If IsNumeric(txtCF.Text) Then
                If CheckPartitaIVA(txtCF.Text, "IT") = False Then
                    If MsgBox("Campo 'codice fiscale' formalmente errato. Forzatura?", vbYesNo + vbQuestion + vbDefaultButton2, "Controllo") = vbNo Then
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function

                    End If
                End If
            Else
                If Not CheckCodFiscale(txtCF.Text) Then
                    If MsgBox("Campo 'codice fiscale' formalmente errato. Forzatura?", vbYesNo + vbQuestion + vbDefaultButton2, "Controllo") = vbNo Then
                        txtCF.Focus()
                        ControllaDati = False
                        Exit Function
                    End If
                End If
            End If
            If optPersona1.Checked = True Then
                If Trim(txtCOGNOME.Text) = "" Then
                    MsgBox("Campo cognome obbligatorio.", vbExclamation, "Controllo")
                    txtCOGNOME.Focus()
                    ControllaDati = False
                    Exit Function
                ElseIf Trim(txtNOME.Text) = "" Then
                    MsgBox("Campo nome obbligatorio.", vbExclamation, "Controllo")
                    txtNOME.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                ' Clearing the company name keeps a person record from also storing one.
                txtRS.Text = ""
            Else
                If Trim(txtRS.Text) = "" Then
                    MsgBox("Campo Denominazione/Ragione Sociale obbligatorio.", vbExclamation, "Controllo")
                    txtRS.Focus()
                    ControllaDati = False
                    Exit Function
                End If

                txtCOGNOME.Text = ""
                txtNOME.Text = ""
            End If

            ' The intermediary tax code is optional and is checked only when it is filled in. A
            ' rejected value sets False without Exit Function, which makes no difference because
            ' it is the last check.
            If Not Trim(txtINTCF.Text) = "" Then
                If IsNumeric(txtINTCF.Text) Then
                    If CheckPartitaIVA(txtINTCF.Text, "IT") = False Then
                        If MsgBox("Campo 'codice fiscale del delegato' formalmente errato. Forzatura?", vbYesNo + vbQuestion + vbDefaultButton2, "Controllo") = vbNo Then
                            txtINTCF.Focus()
                            ControllaDati = False
                        End If
                    End If
                Else
                    If Not CheckCodFiscale(txtINTCF.Text) Then
                        If MsgBox("Campo 'codice fiscale del delegato' formalmente errato. Forzatura?", vbYesNo + vbQuestion + vbDefaultButton2, "Controllo") = vbNo Then
                            txtINTCF.Focus()
                            ControllaDati = False
                        End If
                    End If
                End If
            End If

        End If


    End Function

    Private Sub cmdCambioAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCambioAzienda.Click
        ' Resets the target so that FormClosing saves the data and returns to company input.
        frmDaAprire = "frmInputAzienda"
        Me.Close()
    End Sub

    Private Sub cmdModello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModello.Click
        On Error GoTo errGestione

        ' TipoInvio stays "0" unless optTipoInvio_1_2 is checked, in which case it becomes "1".
        Dim TipoInvio As String = "0"

        If ControllaDati() = True Then
            SalvaDatiAnagrafici()

            If optTipoInvio_0.Checked = True Then
                TipoInvio = "0"
            End If
            If optTipoInvio_1_2.Checked = True Then
                TipoInvio = "1"
            End If

            Dim RsCertUniche As New ADODB.Recordset

            ' Looks for existing front pages of this company with exactly the selected TIPOINVIO.
            ' Cursor 1 and lock 1 open a read-only keyset cursor.
            RsCertUniche.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='" & TipoInvio & "'", Base, 1, 1)

            ' ModelloNuovo is True when the query returns no row, meaning the company has no model
            ' of this type yet.
            ModelloNuovo = RsCertUniche.EOF

            If TipoInvio = "0" Then
                If ModelloNuovo = True Then
                    RsCertUniche.Close()
                    ' A new model is opened with id 0. Me.Close runs FormClosing, which shows
                    ' frmModello because frmDaAprire was set just before.
                    frmModello.CreaColonne(TipoInvio)
                    frmModello.RichiamaModelloEsistente(0)
                    frmDaAprire = "frmModello"
                    Me.Close()
                    Me.Dispose()
                Else

                    ' When models already exist, the user picks one in frmSceltaModello. Cancel
                    ' leaves the user on this form.
                    frmSceltaModello.SceltaModello(TipoInvio)
                    If frmSceltaModello.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        RsCertUniche.Close()
                        Exit Sub
                    End If
                    ' ModelloNuovo is read again after the dialog closes. That value decides
                    ' between creating a new model and searching the existing ones.
                    If ModelloNuovo = True Then
                        frmModello.CreaColonne(TipoInvio)
                        frmModello.RichiamaModelloEsistente(0)
                        frmDaAprire = "frmModello"
                        RsCertUniche.Close()
                        Me.Close()
                        Me.Dispose()
                    Else
                        ' frmRicerca lists the models of this type. An empty RisultatoRicerca
                        ' means nothing was chosen, so the form stays open.
                        frmRicerca.CortruisciRicerca("Modelli", TipoInvio)
                        frmRicerca.ShowDialog()
                        If RisultatoRicerca <> "" Then
                            frmModello.CreaColonne(TipoInvio)
                            frmModello.RichiamaModelloEsistente(RisultatoRicerca)
                            frmDaAprire = "frmModello"
                            RsCertUniche.Close()
                            Me.Close()
                            Me.Dispose()

                        Else
                            RsCertUniche.Close()
                        End If
                    End If
                End If

            Else
                Dim RsMod1 As New ADODB.Recordset
                RsCertUniche.Close()


                ' For type "1" the check is repeated against every front page whose TIPOINVIO is
                ' not "0", so both non-"0" types count as existing. ModelloNuovo still holds the
                ' result of the exact "1" query.
                RsMod1.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO<>'0'", Base, 1, 1)

                If Not RsMod1.EOF Then
                    frmSceltaModello.SceltaModello(TipoInvio)
                    If frmSceltaModello.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        RsMod1.Close()
                        Exit Sub
                    End If
                    If ModelloNuovo = True Then
                        frmModello.CreaColonne(TipoInvio)
                        frmModello.RichiamaModelloEsistente(0)
                        frmDaAprire = "frmModello"
                        RsMod1.Close()
                        Me.Close()
                        Me.Dispose()
                    Else
                        frmRicerca.CortruisciRicerca("Modelli", TipoInvio)
                        frmRicerca.ShowDialog()
                        If RisultatoRicerca <> "" Then
                            frmModello.CreaColonne(TipoInvio)
                            frmModello.RichiamaModelloEsistente(RisultatoRicerca)
                            frmDaAprire = "frmModello"
                            RsMod1.Close()
                            Me.Close()
                            Me.Dispose()

                        Else
                            RsMod1.Close()
                        End If
                    End If
                Else
                    ' No non-"0" front page exists, so a new model opens directly without any
                    ' choice dialog.
                    frmModello.CreaColonne(TipoInvio)
                    frmModello.RichiamaModelloEsistente(0)
                    frmDaAprire = "frmModello"
                    RsMod1.Close()
                    Me.Close()
                    Me.Dispose()
                End If

            End If

        End If

        Exit Sub
errGestione:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdModello_Click") = "N" Then : Resume Next : End If
        End
    End Sub

    Private Sub cmbHelpCODICEATTIVITA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHelpCODICEATTIVITA.Click
        frmRicerca.CortruisciRicerca("_CODICEATTIVITA", "")
        frmRicerca.ShowDialog()
        If RisultatoRicerca <> "" Then
            ' The chosen activity code is stored with its dots removed, so "12.34.56" becomes
            ' "123456".
            txtCODICEATTIVITA.Text = Replace(RisultatoRicerca, ".", "")
        End If
    End Sub

    Private Sub RiempiCombo()

        cmbRCODICECARICA.Items.Clear()
        ' The first item pairs an empty text with an empty value, which gives a "no role" choice.
        ' SalvaDatiAnagrafici sets this value when the representative tax code is blank.
        cmbRCODICECARICA.Items.Add("", "")
        ' Each item pairs a visible description with a two-digit code, and that code is what
        ' SelectedValue stores and saves.
        cmbRCODICECARICA.Items.Add("1 Rappresentante legale, negoziale o di fatto, socio amministratore", "01")
        cmbRCODICECARICA.Items.Add("2 Rappresentante di minore, inabilitato o interdetto, ovvero curatore eredità gicente, amministratore dell'eredità", "02")
        cmbRCODICECARICA.Items.Add("3 Curatore fallimentare", "03")
        cmbRCODICECARICA.Items.Add("4 Commissario liquidatore", "04")
        cmbRCODICECARICA.Items.Add("5 Commissario giudizial", "05")
        cmbRCODICECARICA.Items.Add("6 Rappresentante fiscale di soggetto non residente", "06")
        cmbRCODICECARICA.Items.Add("7 Erede", "07")
        cmbRCODICECARICA.Items.Add("8 Liquidatore (liquidazione volontaria)", "08")
        cmbRCODICECARICA.Items.Add("9 Soggetto tenuto a presentare dichiarazione in caso di operazioni straordinarie", "09")
        cmbRCODICECARICA.Items.Add("11 Soggetto esercente l'attività tutoria del minore o interdetto in relazione alla funzione istituzionale rivestita", "11")
        cmbRCODICECARICA.Items.Add("12 Liquidatore (liquidazione volontaria di ditta individuale - periodo ante messa in liquidazione)", "12")
        cmbRCODICECARICA.Items.Add("13 Amministratore di condominio", "13")
        cmbRCODICECARICA.Items.Add("14 Soggetto che sottoscrive la dichiarazione per conto di una pubblica amministrazione", "14")
        cmbRCODICECARICA.Items.Add("15 Commissario liquidatore di una pubblica amministrazione", "15")

    End Sub

End Class
