Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UiComboBoxItem1 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem2 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem3 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem4 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        '
        'cmbDB001486
        '
        Me.cmbDB001486.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001486.TabIndex = 13
        Me.cmbDB001486.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001485
        '
        Me.txtDB001485.DecimalDigits = 2
        Me.txtDB001485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001485.Location = New System.Drawing.Point(75, 83)
        Me.txtDB001485.Name = "txtDB001485"
        Me.txtDB001485.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001485.TabIndex = 11
        Me.txtDB001485.Text = "0,00"
        Me.txtDB001485.Value = CType(0.0R, Double)
        Me.txtDB001485.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001485.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label433
        '
        Me.Label433.BackColor = System.Drawing.Color.Transparent
        Me.Label433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(97, 68)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(127, 14)
        Me.Label433.TabIndex = 10
        Me.Label433.Text = "485 - Redditi"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label432
        '
        Me.Label432.BackColor = System.Drawing.Color.Transparent
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(11, 68)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(80, 14)
        Me.Label432.TabIndex = 8
        Me.Label432.Text = "484 - Causale"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001484
        '
        Me.cmbDB001484.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem1.FormatStyle.Alpha = 0
        UiComboBoxItem1.IsSeparator = False
        UiComboBoxItem1.Text = ""
        UiComboBoxItem1.Value = 0
        UiComboBoxItem2.FormatStyle.Alpha = 0
        UiComboBoxItem2.IsSeparator = False
        UiComboBoxItem2.Text = "2"
        UiComboBoxItem2.Value = 2
        UiComboBoxItem3.FormatStyle.Alpha = 0
        UiComboBoxItem3.IsSeparator = False
        UiComboBoxItem3.Text = "3"
        UiComboBoxItem3.Value = 3
        UiComboBoxItem4.FormatStyle.Alpha = 0
        UiComboBoxItem4.IsSeparator = False
        UiComboBoxItem4.Text = "4"
        UiComboBoxItem4.Value = 4
        Me.cmbDB001484.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem1, UiComboBoxItem2, UiComboBoxItem3, UiComboBoxItem4})
        Me.cmbDB001484.Location = New System.Drawing.Point(24, 83)
        Me.cmbDB001484.Name = "cmbDB001484"
        Me.cmbDB001484.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001484.TabIndex = 9
        Me.cmbDB001484.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001501
        '
        Me.txtDB001501.DecimalDigits = 2
        Me.txtDB001501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001501.Location = New System.Drawing.Point(703, 195)
        Me.txtDB001501.Name = "txtDB001501"
        Me.txtDB001501.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001501.TabIndex = 40
        Me.txtDB001501.Text = "0,00"
        Me.txtDB001501.Value = CType(0.0R, Double)
        Me.txtDB001501.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001501.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(687, 156)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(145, 36)
        Me.Label166.TabIndex = 39
        Me.Label166.Text = "501 - Totale addizionale regionale dell’irpef sospesa"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001500
        '
        Me.txtDB001500.DecimalDigits = 2
        Me.txtDB001500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001500.Location = New System.Drawing.Point(563, 195)
        Me.txtDB001500.Name = "txtDB001500"
        Me.txtDB001500.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001500.TabIndex = 38
        Me.txtDB001500.Text = "0,00"
        Me.txtDB001500.Value = CType(0.0R, Double)
        Me.txtDB001500.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001500.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(542, 156)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(149, 36)
        Me.Label165.TabIndex = 37
        Me.Label165.Text = "500 - Totale ritenute irpef sospese"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001499
        '
        Me.txtDB001499.DecimalDigits = 2
        Me.txtDB001499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001499.Location = New System.Drawing.Point(413, 195)
        Me.txtDB001499.Name = "txtDB001499"
        Me.txtDB001499.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001499.TabIndex = 36
        Me.txtDB001499.Text = "0,00"
        Me.txtDB001499.Value = CType(0.0R, Double)
        Me.txtDB001499.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001499.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(407, 156)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(124, 36)
        Me.Label164.TabIndex = 35
        Me.Label164.Text = "499 - Addizionale regionale all’Irpef"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(6, 143)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(797, 13)
        Me.Label160.TabIndex = 28
        Me.Label160.Text = resources.GetString("Label160.Text")
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001498
        '
        Me.txtDB001498.DecimalDigits = 2
        Me.txtDB001498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001498.Location = New System.Drawing.Point(281, 195)
        Me.txtDB001498.Name = "txtDB001498"
        Me.txtDB001498.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001498.TabIndex = 34
        Me.txtDB001498.Text = "0,00"
        Me.txtDB001498.Value = CType(0.0R, Double)
        Me.txtDB001498.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001498.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(278, 156)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(100, 36)
        Me.Label161.TabIndex = 33
        Me.Label161.Text = "498 - Ritenute Irpef"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001497
        '
        Me.txtDB001497.DecimalDigits = 2
        Me.txtDB001497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001497.Location = New System.Drawing.Point(149, 195)
        Me.txtDB001497.Name = "txtDB001497"
        Me.txtDB001497.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001497.TabIndex = 32
        Me.txtDB001497.Text = "0,00"
        Me.txtDB001497.Value = CType(0.0R, Double)
        Me.txtDB001497.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001497.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(146, 156)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(109, 36)
        Me.Label162.TabIndex = 31
        Me.Label162.Text = "497 - Quota imponibile"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001496
        '
        Me.txtDB001496.DecimalDigits = 2
        Me.txtDB001496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001496.Location = New System.Drawing.Point(12, 195)
        Me.txtDB001496.Name = "txtDB001496"
        Me.txtDB001496.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001496.TabIndex = 30
        Me.txtDB001496.Text = "0,00"
        Me.txtDB001496.Value = CType(0.0R, Double)
        Me.txtDB001496.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001496.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(9, 156)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(100, 36)
        Me.Label163.TabIndex = 29
        Me.Label163.Text = "496 - Quota esente"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(6, 16)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(462, 13)
        Me.Label156.TabIndex = 0
        Me.Label156.Text = "                  REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA   " & _
            "               "
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001483
        '
        Me.txtDB001483.DecimalDigits = 2
        Me.txtDB001483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001483.Location = New System.Drawing.Point(319, 46)
        Me.txtDB001483.Name = "txtDB001483"
        Me.txtDB001483.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001483.TabIndex = 6
        Me.txtDB001483.Text = "0,00"
        Me.txtDB001483.Value = CType(0.0R, Double)
        Me.txtDB001483.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001483.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(316, 29)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(152, 14)
        Me.Label157.TabIndex = 5
        Me.Label157.Text = "483 - Tot rit. Irpef sospese"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001482
        '
        Me.txtDB001482.DecimalDigits = 2
        Me.txtDB001482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001482.Location = New System.Drawing.Point(164, 46)
        Me.txtDB001482.Name = "txtDB001482"
        Me.txtDB001482.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001482.TabIndex = 4
        Me.txtDB001482.Text = "0,00"
        Me.txtDB001482.Value = CType(0.0R, Double)
        Me.txtDB001482.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001482.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(161, 29)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(152, 14)
        Me.Label158.TabIndex = 3
        Me.Label158.Text = "482 - Totale ritenute Irpef"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001481
        '
        Me.txtDB001481.DecimalDigits = 2
        Me.txtDB001481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001481.Location = New System.Drawing.Point(9, 46)
        Me.txtDB001481.Name = "txtDB001481"
        Me.txtDB001481.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001481.TabIndex = 2
        Me.txtDB001481.Text = "0,00"
        Me.txtDB001481.Value = CType(0.0R, Double)
        Me.txtDB001481.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001481.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(6, 29)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(152, 14)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "481 - Totale redditi"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG7
        '
        Me.UiTabPageG7.Controls.Add(Me.UiGroupBox30)
        Me.UiTabPageG7.Key = "UiTabPageG7"
        Me.UiTabPageG7.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG7.Name = "UiTabPageG7"
        Me.UiTabPageG7.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG7.TabStop = True
        Me.UiTabPageG7.Text = "DATI FISCALI pag.7"
        '
        'UiGroupBox30
        '
        Me.UiGroupBox30.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox30.Controls.Add(Me.Label450)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001522)
        Me.UiGroupBox30.Controls.Add(Me.Label449)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001521)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001520)
        Me.UiGroupBox30.Controls.Add(Me.Label448)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001519)
        Me.UiGroupBox30.Controls.Add(Me.Label447)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001518)
        Me.UiGroupBox30.Controls.Add(Me.Label446)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001517)
        Me.UiGroupBox30.Controls.Add(Me.Label445)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001516)
        Me.UiGroupBox30.Controls.Add(Me.Label444)
        Me.UiGroupBox30.Controls.Add(Me.Label443)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001515)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001514)
        Me.UiGroupBox30.Controls.Add(Me.Label167)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001513)
        Me.UiGroupBox30.Controls.Add(Me.Label168)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001512)
        Me.UiGroupBox30.Controls.Add(Me.Label169)
        Me.UiGroupBox30.Controls.Add(Me.txtDB001511)
        Me.UiGroupBox30.Controls.Add(Me.Label170)
        Me.UiGroupBox30.Location = New System.Drawing.Point(3, 7)
        Me.UiGroupBox30.Name = "UiGroupBox30"
        Me.UiGroupBox30.Size = New System.Drawing.Size(848, 200)
        Me.UiGroupBox30.TabIndex = 0
        Me.UiGroupBox30.Text = "COMPENSI RELATIVI AGLI ANNI PRECEDENTI SOGGETTI A TASSAZIONE SEPARATA (da non ind" & _
    "icare nella dichiarazione dei redditi)"
        Me.UiGroupBox30.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(471, 160)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(159, 13)
        Me.Label450.TabIndex = 22
        Me.Label450.Text = "522 - Codice fiscale del sostituto"
        '
        'txtDB001522
        '
        Me.txtDB001522.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001522.Location = New System.Drawing.Point(474, 176)
        Me.txtDB001522.MaxLength = 16
        Me.txtDB001522.Name = "txtDB001522"
        Me.txtDB001522.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001522.TabIndex = 23
        Me.txtDB001522.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.Transparent
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(336, 147)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(112, 26)
        Me.Label449.TabIndex = 20
        Me.Label449.Text = "521 - Periodo d’imposta"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001521
        '
        Me.txtDB001521.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001521.Location = New System.Drawing.Point(373, 176)
        Me.txtDB001521.MaxLength = 4
        Me.txtDB001521.Name = "txtDB001521"
        Me.txtDB001521.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001521.TabIndex = 21
        Me.txtDB001521.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001520
        '
        Me.txtDB001520.DecimalDigits = 2
        Me.txtDB001520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001520.Location = New System.Drawing.Point(164, 176)
        Me.txtDB001520.Name = "txtDB001520"
        Me.txtDB001520.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001520.TabIndex = 19
        Me.txtDB001520.Text = "0,00"
        Me.txtDB001520.Value = CType(0.0R, Double)
        Me.txtDB001520.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001520.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.Transparent
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(161, 147)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(152, 26)
        Me.Label448.TabIndex = 18
        Me.Label448.Text = "520 - Detrazioni (Art. 21, comma 4, del T.U.I.R.)"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001519
        '
        Me.txtDB001519.DecimalDigits = 2
        Me.txtDB001519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001519.Location = New System.Drawing.Point(12, 176)
        Me.txtDB001519.Name = "txtDB001519"
        Me.txtDB001519.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001519.TabIndex = 17
        Me.txtDB001519.Text = "0,00"
        Me.txtDB001519.Value = CType(0.0R, Double)
        Me.txtDB001519.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001519.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.Transparent
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(9, 147)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(152, 26)
        Me.Label447.TabIndex = 16
        Me.Label447.Text = "519 - Ritenute sospese"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001518
        '
        Me.txtDB001518.DecimalDigits = 2
        Me.txtDB001518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001518.Location = New System.Drawing.Point(474, 125)
        Me.txtDB001518.Name = "txtDB001518"
        Me.txtDB001518.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001518.TabIndex = 15
        Me.txtDB001518.Text = "0,00"
        Me.txtDB001518.Value = CType(0.0R, Double)
        Me.txtDB001518.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001518.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label446
        '
        Me.Label446.BackColor = System.Drawing.Color.Transparent
        Me.Label446.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(471, 81)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(152, 41)
        Me.Label446.TabIndex = 14
        Me.Label446.Text = "518 - Ritenute operate"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001517
        '
        Me.txtDB001517.DecimalDigits = 2
        Me.txtDB001517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001517.Location = New System.Drawing.Point(319, 125)
        Me.txtDB001517.Name = "txtDB001517"
        Me.txtDB001517.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001517.TabIndex = 13
        Me.txtDB001517.Text = "0,00"
        Me.txtDB001517.Value = CType(0.0R, Double)
        Me.txtDB001517.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001517.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.Color.Transparent
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(316, 81)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(152, 41)
        Me.Label445.TabIndex = 12
        Me.Label445.Text = "517 - Compensi arretrati per i quali non è possibile fruire delle detrazioni"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001516
        '
        Me.txtDB001516.DecimalDigits = 2
        Me.txtDB001516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001516.Location = New System.Drawing.Point(164, 125)
        Me.txtDB001516.Name = "txtDB001516"
        Me.txtDB001516.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001516.TabIndex = 11
        Me.txtDB001516.Text = "0,00"
        Me.txtDB001516.Value = CType(0.0R, Double)
        Me.txtDB001516.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001516.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label444
        '
        Me.Label444.BackColor = System.Drawing.Color.Transparent
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(161, 81)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(152, 41)
        Me.Label444.TabIndex = 10
        Me.Label444.Text = "516 - Compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.Color.Transparent
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(22, 96)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(112, 26)
        Me.Label443.TabIndex = 8
        Me.Label443.Text = "515 - Anno apertura successione"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001515
        '
        Me.txtDB001515.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001515.Location = New System.Drawing.Point(59, 125)
        Me.txtDB001515.MaxLength = 4
        Me.txtDB001515.Name = "txtDB001515"
        Me.txtDB001515.Size = New System.Drawing.Size(36, 20)
        Me.txtDB001515.TabIndex = 9
        Me.txtDB001515.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001514
        '
        Me.txtDB001514.DecimalDigits = 2
        Me.txtDB001514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001514.Location = New System.Drawing.Point(474, 60)
        Me.txtDB001514.Name = "txtDB001514"
        Me.txtDB001514.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001514.TabIndex = 7
        Me.txtDB001514.Text = "0,00"
        Me.txtDB001514.Value = CType(0.0R, Double)
        Me.txtDB001514.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001514.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(471, 16)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(152, 41)
        Me.Label167.TabIndex = 6
        Me.Label167.Text = "514 - Totale ritenute sospese"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001513
        '
        Me.txtDB001513.DecimalDigits = 2
        Me.txtDB001513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001513.Location = New System.Drawing.Point(319, 60)
        Me.txtDB001513.Name = "txtDB001513"
        Me.txtDB001513.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001513.TabIndex = 5
        Me.txtDB001513.Text = "0,00"
        Me.txtDB001513.Value = CType(0.0R, Double)
        Me.txtDB001513.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001513.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(316, 16)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(152, 41)
        Me.Label168.TabIndex = 4
        Me.Label168.Text = "513 - Totale ritenute operate"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001512
        '
        Me.txtDB001512.DecimalDigits = 2
        Me.txtDB001512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001512.Location = New System.Drawing.Point(164, 60)
        Me.txtDB001512.Name = "txtDB001512"
        Me.txtDB001512.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001512.TabIndex = 3
        Me.txtDB001512.Text = "0,00"
        Me.txtDB001512.Value = CType(0.0R, Double)
        Me.txtDB001512.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001512.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(161, 16)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(152, 41)
        Me.Label169.TabIndex = 2
        Me.Label169.Text = "512 - Totale compensi arretrati per i quali non è possibile fruire delle detrazion" & _
    "i"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001511
        '
        Me.txtDB001511.DecimalDigits = 2
        Me.txtDB001511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001511.Location = New System.Drawing.Point(9, 60)
        Me.txtDB001511.Name = "txtDB001511"
        Me.txtDB001511.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001511.TabIndex = 1
        Me.txtDB001511.Text = "0,00"
        Me.txtDB001511.Value = CType(0.0R, Double)
        Me.txtDB001511.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001511.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(6, 16)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(152, 41)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "511 - Totale compensi arretrati per i quali è possibile fruire delle detrazioni"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG8
        '
        Me.UiTabPageG8.Controls.Add(Me.UiGroupBox15)
        Me.UiTabPageG8.Controls.Add(Me.UiGroupBox10)
        Me.UiTabPageG8.Key = "UiTabPageG8"
        Me.UiTabPageG8.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG8.Name = "UiTabPageG8"
        Me.UiTabPageG8.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG8.TabStop = True
        Me.UiTabPageG8.Text = "DATI FISCALI pag.8"
        '
        'UiGroupBox15
        '
        Me.UiGroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox15.Controls.Add(Me.chkDB001572)
        Me.UiGroupBox15.Controls.Add(Me.Label460)
        Me.UiGroupBox15.Controls.Add(Me.txtDB001571)
        Me.UiGroupBox15.Location = New System.Drawing.Point(7, 435)
        Me.UiGroupBox15.Name = "UiGroupBox15"
        Me.UiGroupBox15.Size = New System.Drawing.Size(834, 57)
        Me.UiGroupBox15.TabIndex = 1
        Me.UiGroupBox15.Text = "CASI PARTICOLARI OPERAZIONI STRAORDINARIE"
        Me.UiGroupBox15.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkDB001572
        '
        Me.chkDB001572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001572.Location = New System.Drawing.Point(176, 31)
        Me.chkDB001572.Name = "chkDB001572"
        Me.chkDB001572.Size = New System.Drawing.Size(144, 20)
        Me.chkDB001572.TabIndex = 2
        Me.chkDB001572.Text = "572 - Vedere istruzioni"
        Me.chkDB001572.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(10, 13)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(100, 13)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "571 - Codice fiscale"
        '
        'txtDB001571
        '
        Me.txtDB001571.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001571.Location = New System.Drawing.Point(9, 31)
        Me.txtDB001571.MaxLength = 16
        Me.txtDB001571.Name = "txtDB001571"
        Me.txtDB001571.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001571.TabIndex = 1
        Me.txtDB001571.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox10
        '
        Me.UiGroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox10.Controls.Add(Me.txtDB001566)
        Me.UiGroupBox10.Controls.Add(Me.Label459)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001565)
        Me.UiGroupBox10.Controls.Add(Me.Label458)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001554)
        Me.UiGroupBox10.Controls.Add(Me.Label495)
        Me.UiGroupBox10.Controls.Add(Me.Label496)
        Me.UiGroupBox10.Controls.Add(Me.cmbDB001553)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001552)
        Me.UiGroupBox10.Controls.Add(Me.Label497)
        Me.UiGroupBox10.Controls.Add(Me.Label498)
        Me.UiGroupBox10.Controls.Add(Me.cmbDB001551)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001550)
        Me.UiGroupBox10.Controls.Add(Me.Label494)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001549)
        Me.UiGroupBox10.Controls.Add(Me.Label493)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001540)
        Me.UiGroupBox10.Controls.Add(Me.Label492)
        Me.UiGroupBox10.Controls.Add(Me.Label491)
        Me.UiGroupBox10.Controls.Add(Me.cmbDB001537)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001532)
        Me.UiGroupBox10.Controls.Add(Me.Label452)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001564)
        Me.UiGroupBox10.Controls.Add(Me.Label453)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001563)
        Me.UiGroupBox10.Controls.Add(Me.Label454)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001562)
        Me.UiGroupBox10.Controls.Add(Me.Label455)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001561)
        Me.UiGroupBox10.Controls.Add(Me.Label456)
        Me.UiGroupBox10.Controls.Add(Me.Label457)
        Me.UiGroupBox10.Controls.Add(Me.Label461)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001546)
        Me.UiGroupBox10.Controls.Add(Me.Label462)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001545)
        Me.UiGroupBox10.Controls.Add(Me.Label463)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001544)
        Me.UiGroupBox10.Controls.Add(Me.Label464)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001548)
        Me.UiGroupBox10.Controls.Add(Me.Label465)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001543)
        Me.UiGroupBox10.Controls.Add(Me.Label466)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001547)
        Me.UiGroupBox10.Controls.Add(Me.Label467)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001542)
        Me.UiGroupBox10.Controls.Add(Me.Label468)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001541)
        Me.UiGroupBox10.Controls.Add(Me.Label469)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001539)
        Me.UiGroupBox10.Controls.Add(Me.Label470)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001538)
        Me.UiGroupBox10.Controls.Add(Me.Label471)
        Me.UiGroupBox10.Controls.Add(Me.Label472)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001536)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001535)
        Me.UiGroupBox10.Controls.Add(Me.Label473)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001534)
        Me.UiGroupBox10.Controls.Add(Me.Label474)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001533)
        Me.UiGroupBox10.Controls.Add(Me.Label475)
        Me.UiGroupBox10.Controls.Add(Me.txtDB001531)
        Me.UiGroupBox10.Controls.Add(Me.Label476)
        Me.UiGroupBox10.Controls.Add(Me.Label477)
        Me.UiGroupBox10.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox10.Name = "UiGroupBox10"
        Me.UiGroupBox10.Size = New System.Drawing.Size(834, 426)
        Me.UiGroupBox10.TabIndex = 0
        Me.UiGroupBox10.Text = "DATI RELATIVI AI CONGUAGLI"
        Me.UiGroupBox10.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001566
        '
        Me.txtDB001566.DecimalDigits = 2
        Me.txtDB001566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001566.Location = New System.Drawing.Point(634, 394)
        Me.txtDB001566.Name = "txtDB001566"
        Me.txtDB001566.Size = New System.Drawing.Size(119, 20)
        Me.txtDB001566.TabIndex = 62
        Me.txtDB001566.Text = "0,00"
        Me.txtDB001566.Value = CType(0.0R, Double)
        Me.txtDB001566.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001566.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label459
        '
        Me.Label459.BackColor = System.Drawing.Color.Transparent
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(631, 364)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(122, 27)
        Me.Label459.TabIndex = 61
        Me.Label459.Text = "566 - Addizionale reg. all’Irpef sospesa"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001565
        '
        Me.txtDB001565.DecimalDigits = 2
        Me.txtDB001565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001565.Location = New System.Drawing.Point(509, 394)
        Me.txtDB001565.Name = "txtDB001565"
        Me.txtDB001565.Size = New System.Drawing.Size(119, 20)
        Me.txtDB001565.TabIndex = 60
        Me.txtDB001565.Text = "0,00"
        Me.txtDB001565.Value = CType(0.0R, Double)
        Me.txtDB001565.ValueType = Janus.Windows.GridEX.NumericEditValueType.CurrencyText
        Me.txtDB001565.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label458
        '
        Me.Label458.BackColor = System.Drawing.Color.Transparent
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(506, 364)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(122, 27)
        Me.Label458.TabIndex = 59
        Me.Label458.Text = "565 - Ritenute Irpef sospese"
    End Sub

End Class
