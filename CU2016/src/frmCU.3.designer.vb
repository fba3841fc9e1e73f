Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim UIComboBoxItem53 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem54 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem55 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem68 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem69 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem70 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem71 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem72 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem73 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem74 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        '
        'cmbECODICESTATO
        '
        Me.cmbECODICESTATO.Location = New System.Drawing.Point(457, 71)
        Me.cmbECODICESTATO.Name = "cmbECODICESTATO"
        Me.cmbECODICESTATO.Size = New System.Drawing.Size(207, 20)
        Me.cmbECODICESTATO.TabIndex = 7
        Me.cmbECODICESTATO.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "42 - Via e numero civico"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(219, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(156, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "41 - Località di residenza estera"
        '
        'txtEINDIRIZZO
        '
        Me.txtEINDIRIZZO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEINDIRIZZO.Location = New System.Drawing.Point(6, 71)
        Me.txtEINDIRIZZO.MaxLength = 40
        Me.txtEINDIRIZZO.Name = "txtEINDIRIZZO"
        Me.txtEINDIRIZZO.Size = New System.Drawing.Size(347, 20)
        Me.txtEINDIRIZZO.TabIndex = 5
        Me.txtEINDIRIZZO.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtELOCALITA
        '
        Me.txtELOCALITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtELOCALITA.Location = New System.Drawing.Point(219, 32)
        Me.txtELOCALITA.MaxLength = 40
        Me.txtELOCALITA.Name = "txtELOCALITA"
        Me.txtELOCALITA.Size = New System.Drawing.Size(364, 20)
        Me.txtELOCALITA.TabIndex = 3
        Me.txtELOCALITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(207, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "40 - Codice di identificazione fiscale estero"
        '
        'txtECF
        '
        Me.txtECF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtECF.Location = New System.Drawing.Point(6, 32)
        Me.txtECF.MaxLength = 16
        Me.txtECF.Name = "txtECF"
        Me.txtECF.Size = New System.Drawing.Size(160, 20)
        Me.txtECF.TabIndex = 1
        Me.txtECF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox4.Controls.Add(Me.Label14)
        Me.UiGroupBox4.Controls.Add(Me.txtRCF)
        Me.UiGroupBox4.Location = New System.Drawing.Point(11, 266)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Size = New System.Drawing.Size(670, 64)
        Me.UiGroupBox4.TabIndex = 1
        Me.UiGroupBox4.Text = "DATI RELATIVI AL RAPPRESENTANTE"
        Me.UiGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "30 - Codice Fiscale"
        '
        'txtRCF
        '
        Me.txtRCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRCF.Location = New System.Drawing.Point(6, 32)
        Me.txtRCF.MaxLength = 16
        Me.txtRCF.Name = "txtRCF"
        Me.txtRCF.Size = New System.Drawing.Size(160, 20)
        Me.txtRCF.TabIndex = 1
        Me.txtRCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(Me.cmbCASIDIESCLUSIONE)
        Me.UiGroupBox3.Controls.Add(Me.Label258)
        Me.UiGroupBox3.Controls.Add(Me.UiGroupBox2)
        Me.UiGroupBox3.Controls.Add(Me.UiGroupBox1)
        Me.UiGroupBox3.Controls.Add(Me.cmbEVENTIECCEZ)
        Me.UiGroupBox3.Controls.Add(Me.Label7)
        Me.UiGroupBox3.Controls.Add(Me.cmbCATECORIEPARTICOLARI)
        Me.UiGroupBox3.Controls.Add(Me.Label6)
        Me.UiGroupBox3.Controls.Add(Me.Label5)
        Me.UiGroupBox3.Controls.Add(Me.txtPRNASCITA)
        Me.UiGroupBox3.Controls.Add(Me.Label4)
        Me.UiGroupBox3.Controls.Add(Me.txtCOMUNENASCITA)
        Me.UiGroupBox3.Controls.Add(Me.Label3)
        Me.UiGroupBox3.Controls.Add(Me.txtDATANASCITA)
        Me.UiGroupBox3.Controls.Add(Me.cmbSESSO)
        Me.UiGroupBox3.Controls.Add(Me.Label2)
        Me.UiGroupBox3.Controls.Add(Me.txtNOME)
        Me.UiGroupBox3.Controls.Add(Me.Label1)
        Me.UiGroupBox3.Controls.Add(Me.Label12)
        Me.UiGroupBox3.Controls.Add(Me.txtCOGNOME)
        Me.UiGroupBox3.Controls.Add(Me.txtCF)
        Me.UiGroupBox3.Controls.Add(Me.Label9)
        Me.UiGroupBox3.Location = New System.Drawing.Point(11, 15)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(846, 245)
        Me.UiGroupBox3.TabIndex = 0
        Me.UiGroupBox3.Text = "DATI RELATIVI AL DIPENDENTE, PENSIONATO O ALTRO PERCETTORE DELLE SOMME"
        Me.UiGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmbCASIDIESCLUSIONE
        '
        Me.cmbCASIDIESCLUSIONE.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem53.FormatStyle.Alpha = 0
        UIComboBoxItem53.IsSeparator = False
        UIComboBoxItem53.Text = ""
        UIComboBoxItem53.Value = ""
        UIComboBoxItem54.FormatStyle.Alpha = 0
        UIComboBoxItem54.IsSeparator = False
        UIComboBoxItem54.Text = "1"
        UIComboBoxItem54.Value = "1"
        UIComboBoxItem55.FormatStyle.Alpha = 0
        UIComboBoxItem55.IsSeparator = False
        UIComboBoxItem55.Text = "2"
        UIComboBoxItem55.Value = "2"
        Me.cmbCASIDIESCLUSIONE.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem53, UIComboBoxItem54, UIComboBoxItem55})
        Me.cmbCASIDIESCLUSIONE.Location = New System.Drawing.Point(727, 71)
        Me.cmbCASIDIESCLUSIONE.Name = "cmbCASIDIESCLUSIONE"
        Me.cmbCASIDIESCLUSIONE.Size = New System.Drawing.Size(49, 20)
        Me.cmbCASIDIESCLUSIONE.TabIndex = 21
        Me.cmbCASIDIESCLUSIONE.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(700, 42)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(118, 26)
        Me.Label258.TabIndex = 20
        Me.Label258.Text = "10 - Casi di esclusione della precompilata"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.Label13)
        Me.UiGroupBox2.Controls.Add(Me.txtCODICECOMUNE2016)
        Me.UiGroupBox2.Controls.Add(Me.Label15)
        Me.UiGroupBox2.Controls.Add(Me.txtPR2016)
        Me.UiGroupBox2.Controls.Add(Me.Label16)
        Me.UiGroupBox2.Controls.Add(Me.txtCOMUNE2016)
        Me.UiGroupBox2.Location = New System.Drawing.Point(9, 167)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(685, 64)
        Me.UiGroupBox2.TabIndex = 19
        Me.UiGroupBox2.Text = "DOMICILIO FISCALE ALL’ 1/1/2016"
        Me.UiGroupBox2.TextAlignment = Janus.Windows.EditControls.TextAlignment.Center
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(441, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "25 - Codice Comune"
        '
        'txtCODICECOMUNE2016
        '
        Me.txtCODICECOMUNE2016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2016.Location = New System.Drawing.Point(444, 32)
        Me.txtCODICECOMUNE2016.MaxLength = 4
        Me.txtCODICECOMUNE2016.Name = "txtCODICECOMUNE2016"
        Me.txtCODICECOMUNE2016.Size = New System.Drawing.Size(73, 20)
        Me.txtCODICECOMUNE2016.TabIndex = 5
        Me.txtCODICECOMUNE2016.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCODICECOMUNE2016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(362, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "24 - Provincia"
        '
        'txtPR2016
        '
        Me.txtPR2016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2016.Location = New System.Drawing.Point(362, 32)
        Me.txtPR2016.MaxLength = 2
        Me.txtPR2016.Name = "txtPR2016"
        Me.txtPR2016.Size = New System.Drawing.Size(73, 20)
        Me.txtPR2016.TabIndex = 3
        Me.txtPR2016.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPR2016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "23 - Comune"
        '
        'txtCOMUNE2016
        '
        Me.txtCOMUNE2016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2016.Location = New System.Drawing.Point(6, 32)
        Me.txtCOMUNE2016.MaxLength = 35
        Me.txtCOMUNE2016.Name = "txtCOMUNE2016"
        Me.txtCOMUNE2016.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2016.TabIndex = 1
        Me.txtCOMUNE2016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Label11)
        Me.UiGroupBox1.Controls.Add(Me.txtCODICECOMUNE2015)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.txtPR2015)
        Me.UiGroupBox1.Controls.Add(Me.Label10)
        Me.UiGroupBox1.Controls.Add(Me.txtCOMUNE2015)
        Me.UiGroupBox1.Location = New System.Drawing.Point(9, 97)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(685, 64)
        Me.UiGroupBox1.TabIndex = 18
        Me.UiGroupBox1.Text = "DOMICILIO FISCALE ALL’ 1/1/2015"
        Me.UiGroupBox1.TextAlignment = Janus.Windows.EditControls.TextAlignment.Center
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(441, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "22 - Codice Comune"
        '
        'txtCODICECOMUNE2015
        '
        Me.txtCODICECOMUNE2015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCODICECOMUNE2015.Location = New System.Drawing.Point(444, 32)
        Me.txtCODICECOMUNE2015.MaxLength = 4
        Me.txtCODICECOMUNE2015.Name = "txtCODICECOMUNE2015"
        Me.txtCODICECOMUNE2015.Size = New System.Drawing.Size(73, 20)
        Me.txtCODICECOMUNE2015.TabIndex = 5
        Me.txtCODICECOMUNE2015.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtCODICECOMUNE2015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(362, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "21 - Provincia"
        '
        'txtPR2015
        '
        Me.txtPR2015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPR2015.Location = New System.Drawing.Point(362, 32)
        Me.txtPR2015.MaxLength = 2
        Me.txtPR2015.Name = "txtPR2015"
        Me.txtPR2015.Size = New System.Drawing.Size(73, 20)
        Me.txtPR2015.TabIndex = 3
        Me.txtPR2015.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPR2015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "20 - Comune"
        '
        'txtCOMUNE2015
        '
        Me.txtCOMUNE2015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNE2015.Location = New System.Drawing.Point(6, 32)
        Me.txtCOMUNE2015.MaxLength = 35
        Me.txtCOMUNE2015.Name = "txtCOMUNE2015"
        Me.txtCOMUNE2015.Size = New System.Drawing.Size(350, 20)
        Me.txtCOMUNE2015.TabIndex = 1
        Me.txtCOMUNE2015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cmbEVENTIECCEZ
        '
        Me.cmbEVENTIECCEZ.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem68.FormatStyle.Alpha = 0
        UIComboBoxItem68.IsSeparator = False
        UIComboBoxItem68.Text = ""
        UIComboBoxItem68.Value = ""
        UIComboBoxItem69.FormatStyle.Alpha = 0
        UIComboBoxItem69.IsSeparator = False
        UIComboBoxItem69.Text = "1"
        UIComboBoxItem69.Value = "1"
        UIComboBoxItem70.FormatStyle.Alpha = 0
        UIComboBoxItem70.IsSeparator = False
        UIComboBoxItem70.Text = "3"
        UIComboBoxItem70.Value = "3"
        UIComboBoxItem71.FormatStyle.Alpha = 0
        UIComboBoxItem71.IsSeparator = False
        UIComboBoxItem71.Text = "8"
        UIComboBoxItem71.Value = "8"
        Me.cmbEVENTIECCEZ.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem68, UIComboBoxItem69, UIComboBoxItem70, UIComboBoxItem71})
        Me.cmbEVENTIECCEZ.Location = New System.Drawing.Point(613, 71)
        Me.cmbEVENTIECCEZ.Name = "cmbEVENTIECCEZ"
        Me.cmbEVENTIECCEZ.Size = New System.Drawing.Size(49, 20)
        Me.cmbEVENTIECCEZ.TabIndex = 17
        Me.cmbEVENTIECCEZ.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(586, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "9 - Eventi eccezionali"
        '
        'cmbCATECORIEPARTICOLARI
        '
        Me.cmbCATECORIEPARTICOLARI.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCATECORIEPARTICOLARI.Location = New System.Drawing.Point(471, 71)
        Me.cmbCATECORIEPARTICOLARI.Name = "cmbCATECORIEPARTICOLARI"
        Me.cmbCATECORIEPARTICOLARI.Size = New System.Drawing.Size(112, 20)
        Me.cmbCATECORIEPARTICOLARI.TabIndex = 15
        Me.cmbCATECORIEPARTICOLARI.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(468, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "8 - Categorie particolari"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(392, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "7 - Prov. nasc."
        '
        'txtPRNASCITA
        '
        Me.txtPRNASCITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPRNASCITA.Location = New System.Drawing.Point(392, 71)
        Me.txtPRNASCITA.MaxLength = 2
        Me.txtPRNASCITA.Name = "txtPRNASCITA"
        Me.txtPRNASCITA.Size = New System.Drawing.Size(73, 20)
        Me.txtPRNASCITA.TabIndex = 13
        Me.txtPRNASCITA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtPRNASCITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(202, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "6 - Comune (o Stato estero) di nascita"
        '
        'txtCOMUNENASCITA
        '
        Me.txtCOMUNENASCITA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOMUNENASCITA.Location = New System.Drawing.Point(202, 71)
        Me.txtCOMUNENASCITA.MaxLength = 35
        Me.txtCOMUNENASCITA.Name = "txtCOMUNENASCITA"
        Me.txtCOMUNENASCITA.Size = New System.Drawing.Size(184, 20)
        Me.txtCOMUNENASCITA.TabIndex = 11
        Me.txtCOMUNENASCITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(99, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "5 - Data di nascita"
        '
        'txtDATANASCITA
        '
        Me.txtDATANASCITA.Location = New System.Drawing.Point(97, 71)
        Me.txtDATANASCITA.Mask = "00/00/0000"
        Me.txtDATANASCITA.MaxLength = 10
        Me.txtDATANASCITA.Name = "txtDATANASCITA"
        Me.txtDATANASCITA.Numeric = True
        Me.txtDATANASCITA.Size = New System.Drawing.Size(99, 20)
        Me.txtDATANASCITA.TabIndex = 9
        Me.txtDATANASCITA.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDATANASCITA.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'cmbSESSO
        '
        Me.cmbSESSO.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem72.FormatStyle.Alpha = 0
        UIComboBoxItem72.IsSeparator = False
        UIComboBoxItem72.Text = ""
        UIComboBoxItem72.Value = ""
        UIComboBoxItem73.FormatStyle.Alpha = 0
        UIComboBoxItem73.IsSeparator = False
        UIComboBoxItem73.Text = "M"
        UIComboBoxItem73.Value = "M"
        UIComboBoxItem74.FormatStyle.Alpha = 0
        UIComboBoxItem74.IsSeparator = False
        UIComboBoxItem74.Text = "F"
        UIComboBoxItem74.Value = "F"
        Me.cmbSESSO.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem72, UIComboBoxItem73, UIComboBoxItem74})
        Me.cmbSESSO.Location = New System.Drawing.Point(9, 71)
        Me.cmbSESSO.Name = "cmbSESSO"
        Me.cmbSESSO.Size = New System.Drawing.Size(49, 20)
        Me.cmbSESSO.TabIndex = 7
        Me.cmbSESSO.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "4 - Sesso (M o F)"
        '
        'txtNOME
        '
        Me.txtNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNOME.Location = New System.Drawing.Point(418, 32)
        Me.txtNOME.MaxLength = 20
        Me.txtNOME.Name = "txtNOME"
        Me.txtNOME.Size = New System.Drawing.Size(200, 20)
        Me.txtNOME.TabIndex = 5
        Me.txtNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(415, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "3 - Nome"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "1 - Codice Fiscale"
        '
        'txtCOGNOME
        '
        Me.txtCOGNOME.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCOGNOME.Location = New System.Drawing.Point(172, 32)
        Me.txtCOGNOME.MaxLength = 24
        Me.txtCOGNOME.Name = "txtCOGNOME"
        Me.txtCOGNOME.Size = New System.Drawing.Size(240, 20)
        Me.txtCOGNOME.TabIndex = 3
        Me.txtCOGNOME.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtCF
        '
        Me.txtCF.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCF.Location = New System.Drawing.Point(6, 32)
        Me.txtCF.MaxLength = 16
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Size = New System.Drawing.Size(160, 20)
        Me.txtCF.TabIndex = 1
        Me.txtCF.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(169, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "2 - Cognome o Denominazione"
        '
        'tabG
        '
        Me.tabG.Controls.Add(Me.UiTabPageG)
        Me.tabG.Key = "tabG"
        Me.tabG.Location = New System.Drawing.Point(1, 21)
        Me.tabG.Name = "tabG"
        Me.tabG.Size = New System.Drawing.Size(867, 589)
        Me.tabG.TabStop = True
        Me.tabG.Text = "Lavoro Dipendente, Assimilati ed Assistenza Fiscale"
        '
        'UiTabPageG
        '
        Me.UiTabPageG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiTabPageG.FirstTabOffset = 3
        Me.UiTabPageG.Location = New System.Drawing.Point(1, 2)
        Me.UiTabPageG.MultiLine = True
        Me.UiTabPageG.Name = "UiTabPageG"
        Me.UiTabPageG.Size = New System.Drawing.Size(863, 583)
        Me.UiTabPageG.TabIndex = 0
        Me.UiTabPageG.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageG1, Me.UiTabPageG2, Me.UiTabPageG3, Me.UiTabPageG4, Me.UiTabPageG5, Me.UiTabPageG6, Me.UiTabPageG7, Me.UiTabPageG8, Me.UiTabPageG9, Me.UiTabPageG10, Me.UiTabPageG11, Me.UiTabPageG12, Me.UiTabPageG13, Me.UiTabPageG14, Me.UiTabPageG15})
        Me.UiTabPageG.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2007
        '
        'UiTabPageG1
        '
        Me.UiTabPageG1.Controls.Add(Me.UiGroupBox9)
        Me.UiTabPageG1.Controls.Add(Me.UiGroupBox7)
        Me.UiTabPageG1.Controls.Add(Me.UiGroupBox41)
        Me.UiTabPageG1.Key = "UiTabPageG1"
        Me.UiTabPageG1.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG1.Name = "UiTabPageG1"
        Me.UiTabPageG1.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG1.TabStop = True
        Me.UiTabPageG1.Text = "DATI FISCALI pag.1"
        '
        'UiGroupBox9
        '
        Me.UiGroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox9.Controls.Add(Me.txtDB001036)
        Me.UiGroupBox9.Controls.Add(Me.Label48)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001035)
        Me.UiGroupBox9.Controls.Add(Me.Label47)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001032)
        Me.UiGroupBox9.Controls.Add(Me.Label46)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001029)
        Me.UiGroupBox9.Controls.Add(Me.Label319)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001028)
        Me.UiGroupBox9.Controls.Add(Me.Label318)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001024)
        Me.UiGroupBox9.Controls.Add(Me.Label317)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001023)
        Me.UiGroupBox9.Controls.Add(Me.Label316)
        Me.UiGroupBox9.Controls.Add(Me.Label42)
        Me.UiGroupBox9.Controls.Add(Me.Label41)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001034)
        Me.UiGroupBox9.Controls.Add(Me.Label40)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001033)
        Me.UiGroupBox9.Controls.Add(Me.Label39)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001031)
        Me.UiGroupBox9.Controls.Add(Me.Label38)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001030)
        Me.UiGroupBox9.Controls.Add(Me.Label37)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001027)
        Me.UiGroupBox9.Controls.Add(Me.Label36)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001026)
        Me.UiGroupBox9.Controls.Add(Me.Label35)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001025)
        Me.UiGroupBox9.Controls.Add(Me.Label34)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001022)
        Me.UiGroupBox9.Controls.Add(Me.Label33)
        Me.UiGroupBox9.Controls.Add(Me.txtDB001021)
        Me.UiGroupBox9.Controls.Add(Me.Label32)
        Me.UiGroupBox9.Location = New System.Drawing.Point(7, 200)
        Me.UiGroupBox9.Name = "UiGroupBox9"
        Me.UiGroupBox9.Size = New System.Drawing.Size(844, 266)
        Me.UiGroupBox9.TabIndex = 2
        Me.UiGroupBox9.Text = "RITENUTE"
        Me.UiGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001036
        '
        Me.txtDB001036.DecimalDigits = 2
        Me.txtDB001036.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001036.Location = New System.Drawing.Point(503, 232)
        Me.txtDB001036.Name = "txtDB001036"
        Me.txtDB001036.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001036.TabIndex = 33
        Me.txtDB001036.Text = "0,00"
        Me.txtDB001036.Value = 0.0R
        Me.txtDB001036.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001036.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(485, 212)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(180, 17)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "36 - su trattenute 2015 in acconto"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001035
        '
        Me.txtDB001035.DecimalDigits = 2
        Me.txtDB001035.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001035.Location = New System.Drawing.Point(319, 232)
        Me.txtDB001035.Name = "txtDB001035"
        Me.txtDB001035.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001035.TabIndex = 31
        Me.txtDB001035.Text = "0,00"
        Me.txtDB001035.Value = 0.0R
        Me.txtDB001035.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001035.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(316, 212)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(152, 17)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "35 - su trattenute 2015 a saldo"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001032
        '
        Me.txtDB001032.DecimalDigits = 2
        Me.txtDB001032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001032.Location = New System.Drawing.Point(319, 171)
        Me.txtDB001032.Name = "txtDB001032"
        Me.txtDB001032.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001032.TabIndex = 24
        Me.txtDB001032.Text = "0,00"
        Me.txtDB001032.Value = 0.0R
        Me.txtDB001032.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(316, 134)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(152, 34)
        Me.Label46.TabIndex = 23
        Me.Label46.Text = "32 - Addizionale regionale sospesa per trattenute 2015"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001029
        '
        Me.txtDB001029.DecimalDigits = 2
        Me.txtDB001029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001029.Location = New System.Drawing.Point(632, 111)
        Me.txtDB001029.Name = "txtDB001029"
        Me.txtDB001029.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001029.TabIndex = 18
        Me.txtDB001029.Text = "0,00"
        Me.txtDB001029.Value = 0.0R
        Me.txtDB001029.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(629, 92)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(152, 16)
        Me.Label319.TabIndex = 17
        Me.Label319.Text = "29 - Acconto 2016"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001028
        '
        Me.txtDB001028.DecimalDigits = 2
        Me.txtDB001028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001028.Location = New System.Drawing.Point(477, 111)
        Me.txtDB001028.Name = "txtDB001028"
        Me.txtDB001028.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001028.TabIndex = 16
        Me.txtDB001028.Text = "0,00"
        Me.txtDB001028.Value = 0.0R
        Me.txtDB001028.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(474, 92)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(152, 16)
        Me.Label318.TabIndex = 15
        Me.Label318.Text = "28 - Rapporti cessati 2015"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001024
        '
        Me.txtDB001024.DecimalDigits = 2
        Me.txtDB001024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001024.Location = New System.Drawing.Point(474, 51)
        Me.txtDB001024.Name = "txtDB001024"
        Me.txtDB001024.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001024.TabIndex = 7
        Me.txtDB001024.Text = "0,00"
        Me.txtDB001024.Value = 0.0R
        Me.txtDB001024.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001024.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(471, 14)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(152, 34)
        Me.Label317.TabIndex = 6
        Me.Label317.Text = "24 - Addizionale regionale 2015 rapporti cessati"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001023
        '
        Me.txtDB001023.DecimalDigits = 2
        Me.txtDB001023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001023.Location = New System.Drawing.Point(319, 51)
        Me.txtDB001023.Name = "txtDB001023"
        Me.txtDB001023.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001023.TabIndex = 5
        Me.txtDB001023.Text = "0,00"
        Me.txtDB001023.Value = 0.0R
        Me.txtDB001023.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001023.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(316, 14)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(152, 34)
        Me.Label316.TabIndex = 4
        Me.Label316.Text = "23 - Addizionale regionale 2014 trattenuta nel 2015"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(6, 197)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(828, 15)
        Me.Label42.TabIndex = 25
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(816, 18)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001034
        '
        Me.txtDB001034.DecimalDigits = 2
        Me.txtDB001034.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001034.Location = New System.Drawing.Point(164, 232)
        Me.txtDB001034.Name = "txtDB001034"
        Me.txtDB001034.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001034.TabIndex = 29
        Me.txtDB001034.Text = "0,00"
        Me.txtDB001034.Value = 0.0R
        Me.txtDB001034.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001034.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(161, 212)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 17)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "34 - Saldo 2015"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001033
        '
        Me.txtDB001033.DecimalDigits = 2
        Me.txtDB001033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001033.Location = New System.Drawing.Point(9, 232)
        Me.txtDB001033.Name = "txtDB001033"
        Me.txtDB001033.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001033.TabIndex = 27
        Me.txtDB001033.Text = "0,00"
        Me.txtDB001033.Value = 0.0R
        Me.txtDB001033.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001033.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 212)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 17)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "33 - Acconto 2015"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001031
        '
        Me.txtDB001031.DecimalDigits = 2
        Me.txtDB001031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001031.Location = New System.Drawing.Point(164, 171)
    End Sub
End Class
