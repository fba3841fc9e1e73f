Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim UIComboBoxItem10 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem11 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem12 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        '
        'txtDB001031
        '
        Me.txtDB001031.Name = "txtDB001031"
        Me.txtDB001031.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001031.TabIndex = 22
        Me.txtDB001031.Text = "0,00"
        Me.txtDB001031.Value = 0R
        Me.txtDB001031.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(161, 134)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(152, 34)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "31 - Addizionale regionale all’Irpef sospesa"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001030
        '
        Me.txtDB001030.DecimalDigits = 2
        Me.txtDB001030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001030.Location = New System.Drawing.Point(9, 171)
        Me.txtDB001030.Name = "txtDB001030"
        Me.txtDB001030.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001030.TabIndex = 20
        Me.txtDB001030.Text = "0,00"
        Me.txtDB001030.Value = 0R
        Me.txtDB001030.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 134)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 34)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "30 - Ritenute Irpef sospese"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001027
        '
        Me.txtDB001027.DecimalDigits = 2
        Me.txtDB001027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001027.Location = New System.Drawing.Point(322, 111)
        Me.txtDB001027.Name = "txtDB001027"
        Me.txtDB001027.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001027.TabIndex = 14
        Me.txtDB001027.Text = "0,00"
        Me.txtDB001027.Value = 0R
        Me.txtDB001027.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(319, 92)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 16)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "27 - Saldo 2015"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001026
        '
        Me.txtDB001026.DecimalDigits = 2
        Me.txtDB001026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001026.Location = New System.Drawing.Point(167, 111)
        Me.txtDB001026.Name = "txtDB001026"
        Me.txtDB001026.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001026.TabIndex = 12
        Me.txtDB001026.Text = "0,00"
        Me.txtDB001026.Value = 0R
        Me.txtDB001026.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001026.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(164, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 16)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "26 - Acconto 2015"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001025
        '
        Me.txtDB001025.DecimalDigits = 2
        Me.txtDB001025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001025.Location = New System.Drawing.Point(12, 111)
        Me.txtDB001025.Name = "txtDB001025"
        Me.txtDB001025.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001025.TabIndex = 10
        Me.txtDB001025.Text = "0,00"
        Me.txtDB001025.Value = 0R
        Me.txtDB001025.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001025.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(9, 92)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "25 - Saldo 2014"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001022
        '
        Me.txtDB001022.DecimalDigits = 2
        Me.txtDB001022.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001022.Location = New System.Drawing.Point(164, 51)
        Me.txtDB001022.Name = "txtDB001022"
        Me.txtDB001022.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001022.TabIndex = 3
        Me.txtDB001022.Text = "0,00"
        Me.txtDB001022.Value = 0R
        Me.txtDB001022.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(161, 14)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 34)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "22 - Addizionale regionale all’Irpef"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001021
        '
        Me.txtDB001021.DecimalDigits = 2
        Me.txtDB001021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001021.Location = New System.Drawing.Point(9, 51)
        Me.txtDB001021.Name = "txtDB001021"
        Me.txtDB001021.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001021.TabIndex = 1
        Me.txtDB001021.Text = "0,00"
        Me.txtDB001021.Value = 0R
        Me.txtDB001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(162, 34)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "21 - Ritenute Irpef"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox7.Controls.Add(Me.Label315)
        Me.UiGroupBox7.Controls.Add(Me.cmbDB001011)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001002)
        Me.UiGroupBox7.Controls.Add(Me.Label31)
        Me.UiGroupBox7.Controls.Add(Me.chkDB001010)
        Me.UiGroupBox7.Controls.Add(Me.Label30)
        Me.UiGroupBox7.Controls.Add(Me.Label29)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001009)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001008)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001007)
        Me.UiGroupBox7.Controls.Add(Me.Label28)
        Me.UiGroupBox7.Controls.Add(Me.Label27)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001006)
        Me.UiGroupBox7.Controls.Add(Me.Label26)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001005)
        Me.UiGroupBox7.Controls.Add(Me.Label25)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001004)
        Me.UiGroupBox7.Controls.Add(Me.Label24)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001003)
        Me.UiGroupBox7.Controls.Add(Me.Label23)
        Me.UiGroupBox7.Controls.Add(Me.Label22)
        Me.UiGroupBox7.Controls.Add(Me.txtDB001001)
        Me.UiGroupBox7.Controls.Add(Me.Label21)
        Me.UiGroupBox7.Location = New System.Drawing.Point(7, 59)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Size = New System.Drawing.Size(844, 135)
        Me.UiGroupBox7.TabIndex = 1
        Me.UiGroupBox7.Text = "REDDITI"
        Me.UiGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(635, 92)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(118, 15)
        Me.Label315.TabIndex = 21
        Me.Label315.Text = "11 - Periodi particolari"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001011
        '
        Me.cmbDB001011.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem10.FormatStyle.Alpha = 0
        UIComboBoxItem10.IsSeparator = False
        UIComboBoxItem10.Text = ""
        UIComboBoxItem10.Value = 0
        UIComboBoxItem11.FormatStyle.Alpha = 0
        UIComboBoxItem11.IsSeparator = False
        UIComboBoxItem11.Text = "1"
        UIComboBoxItem11.Value = 1
        UIComboBoxItem12.FormatStyle.Alpha = 0
        UIComboBoxItem12.IsSeparator = False
        UIComboBoxItem12.Text = "2"
        UIComboBoxItem12.Value = 2
        Me.cmbDB001011.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem10, UIComboBoxItem11, UIComboBoxItem12})
        Me.cmbDB001011.Location = New System.Drawing.Point(672, 112)
        Me.cmbDB001011.Name = "cmbDB001011"
        Me.cmbDB001011.Size = New System.Drawing.Size(46, 20)
        Me.cmbDB001011.TabIndex = 22
        Me.cmbDB001011.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001002
        '
        Me.txtDB001002.DecimalDigits = 2
        Me.txtDB001002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001002.Location = New System.Drawing.Point(163, 53)
        Me.txtDB001002.Name = "txtDB001002"
        Me.txtDB001002.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001002.TabIndex = 6
        Me.txtDB001002.Text = "0,00"
        Me.txtDB001002.Value = 0R
        Me.txtDB001002.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(255, 76)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(498, 15)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "                                                          RAPPORTO DI LAVORO                                                          "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001010
        '
        Me.chkDB001010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001010.Location = New System.Drawing.Point(503, 113)
        Me.chkDB001010.Name = "chkDB001010"
        Me.chkDB001010.Size = New System.Drawing.Size(126, 15)
        Me.chkDB001010.TabIndex = 20
        Me.chkDB001010.Text = "10 - In forza al 31/12"
        Me.chkDB001010.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(376, 95)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(118, 15)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "9 - Data di cessazione"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(255, 95)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(99, 15)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "8 - Data di inizio"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001009
        '
        Me.txtDB001009.Location = New System.Drawing.Point(379, 113)
        Me.txtDB001009.Mask = "00/00/0000"
        Me.txtDB001009.MaxLength = 10
        Me.txtDB001009.Name = "txtDB001009"
        Me.txtDB001009.Numeric = True
        Me.txtDB001009.Size = New System.Drawing.Size(118, 20)
        Me.txtDB001009.TabIndex = 19
        Me.txtDB001009.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001008
        '
        Me.txtDB001008.Location = New System.Drawing.Point(255, 113)
        Me.txtDB001008.Mask = "00/00/0000"
        Me.txtDB001008.MaxLength = 10
        Me.txtDB001008.Name = "txtDB001008"
        Me.txtDB001008.Numeric = True
        Me.txtDB001008.Size = New System.Drawing.Size(118, 20)
        Me.txtDB001008.TabIndex = 17
        Me.txtDB001008.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001007
        '
        Me.txtDB001007.DecimalDigits = 0
        Me.txtDB001007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001007.FormatString = "000"
        Me.txtDB001007.Location = New System.Drawing.Point(132, 113)
        Me.txtDB001007.Name = "txtDB001007"
        Me.txtDB001007.Size = New System.Drawing.Size(117, 20)
        Me.txtDB001007.TabIndex = 14
        Me.txtDB001007.Text = "000"
        Me.txtDB001007.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001007.Value = 0
        Me.txtDB001007.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(132, 95)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 15)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "7 - Pensione"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 76)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(255, 15)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Numero di giorni per i quali spettano le detrazioni"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001006
        '
        Me.txtDB001006.DecimalDigits = 0
        Me.txtDB001006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001006.FormatString = "000"
        Me.txtDB001006.Location = New System.Drawing.Point(9, 113)
        Me.txtDB001006.Name = "txtDB001006"
        Me.txtDB001006.Size = New System.Drawing.Size(117, 20)
        Me.txtDB001006.TabIndex = 12
        Me.txtDB001006.Text = "000"
        Me.txtDB001006.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001006.Value = 0
        Me.txtDB001006.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 15)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "6 - Lavoro dipendente"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001005
        '
        Me.txtDB001005.DecimalDigits = 2
        Me.txtDB001005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001005.Location = New System.Drawing.Point(629, 53)
        Me.txtDB001005.Name = "txtDB001005"
        Me.txtDB001005.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001005.TabIndex = 9
        Me.txtDB001005.Text = "0,00"
        Me.txtDB001005.Value = 0R
        Me.txtDB001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(629, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(149, 34)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "5 - Assegni periodici corrisposti dal coniuge"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001004
        '
        Me.txtDB001004.DecimalDigits = 2
        Me.txtDB001004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001004.Location = New System.Drawing.Point(474, 53)
        Me.txtDB001004.Name = "txtDB001004"
        Me.txtDB001004.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001004.TabIndex = 8
        Me.txtDB001004.Text = "0,00"
        Me.txtDB001004.Value = 0R
        Me.txtDB001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(474, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 34)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "4 - Altri redditi assimilati"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001003
        '
        Me.txtDB001003.DecimalDigits = 2
        Me.txtDB001003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001003.Location = New System.Drawing.Point(319, 53)
        Me.txtDB001003.Name = "txtDB001003"
        Me.txtDB001003.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001003.TabIndex = 7
        Me.txtDB001003.Text = "0,00"
        Me.txtDB001003.Value = 0R
        Me.txtDB001003.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001003.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(319, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(149, 34)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "3 - Redditi di pensione"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(161, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 39)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "2 - Redditi di lavoro dipendente e assimilati con contratto a tempo determinato"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001001
        '
        Me.txtDB001001.DecimalDigits = 2
        Me.txtDB001001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001001.Location = New System.Drawing.Point(9, 53)
        Me.txtDB001001.Name = "txtDB001001"
        Me.txtDB001001.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001001.TabIndex = 5
        Me.txtDB001001.Text = "0,00"
        Me.txtDB001001.Value = 0R
        Me.txtDB001001.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 39)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "1 - Redditi di lavoro dipendente e assimilati con contratto a tempo indeterminato"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox41
        '
        Me.UiGroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox41.Controls.Add(Me.cmdEliminaModuloG)
        Me.UiGroupBox41.Controls.Add(Me.cmdNuovoModuloG)
        Me.UiGroupBox41.Controls.Add(Me.udNModuliG)
        Me.UiGroupBox41.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox41.Name = "UiGroupBox41"
        Me.UiGroupBox41.Size = New System.Drawing.Size(282, 50)
        Me.UiGroupBox41.TabIndex = 0
        Me.UiGroupBox41.Text = "Numero Modulo"
        Me.UiGroupBox41.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmdEliminaModuloG
        '
        Me.cmdEliminaModuloG.Location = New System.Drawing.Point(169, 18)
        Me.cmdEliminaModuloG.Name = "cmdEliminaModuloG"
        Me.cmdEliminaModuloG.Size = New System.Drawing.Size(91, 21)
        Me.cmdEliminaModuloG.TabIndex = 2
        Me.cmdEliminaModuloG.Text = "Elimina modulo"
        Me.cmdEliminaModuloG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdNuovoModuloG
        '
        Me.cmdNuovoModuloG.Location = New System.Drawing.Point(72, 18)
        Me.cmdNuovoModuloG.Name = "cmdNuovoModuloG"
        Me.cmdNuovoModuloG.Size = New System.Drawing.Size(91, 21)
        Me.cmdNuovoModuloG.TabIndex = 1
        Me.cmdNuovoModuloG.Text = "Aggiungi modulo"
        Me.cmdNuovoModuloG.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'udNModuliG
        '
        Me.udNModuliG.Location = New System.Drawing.Point(13, 19)
        Me.udNModuliG.Maximum = 1
        Me.udNModuliG.Minimum = 1
        Me.udNModuliG.Name = "udNModuliG"
        Me.udNModuliG.Size = New System.Drawing.Size(53, 20)
        Me.udNModuliG.TabIndex = 0
        Me.udNModuliG.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.udNModuliG.Value = 1
        Me.udNModuliG.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiTabPageG2
        '
        Me.UiTabPageG2.Controls.Add(Me.UiGroupBox52)
        Me.UiTabPageG2.Key = "UiTabPageG2"
        Me.UiTabPageG2.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG2.Name = "UiTabPageG2"
        Me.UiTabPageG2.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG2.TabStop = True
        Me.UiTabPageG2.Text = "DATI FISCALI pag.2"
        '
        'UiGroupBox52
        '
        Me.UiGroupBox52.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox52.Controls.Add(Me.txtDB001111)
        Me.UiGroupBox52.Controls.Add(Me.Label356)
        Me.UiGroupBox52.Controls.Add(Me.Label357)
        Me.UiGroupBox52.Controls.Add(Me.Label358)
        Me.UiGroupBox52.Controls.Add(Me.Label359)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001153)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001152)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001151)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001143)
        Me.UiGroupBox52.Controls.Add(Me.Label355)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001142)
        Me.UiGroupBox52.Controls.Add(Me.Label352)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001141)
        Me.UiGroupBox52.Controls.Add(Me.Label353)
        Me.UiGroupBox52.Controls.Add(Me.Label354)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001133)
        Me.UiGroupBox52.Controls.Add(Me.Label351)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001132)
        Me.UiGroupBox52.Controls.Add(Me.Label350)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001131)
        Me.UiGroupBox52.Controls.Add(Me.Label349)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001128)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001127)
        Me.UiGroupBox52.Controls.Add(Me.Label348)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001126)
        Me.UiGroupBox52.Controls.Add(Me.Label347)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001125)
        Me.UiGroupBox52.Controls.Add(Me.Label346)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001124)
        Me.UiGroupBox52.Controls.Add(Me.Label345)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001123)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001122)
        Me.UiGroupBox52.Controls.Add(Me.Label344)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001121)
        Me.UiGroupBox52.Controls.Add(Me.Label343)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001112)
        Me.UiGroupBox52.Controls.Add(Me.Label341)
        Me.UiGroupBox52.Controls.Add(Me.Label342)
        Me.UiGroupBox52.Controls.Add(Me.Label340)
        Me.UiGroupBox52.Controls.Add(Me.Label337)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001107)
        Me.UiGroupBox52.Controls.Add(Me.Label338)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001106)
        Me.UiGroupBox52.Controls.Add(Me.Label339)
        Me.UiGroupBox52.Controls.Add(Me.Label334)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001102)
        Me.UiGroupBox52.Controls.Add(Me.Label335)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001101)
        Me.UiGroupBox52.Controls.Add(Me.Label336)
        Me.UiGroupBox52.Controls.Add(Me.Label329)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001094)
        Me.UiGroupBox52.Controls.Add(Me.Label330)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001093)
        Me.UiGroupBox52.Controls.Add(Me.Label331)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001092)
        Me.UiGroupBox52.Controls.Add(Me.Label332)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001091)
        Me.UiGroupBox52.Controls.Add(Me.Label333)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001085)
        Me.UiGroupBox52.Controls.Add(Me.Label323)
        Me.UiGroupBox52.Controls.Add(Me.Label324)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001084)
        Me.UiGroupBox52.Controls.Add(Me.Label325)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001083)
        Me.UiGroupBox52.Controls.Add(Me.Label326)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001082)
        Me.UiGroupBox52.Controls.Add(Me.Label327)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001081)
        Me.UiGroupBox52.Controls.Add(Me.Label328)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001075)
        Me.UiGroupBox52.Controls.Add(Me.Label322)
        Me.UiGroupBox52.Controls.Add(Me.Label51)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001074)
        Me.UiGroupBox52.Controls.Add(Me.Label52)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001073)
        Me.UiGroupBox52.Controls.Add(Me.Label53)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001072)
        Me.UiGroupBox52.Controls.Add(Me.Label320)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001071)
        Me.UiGroupBox52.Controls.Add(Me.Label321)
        Me.UiGroupBox52.Controls.Add(Me.Label50)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001064)
        Me.UiGroupBox52.Controls.Add(Me.Label59)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001063)
        Me.UiGroupBox52.Controls.Add(Me.Label60)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001062)
        Me.UiGroupBox52.Controls.Add(Me.Label61)
        Me.UiGroupBox52.Controls.Add(Me.txtDB001061)
        Me.UiGroupBox52.Controls.Add(Me.Label62)
        Me.UiGroupBox52.Controls.Add(Me.chkDB001052)
        Me.UiGroupBox52.Controls.Add(Me.Label49)
        Me.UiGroupBox52.Controls.Add(Me.cmbDB001051)
        Me.UiGroupBox52.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox52.Name = "UiGroupBox52"
        Me.UiGroupBox52.Size = New System.Drawing.Size(855, 504)
        Me.UiGroupBox52.TabIndex = 0
        Me.UiGroupBox52.Text = "ASSISTENZA FISCALE 730/2015 DICHIARANTE"
        Me.UiGroupBox52.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001111
        '
        Me.txtDB001111.DecimalDigits = 2
        Me.txtDB001111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001111.Location = New System.Drawing.Point(9, 367)
        Me.txtDB001111.Name = "txtDB001111"
        Me.txtDB001111.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001111.TabIndex = 92
        Me.txtDB001111.Text = "0,00"
        Me.txtDB001111.Value = 0R
        Me.txtDB001111.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001111.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(721, 462)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(128, 15)
        Me.Label356.TabIndex = 90
        Me.Label356.Text = "153 - Comune"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(587, 462)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(128, 15)
        Me.Label357.TabIndex = 88
        Me.Label357.Text = "152 - Regione"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(450, 462)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(131, 15)
        Me.Label358.TabIndex = 86
        Me.Label358.Text = "151 - Erario"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(450, 443)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(399, 23)
        Me.Label359.TabIndex = 85
        Me.Label359.Text = "                                INTERESSI PER INCAPIENZA/RETTIFICA                              "
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001153
        '
        Me.txtDB001153.DecimalDigits = 2
        Me.txtDB001153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001153.Location = New System.Drawing.Point(720, 480)
        Me.txtDB001153.Name = "txtDB001153"
        Me.txtDB001153.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001153.TabIndex = 91
        Me.txtDB001153.Text = "0,00"
        Me.txtDB001153.Value = 0R
        Me.txtDB001153.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001153.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001152
        '
        Me.txtDB001152.DecimalDigits = 2
        Me.txtDB001152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001152.Location = New System.Drawing.Point(586, 480)
        Me.txtDB001152.Name = "txtDB001152"
        Me.txtDB001152.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001152.TabIndex = 89
        Me.txtDB001152.Text = "0,00"
        Me.txtDB001152.Value = 0R
        Me.txtDB001152.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001152.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001151
        '
        Me.txtDB001151.DecimalDigits = 2
        Me.txtDB001151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001151.Location = New System.Drawing.Point(452, 480)
        Me.txtDB001151.Name = "txtDB001151"
        Me.txtDB001151.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001151.TabIndex = 87
        Me.txtDB001151.Text = "0,00"
        Me.txtDB001151.Value = 0R
        Me.txtDB001151.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001151.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001143
        '
        Me.txtDB001143.DecimalDigits = 2
        Me.txtDB001143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001143.Location = New System.Drawing.Point(277, 480)
        Me.txtDB001143.Name = "txtDB001143"
        Me.txtDB001143.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001143.TabIndex = 84
        Me.txtDB001143.Text = "0,00"
        Me.txtDB001143.Value = 0R
        Me.txtDB001143.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001143.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(277, 462)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(128, 15)
        Me.Label355.TabIndex = 83
        Me.Label355.Text = "143 - Comune"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001142
        '
        Me.txtDB001142.DecimalDigits = 2
        Me.txtDB001142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001142.Location = New System.Drawing.Point(143, 480)
        Me.txtDB001142.Name = "txtDB001142"
        Me.txtDB001142.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001142.TabIndex = 82
        Me.txtDB001142.Text = "0,00"
        Me.txtDB001142.Value = 0R
        Me.txtDB001142.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001142.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.Color.Transparent
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(143, 462)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(128, 15)
        Me.Label352.TabIndex = 81
        Me.Label352.Text = "142 - Regione"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001141
        '
        Me.txtDB001141.DecimalDigits = 2
        Me.txtDB001141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001141.Location = New System.Drawing.Point(9, 480)
        Me.txtDB001141.Name = "txtDB001141"
        Me.txtDB001141.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001141.TabIndex = 80
        Me.txtDB001141.Text = "0,00"
        Me.txtDB001141.Value = 0R

    End Sub

End Class
