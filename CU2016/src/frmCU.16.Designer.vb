Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem5 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem6 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem7 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem8 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem9 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem13 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem14 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Label511.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDC001055.DecimalDigits = 2
        txtDC001055.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001055.Location = New System.Drawing.Point(661, 76)
        txtDC001055.Name = "txtDC001055"
        txtDC001055.Size = New System.Drawing.Size(149, 20)
        txtDC001055.TabIndex = 13
        txtDC001055.Text = "0,00"
        txtDC001055.Value = 0.0R
        txtDC001055.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDC001055.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label512.BackColor = System.Drawing.Color.Transparent
        Label512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label512.Location = New System.Drawing.Point(659, 58)
        Label512.Name = "Label512"
        Label512.Size = New System.Drawing.Size(152, 15)
        Label512.TabIndex = 12
        Label512.Text = "55 - Contributi dovuti"
        Label512.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDC001054.DecimalDigits = 2
        txtDC001054.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001054.Location = New System.Drawing.Point(504, 76)
        txtDC001054.Name = "txtDC001054"
        txtDC001054.Size = New System.Drawing.Size(149, 20)
        txtDC001054.TabIndex = 11
        txtDC001054.Text = "0,00"
        txtDC001054.Value = 0.0R
        txtDC001054.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDC001054.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label513.BackColor = System.Drawing.Color.Transparent
        Label513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label513.Location = New System.Drawing.Point(501, 58)
        Label513.Name = "Label513"
        Label513.Size = New System.Drawing.Size(152, 15)
        Label513.TabIndex = 10
        Label513.Text = "54 - Imponibile previdenziale"
        Label513.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        chkDC001058.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001058.Location = New System.Drawing.Point(327, 131)
        chkDC001058.Name = "chkDC001058"
        chkDC001058.Size = New System.Drawing.Size(115, 20)
        chkDC001058.TabIndex = 18
        chkDC001058.Text = "58 - Altri contributi"
        chkDC001058.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        UiGroupBox39.BackColor = System.Drawing.Color.Transparent
        UiGroupBox39.Controls.Add(txtDC001072)
        UiGroupBox39.Controls.Add(chkDC001076)
        UiGroupBox39.Controls.Add(Label263)
        UiGroupBox39.Controls.Add(txtDC001075)
        UiGroupBox39.Controls.Add(txtDC001073)
        UiGroupBox39.Controls.Add(Label262)
        UiGroupBox39.Controls.Add(txtDC001074)
        UiGroupBox39.Controls.Add(Label261)
        UiGroupBox39.Controls.Add(Label260)
        UiGroupBox39.Controls.Add(cmbDC001071)
        UiGroupBox39.Controls.Add(Label259)
        UiGroupBox39.Location = New System.Drawing.Point(7, 166)
        UiGroupBox39.Name = "UiGroupBox39"
        UiGroupBox39.Size = New System.Drawing.Size(846, 84)
        UiGroupBox39.TabIndex = 0
        UiGroupBox39.Text = "DATI ASSICURATIVI INAIL"
        UiGroupBox39.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        txtDC001072.DecimalDigits = 0
        txtDC001072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDC001072.FormatString = "00000000000"
        txtDC001072.Location = New System.Drawing.Point(124, 47)
        txtDC001072.MaxLength = 11
        txtDC001072.Name = "txtDC001072"
        txtDC001072.Size = New System.Drawing.Size(110, 20)
        txtDC001072.TabIndex = 11
        txtDC001072.Text = "00000000000"
        txtDC001072.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001072.Value = CType(0, Long)
        txtDC001072.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int64
        txtDC001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        chkDC001076.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDC001076.Location = New System.Drawing.Point(614, 47)
        chkDC001076.Name = "chkDC001076"
        chkDC001076.Size = New System.Drawing.Size(154, 20)
        chkDC001076.TabIndex = 10
        chkDC001076.Text = "76 - Personale viaggiante"
        chkDC001076.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Label263.AutoSize = True
        Label263.Location = New System.Drawing.Point(503, 31)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(103, 13)
        Label263.TabIndex = 8
        Label263.Text = "75 - Codice Comune"
        txtDC001075.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDC001075.Location = New System.Drawing.Point(519, 47)
        txtDC001075.MaxLength = 4
        txtDC001075.Name = "txtDC001075"
        txtDC001075.Size = New System.Drawing.Size(73, 20)
        txtDC001075.TabIndex = 9
        txtDC001075.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001075.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDC001073.Location = New System.Drawing.Point(300, 47)
        txtDC001073.Mask = "00/00"
        txtDC001073.MaxLength = 10
        txtDC001073.Name = "txtDC001073"
        txtDC001073.Numeric = True
        txtDC001073.Size = New System.Drawing.Size(46, 20)
        txtDC001073.TabIndex = 5
        txtDC001073.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label262.AutoSize = True
        Label262.Location = New System.Drawing.Point(388, 31)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(113, 13)
        Label262.TabIndex = 6
        Label262.Text = "74 - Data fine GG/MM"
        txtDC001074.Location = New System.Drawing.Point(416, 47)
        txtDC001074.Mask = "00/00"
        txtDC001074.MaxLength = 10
        txtDC001074.Name = "txtDC001074"
        txtDC001074.Numeric = True
        txtDC001074.Size = New System.Drawing.Size(46, 20)
        txtDC001074.TabIndex = 7
        txtDC001074.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDC001074.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label261.AutoSize = True
        Label261.Location = New System.Drawing.Point(267, 31)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(119, 13)
        Label261.TabIndex = 4
        Label261.Text = "73 - Data inizio GG/MM"
        Label260.AutoSize = True
        Label260.Location = New System.Drawing.Point(81, 31)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(180, 13)
        Label260.TabIndex = 2
        Label260.Text = "72 - Posizione assicurativa territoriale"
        cmbDC001071.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = ""
        UiComboBoxItem1.Value = ""
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "B"
        UiComboBoxItem2.Value = "B"
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "C"
        UiComboBoxItem3.Value = "C"
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "D"
        UiComboBoxItem4.Value = "D"
        UiComboBoxItem5.FormatStyle.Alpha = 0
        UiComboBoxItem5.IsSeparator = False
        UiComboBoxItem5.Text = "E"
        UiComboBoxItem5.Value = "E"
        UiComboBoxItem6.FormatStyle.Alpha = 0
        UiComboBoxItem6.IsSeparator = False
        UiComboBoxItem6.Text = "F"
        UiComboBoxItem6.Value = "F"
        UiComboBoxItem7.FormatStyle.Alpha = 0
        UiComboBoxItem7.IsSeparator = False
        UiComboBoxItem7.Text = "G"
        UiComboBoxItem7.Value = "G"
        UiComboBoxItem8.FormatStyle.Alpha = 0
        UiComboBoxItem8.IsSeparator = False
        UiComboBoxItem8.Text = "H"
        UiComboBoxItem8.Value = "H"
        UiComboBoxItem9.FormatStyle.Alpha = 0
        UiComboBoxItem9.IsSeparator = False
        UiComboBoxItem9.Text = "L"
        UiComboBoxItem9.Value = "L"
        UiComboBoxItem10.FormatStyle.Alpha = 0
        UiComboBoxItem10.IsSeparator = False
        UiComboBoxItem10.Text = "M"
        UiComboBoxItem10.Value = "M"
        UiComboBoxItem11.FormatStyle.Alpha = 0
        UiComboBoxItem11.IsSeparator = False
        UiComboBoxItem11.Text = "N"
        UiComboBoxItem11.Value = "N"
        UiComboBoxItem12.FormatStyle.Alpha = 0
        UiComboBoxItem12.IsSeparator = False
        UiComboBoxItem12.Text = "P"
        UiComboBoxItem12.Value = "P"
        UiComboBoxItem13.FormatStyle.Alpha = 0
        UiComboBoxItem13.IsSeparator = False
        UiComboBoxItem13.Text = "Q"
        UiComboBoxItem13.Value = "Q"
        UiComboBoxItem14.FormatStyle.Alpha = 0
        UiComboBoxItem14.IsSeparator = False
        UiComboBoxItem14.Text = "Z"
        UiComboBoxItem14.Value = "Z"
        cmbDC001071.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4, UiComboBoxItem5, UiComboBoxItem6, UiComboBoxItem7, UiComboBoxItem8, UiComboBoxItem9, UiComboBoxItem10, UiComboBoxItem11, UiComboBoxItem12, UiComboBoxItem13, UiComboBoxItem14})
        cmbDC001071.Location = New System.Drawing.Point(9, 47)
        cmbDC001071.Name = "cmbDC001071"
        cmbDC001071.Size = New System.Drawing.Size(49, 20)
        cmbDC001071.TabIndex = 1
        cmbDC001071.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Label259.AutoSize = True
        Label259.Location = New System.Drawing.Point(6, 31)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(69, 13)
        Label259.TabIndex = 0
        Label259.Text = "71 - Qualifica"
        UiTabPageG12.Controls.Add(UiGroupBox18)
        UiTabPageG12.Controls.Add(UiGroupBox11)
        UiTabPageG12.Controls.Add(UiGroupBox14)
        UiTabPageG12.Key = "UiTabPageG12"
        UiTabPageG12.Location = New System.Drawing.Point(1, 57)
        UiTabPageG12.Name = "UiTabPageG12"
        UiTabPageG12.Size = New System.Drawing.Size(861, 525)
        UiTabPageG12.TabStop = True
        UiTabPageG12.Text = "TRATTAMENTO DI FINE RAPPORTO pag.12"
        UiGroupBox18.BackColor = System.Drawing.Color.Transparent
        UiGroupBox18.Controls.Add(Label534)
        UiGroupBox18.Controls.Add(txtDF001834)
        UiGroupBox18.Controls.Add(Label533)
        UiGroupBox18.Controls.Add(txtDF001832)
        UiGroupBox18.Controls.Add(Label529)
        UiGroupBox18.Controls.Add(Label530)
        UiGroupBox18.Controls.Add(txtDF001833)
        UiGroupBox18.Controls.Add(Label531)
        UiGroupBox18.Controls.Add(txtDF001831)
        UiGroupBox18.Controls.Add(txtDF001830)
        UiGroupBox18.Controls.Add(Label532)
        UiGroupBox18.Controls.Add(txtDF001828)
        UiGroupBox18.Controls.Add(Label528)
        UiGroupBox18.Controls.Add(Label527)
        UiGroupBox18.Controls.Add(txtDF001829)
        UiGroupBox18.Controls.Add(Label526)
        UiGroupBox18.Controls.Add(txtDF001827)
        UiGroupBox18.Controls.Add(txtDF001826)
        UiGroupBox18.Controls.Add(Label525)
        UiGroupBox18.Controls.Add(txtDF001825)
        UiGroupBox18.Controls.Add(txtDF001824)
        UiGroupBox18.Controls.Add(Label524)
        UiGroupBox18.Controls.Add(Label523)
        UiGroupBox18.Controls.Add(txtDF001823)
        UiGroupBox18.Controls.Add(Label520)
        UiGroupBox18.Controls.Add(txtDF001B22)
        UiGroupBox18.Controls.Add(txtDF001A22)
        UiGroupBox18.Controls.Add(Label521)
        UiGroupBox18.Controls.Add(Label522)
        UiGroupBox18.Controls.Add(Label514)
        UiGroupBox18.Controls.Add(txtDF001B21)
        UiGroupBox18.Controls.Add(txtDF001A21)
        UiGroupBox18.Controls.Add(Label515)
        UiGroupBox18.Controls.Add(Label516)
        UiGroupBox18.Controls.Add(Label505)
        UiGroupBox18.Controls.Add(txtDF001B20)
        UiGroupBox18.Controls.Add(txtDF001A20)
        UiGroupBox18.Controls.Add(Label506)
        UiGroupBox18.Controls.Add(Label507)
        UiGroupBox18.Controls.Add(Label503)
        UiGroupBox18.Location = New System.Drawing.Point(7, 250)
        UiGroupBox18.Name = "UiGroupBox18"
        UiGroupBox18.Size = New System.Drawing.Size(844, 161)
        UiGroupBox18.TabIndex = 2
        UiGroupBox18.Text = "INDENNITÀ EQUIPOLLENTI ED ALTRE INDENNITÀ"
        UiGroupBox18.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Label534.Location = New System.Drawing.Point(454, 106)
        Label534.Name = "Label534"
        Label534.Size = New System.Drawing.Size(253, 27)
        Label534.TabIndex = 38
        Label534.Text = "834 - Codice fiscale del sostituto (vedere istruzioni)"
        Label534.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        txtDF001834.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001834.Location = New System.Drawing.Point(505, 136)
        txtDF001834.MaxLength = 16
        txtDF001834.Name = "txtDF001834"
        txtDF001834.Size = New System.Drawing.Size(160, 20)
        txtDF001834.TabIndex = 39
        txtDF001834.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label533.Location = New System.Drawing.Point(15, 89)
        Label533.Name = "Label533"
        Label533.Size = New System.Drawing.Size(368, 17)
        Label533.TabIndex = 29
        Label533.Text = "                                        Altre indennità                                             "
        Label533.TextAlign = System.Drawing.ContentAlignment.TopCenter
        txtDF001832.DecimalDigits = 2
        txtDF001832.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001832.Location = New System.Drawing.Point(215, 136)
        txtDF001832.Name = "txtDF001832"
        txtDF001832.Size = New System.Drawing.Size(98, 20)
        txtDF001832.TabIndex = 35
        txtDF001832.Text = "0,00"
        txtDF001832.Value = 0.0R
        txtDF001832.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001832.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label529.BackColor = System.Drawing.Color.Transparent
        Label529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label529.Location = New System.Drawing.Point(212, 106)
        Label529.Name = "Label529"
        Label529.Size = New System.Drawing.Size(101, 27)
        Label529.TabIndex = 34
        Label529.Text = "832 - Erogato in anni precedenti"
        Label529.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label530.BackColor = System.Drawing.Color.Transparent
        Label530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label530.Location = New System.Drawing.Point(310, 106)
        Label530.Name = "Label530"
        Label530.Size = New System.Drawing.Size(73, 29)
        Label530.TabIndex = 36
        Label530.Text = "833 - Anno di ultima erog."
        Label530.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001833.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001833.Location = New System.Drawing.Point(328, 136)
        txtDF001833.MaxLength = 4
        txtDF001833.Name = "txtDF001833"
        txtDF001833.Size = New System.Drawing.Size(37, 20)
        txtDF001833.TabIndex = 37
        txtDF001833.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001833.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label531.BackColor = System.Drawing.Color.Transparent
        Label531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label531.Location = New System.Drawing.Point(170, 106)
        Label531.Name = "Label531"
        Label531.Size = New System.Drawing.Size(37, 27)
        Label531.TabIndex = 32
        Label531.Text = "831 - Titolo"
        Label531.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001831.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001831.Location = New System.Drawing.Point(170, 136)
        txtDF001831.MaxLength = 1
        txtDF001831.Name = "txtDF001831"
        txtDF001831.Size = New System.Drawing.Size(37, 20)
        txtDF001831.TabIndex = 33
        txtDF001831.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001831.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDF001830.DecimalDigits = 2
        txtDF001830.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001830.Location = New System.Drawing.Point(15, 136)
        txtDF001830.Name = "txtDF001830"
        txtDF001830.Size = New System.Drawing.Size(149, 20)
        txtDF001830.TabIndex = 31
        txtDF001830.Text = "0,00"
        txtDF001830.Value = 0.0R
        txtDF001830.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001830.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label532.BackColor = System.Drawing.Color.Transparent
        Label532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label532.Location = New System.Drawing.Point(12, 106)
        Label532.Name = "Label532"
        Label532.Size = New System.Drawing.Size(152, 27)
        Label532.TabIndex = 30
        Label532.Text = "830 - Ammontare erogato nel 2015"
        Label532.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001828.DecimalDigits = 2
        txtDF001828.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001828.Location = New System.Drawing.Point(662, 67)
        txtDF001828.Name = "txtDF001828"
        txtDF001828.Size = New System.Drawing.Size(98, 20)
        txtDF001828.TabIndex = 26
        txtDF001828.Text = "0,00"
        txtDF001828.Value = 0.0R
        txtDF001828.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001828.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label528.BackColor = System.Drawing.Color.Transparent
        Label528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label528.Location = New System.Drawing.Point(659, 37)
        Label528.Name = "Label528"
        Label528.Size = New System.Drawing.Size(101, 27)
        Label528.TabIndex = 25
        Label528.Text = "828 - Erogato in anni precedenti"
        Label528.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label527.BackColor = System.Drawing.Color.Transparent
        Label527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label527.Location = New System.Drawing.Point(757, 27)
        Label527.Name = "Label527"
        Label527.Size = New System.Drawing.Size(81, 39)
        Label527.TabIndex = 27
        Label527.Text = "829 - Anno di ultima erog."
        Label527.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001829.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001829.Location = New System.Drawing.Point(775, 67)
        txtDF001829.MaxLength = 4
        txtDF001829.Name = "txtDF001829"
        txtDF001829.Size = New System.Drawing.Size(37, 20)
        txtDF001829.TabIndex = 28
        txtDF001829.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001829.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label526.BackColor = System.Drawing.Color.Transparent
        Label526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label526.Location = New System.Drawing.Point(568, 39)
        Label526.Name = "Label526"
        Label526.Size = New System.Drawing.Size(88, 27)
        Label526.TabIndex = 22
        Label526.Text = "826 - Rate - 827"
        Label526.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001827.DecimalDigits = 0
        txtDF001827.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001827.FormatString = "0"
        txtDF001827.Location = New System.Drawing.Point(615, 67)
        txtDF001827.Name = "txtDF001827"
        txtDF001827.Size = New System.Drawing.Size(41, 20)
        txtDF001827.TabIndex = 24
        txtDF001827.Text = "0"
        txtDF001827.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001827.Value = 0
        txtDF001827.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001827.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDF001826.DecimalDigits = 0
        txtDF001826.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001826.FormatString = "0"
        txtDF001826.Location = New System.Drawing.Point(568, 67)
        txtDF001826.Name = "txtDF001826"
        txtDF001826.Size = New System.Drawing.Size(41, 20)
        txtDF001826.TabIndex = 23
        txtDF001826.Text = "0"
        txtDF001826.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001826.Value = 0
        txtDF001826.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001826.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label525.BackColor = System.Drawing.Color.Transparent
        Label525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label525.Location = New System.Drawing.Point(525, 37)
        Label525.Name = "Label525"
        Label525.Size = New System.Drawing.Size(37, 27)
        Label525.TabIndex = 20
        Label525.Text = "825 - Titolo"
        Label525.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001825.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001825.Location = New System.Drawing.Point(525, 67)
        txtDF001825.MaxLength = 1
        txtDF001825.Name = "txtDF001825"
        txtDF001825.Size = New System.Drawing.Size(37, 20)
        txtDF001825.TabIndex = 21
        txtDF001825.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001825.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDF001824.DecimalDigits = 2
        txtDF001824.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001824.Location = New System.Drawing.Point(370, 67)
        txtDF001824.Name = "txtDF001824"
        txtDF001824.Size = New System.Drawing.Size(149, 20)
        txtDF001824.TabIndex = 19
        txtDF001824.Text = "0,00"
        txtDF001824.Value = 0.0R
        txtDF001824.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001824.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label524.BackColor = System.Drawing.Color.Transparent
        Label524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label524.Location = New System.Drawing.Point(367, 37)
        Label524.Name = "Label524"
        Label524.Size = New System.Drawing.Size(152, 27)
        Label524.TabIndex = 18
        Label524.Text = "824 - Ammontare erogato nel 2015"
        Label524.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label523.BackColor = System.Drawing.Color.Transparent
        Label523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label523.Location = New System.Drawing.Point(326, 52)
        Label523.Name = "Label523"
        Label523.Size = New System.Drawing.Size(41, 14)
        Label523.TabIndex = 16
        Label523.Text = "%"
        Label523.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001823.DecimalDigits = 3
        txtDF001823.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001823.Location = New System.Drawing.Point(316, 67)
        txtDF001823.Name = "txtDF001823"
        txtDF001823.Size = New System.Drawing.Size(48, 20)
        txtDF001823.TabIndex = 17
        txtDF001823.Text = "0,000"
        txtDF001823.Value = 0.0R
        txtDF001823.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDF001823.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label520.BackColor = System.Drawing.Color.Transparent
        Label520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label520.Location = New System.Drawing.Point(269, 52)
        Label520.Name = "Label520"
        Label520.Size = New System.Drawing.Size(41, 14)
        Label520.TabIndex = 14
        Label520.Text = "mesi"
        Label520.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001B22.DecimalDigits = 0
        txtDF001B22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001B22.FormatString = "0"
        txtDF001B22.Location = New System.Drawing.Point(269, 67)
        txtDF001B22.Name = "txtDF001B22"
        txtDF001B22.Size = New System.Drawing.Size(41, 20)
        txtDF001B22.TabIndex = 15
        txtDF001B22.Text = "0"
        txtDF001B22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001B22.Value = 0
        txtDF001B22.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDF001A22.DecimalDigits = 0
        txtDF001A22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001A22.FormatString = "0"
        txtDF001A22.Location = New System.Drawing.Point(222, 67)
        txtDF001A22.Name = "txtDF001A22"
        txtDF001A22.Size = New System.Drawing.Size(41, 20)
        txtDF001A22.TabIndex = 13
        txtDF001A22.Text = "0"
        txtDF001A22.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001A22.Value = 0
        txtDF001A22.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A22.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label521.BackColor = System.Drawing.Color.Transparent
        Label521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label521.Location = New System.Drawing.Point(222, 52)
        Label521.Name = "Label521"
        Label521.Size = New System.Drawing.Size(41, 14)
        Label521.TabIndex = 12
        Label521.Text = "anni"
        Label521.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label522.BackColor = System.Drawing.Color.Transparent
        Label522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label522.Location = New System.Drawing.Point(219, 37)
        Label522.Name = "Label522"
        Label522.Size = New System.Drawing.Size(148, 15)
        Label522.TabIndex = 11
        Label522.Text = "822 - Tempo parziale - 823"
        Label522.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label514.BackColor = System.Drawing.Color.Transparent
        Label514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label514.Location = New System.Drawing.Point(156, 52)
        Label514.Name = "Label514"
        Label514.Size = New System.Drawing.Size(41, 14)
        Label514.TabIndex = 9
        Label514.Text = "mesi"
        Label514.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001B21.DecimalDigits = 0
        txtDF001B21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001B21.FormatString = "0"
        txtDF001B21.Location = New System.Drawing.Point(156, 67)
        txtDF001B21.Name = "txtDF001B21"
        txtDF001B21.Size = New System.Drawing.Size(41, 20)
        txtDF001B21.TabIndex = 10
        txtDF001B21.Text = "0"
        txtDF001B21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001B21.Value = 0
        txtDF001B21.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDF001A21.DecimalDigits = 0
        txtDF001A21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001A21.FormatString = "0"
        txtDF001A21.Location = New System.Drawing.Point(109, 67)
        txtDF001A21.Name = "txtDF001A21"
        txtDF001A21.Size = New System.Drawing.Size(41, 20)
        txtDF001A21.TabIndex = 8
        txtDF001A21.Text = "0"
        txtDF001A21.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001A21.Value = 0
        txtDF001A21.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A21.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label515.BackColor = System.Drawing.Color.Transparent
        Label515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label515.Location = New System.Drawing.Point(109, 52)
        Label515.Name = "Label515"
        Label515.Size = New System.Drawing.Size(41, 14)
        Label515.TabIndex = 7
        Label515.Text = "anni"
        Label515.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label516.BackColor = System.Drawing.Color.Transparent
        Label516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label516.Location = New System.Drawing.Point(106, 25)
        Label516.Name = "Label516"
        Label516.Size = New System.Drawing.Size(91, 27)
        Label516.TabIndex = 6
        Label516.Text = "821 - Periodo convenzionale"
        Label516.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label505.BackColor = System.Drawing.Color.Transparent
        Label505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label505.Location = New System.Drawing.Point(59, 52)
        Label505.Name = "Label505"
        Label505.Size = New System.Drawing.Size(41, 14)
        Label505.TabIndex = 4
        Label505.Text = "mesi"
        Label505.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        txtDF001B20.DecimalDigits = 0
        txtDF001B20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001B20.FormatString = "0"
        txtDF001B20.Location = New System.Drawing.Point(59, 67)
        txtDF001B20.Name = "txtDF001B20"
        txtDF001B20.Size = New System.Drawing.Size(41, 20)
        txtDF001B20.TabIndex = 5
        txtDF001B20.Text = "0"
        txtDF001B20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001B20.Value = 0
        txtDF001B20.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        txtDF001A20.DecimalDigits = 0
        txtDF001A20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001A20.FormatString = "0"
        txtDF001A20.Location = New System.Drawing.Point(12, 67)
        txtDF001A20.Name = "txtDF001A20"
        txtDF001A20.Size = New System.Drawing.Size(41, 20)
        txtDF001A20.TabIndex = 3
        txtDF001A20.Text = "0"
        txtDF001A20.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        txtDF001A20.Value = 0
        txtDF001A20.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A20.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Label506.BackColor = System.Drawing.Color.Transparent
        Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label506.Location = New System.Drawing.Point(12, 52)
        Label506.Name = "Label506"
        Label506.Size = New System.Drawing.Size(41, 14)
        Label506.TabIndex = 2
        Label506.Text = "anni"
        Label506.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label507.BackColor = System.Drawing.Color.Transparent
        Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label507.Location = New System.Drawing.Point(9, 25)
        Label507.Name = "Label507"
        Label507.Size = New System.Drawing.Size(91, 27)
        Label507.TabIndex = 1
        Label507.Text = "820 - Periodo di commisurazione"
        Label507.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label503.Location = New System.Drawing.Point(15, 8)
        Label503.Name = "Label503"
        Label503.Size = New System.Drawing.Size(797, 13)
        Label503.TabIndex = 0
        Label503.Text = resources.GetString("Label503.Text")
        Label503.TextAlign = System.Drawing.ContentAlignment.TopCenter
        UiGroupBox11.BackColor = System.Drawing.Color.Transparent
        UiGroupBox11.Controls.Add(Label502)
        UiGroupBox11.Controls.Add(txtDF001819)
        UiGroupBox11.Controls.Add(chkDF001818)
        UiGroupBox11.Controls.Add(txtDF001817)
        UiGroupBox11.Controls.Add(Label501)
        UiGroupBox11.Controls.Add(txtDF001816)
        UiGroupBox11.Controls.Add(Label500)
        UiGroupBox11.Controls.Add(Label264)
        UiGroupBox11.Controls.Add(Label499)
        UiGroupBox11.Controls.Add(txtDF001815)
        UiGroupBox11.Controls.Add(txtDF001814)
        UiGroupBox11.Location = New System.Drawing.Point(7, 183)
        UiGroupBox11.Name = "UiGroupBox11"
        UiGroupBox11.Size = New System.Drawing.Size(844, 66)
        UiGroupBox11.TabIndex = 1
        UiGroupBox11.Text = "DATI RELATIVI AL RAPPORTO DI LAVORO"
        UiGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Label502.Location = New System.Drawing.Point(587, 12)
        Label502.Name = "Label502"
        Label502.Size = New System.Drawing.Size(160, 27)
        Label502.TabIndex = 9
        Label502.Text = "819 - Operazioni straordinarie (codice fiscale del sostituto)"
        txtDF001819.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    End Sub

End Class
