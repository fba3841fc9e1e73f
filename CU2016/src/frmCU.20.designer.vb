Partial Class frmCU
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim SuperTipSettings1 As Janus.Windows.Common.SuperTipSettings = New Janus.Windows.Common.SuperTipSettings
        '
        'txtDF001891
        '
        Me.txtDF001891.Location = New System.Drawing.Point(246, 31)
        Me.txtDF001891.Name = "txtDF001891"
        Me.txtDF001891.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001891.TabIndex = 3
        Me.txtDF001891.Text = "0,000"
        Me.txtDF001891.Value = CType(0R, Object)
        Me.txtDF001891.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001891.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001890
        '
        Me.txtDF001890.DecimalDigits = 2
        Me.txtDF001890.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001890.Location = New System.Drawing.Point(31, 31)
        Me.txtDF001890.Name = "txtDF001890"
        Me.txtDF001890.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001890.TabIndex = 1
        Me.txtDF001890.Text = "0,00"
        Me.txtDF001890.Value = CType(0R, Object)
        Me.txtDF001890.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001890.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label605
        '
        Me.Label605.BackColor = System.Drawing.Color.Transparent
        Me.Label605.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.Location = New System.Drawing.Point(0, 16)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(232, 12)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "890 - Retribuzione media biennio precedente"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox27
        '
        Me.UiGroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox27.Controls.Add(Me.chkDF001889)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001888)
        Me.UiGroupBox27.Controls.Add(Me.Label604)
        Me.UiGroupBox27.Controls.Add(Me.Label603)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001887)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001886)
        Me.UiGroupBox27.Controls.Add(Me.Label602)
        Me.UiGroupBox27.Controls.Add(Me.Label601)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001885)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001884)
        Me.UiGroupBox27.Controls.Add(Me.Label600)
        Me.UiGroupBox27.Controls.Add(Me.Label597)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001B83)
        Me.UiGroupBox27.Controls.Add(Me.txtDF001A83)
        Me.UiGroupBox27.Controls.Add(Me.Label598)
        Me.UiGroupBox27.Controls.Add(Me.Label599)
        Me.UiGroupBox27.Location = New System.Drawing.Point(7, 140)
        Me.UiGroupBox27.Name = "UiGroupBox27"
        Me.UiGroupBox27.Size = New System.Drawing.Size(851, 81)
        Me.UiGroupBox27.TabIndex = 1
        Me.UiGroupBox27.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE DAL 1/1/2001 AL 31/12/2006 EROGATE DA F" & _
            "ORME PENSIONISTICHE"
        Me.UiGroupBox27.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkDF001889
        '
        Me.chkDF001889.Location = New System.Drawing.Point(723, 41)
        Me.chkDF001889.Name = "chkDF001889"
        Me.chkDF001889.Size = New System.Drawing.Size(121, 35)
        Me.chkDF001889.TabIndex = 15
        Me.chkDF001889.Text = "889 - Vecchi iscritti a vecchi fondi"
        Me.chkDF001889.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDF001888
        '
        Me.txtDF001888.DecimalDigits = 2
        Me.txtDF001888.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001888.Location = New System.Drawing.Point(584, 57)
        Me.txtDF001888.Name = "txtDF001888"
        Me.txtDF001888.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001888.TabIndex = 14
        Me.txtDF001888.Text = "0,00"
        Me.txtDF001888.Value = CType(0R, Object)
        Me.txtDF001888.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001888.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label604
        '
        Me.Label604.BackColor = System.Drawing.Color.Transparent
        Me.Label604.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.Location = New System.Drawing.Point(581, 28)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(127, 27)
        Me.Label604.TabIndex = 13
        Me.Label604.Text = "888 - Redditi già assoggettati ad imposta"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label603
        '
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(503, 27)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(73, 29)
        Me.Label603.TabIndex = 11
        Me.Label603.Text = "887 - Anno di ultima erog."
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001887
        '
        Me.txtDF001887.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001887.Location = New System.Drawing.Point(521, 57)
        Me.txtDF001887.MaxLength = 4
        Me.txtDF001887.Name = "txtDF001887"
        Me.txtDF001887.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001887.TabIndex = 12
        Me.txtDF001887.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001887.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001886
        '
        Me.txtDF001886.DecimalDigits = 2
        Me.txtDF001886.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001886.Location = New System.Drawing.Point(381, 57)
        Me.txtDF001886.Name = "txtDF001886"
        Me.txtDF001886.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001886.TabIndex = 10
        Me.txtDF001886.Text = "0,00"
        Me.txtDF001886.Value = CType(0R, Object)
        Me.txtDF001886.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001886.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label602
        '
        Me.Label602.BackColor = System.Drawing.Color.Transparent
        Me.Label602.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(359, 27)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(145, 27)
        Me.Label602.TabIndex = 9
        Me.Label602.Text = "886 - Erogato in anni precedenti"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label601
        '
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.Location = New System.Drawing.Point(316, 27)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(37, 27)
        Me.Label601.TabIndex = 7
        Me.Label601.Text = "885 - Titolo"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001885
        '
        Me.txtDF001885.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001885.Location = New System.Drawing.Point(316, 57)
        Me.txtDF001885.MaxLength = 1
        Me.txtDF001885.Name = "txtDF001885"
        Me.txtDF001885.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001885.TabIndex = 8
        Me.txtDF001885.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001885.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001884
        '
        Me.txtDF001884.DecimalDigits = 2
        Me.txtDF001884.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001884.Location = New System.Drawing.Point(171, 57)
        Me.txtDF001884.Name = "txtDF001884"
        Me.txtDF001884.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001884.TabIndex = 6
        Me.txtDF001884.Text = "0,00"
        Me.txtDF001884.Value = CType(0R, Object)
        Me.txtDF001884.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001884.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label600
        '
        Me.Label600.BackColor = System.Drawing.Color.Transparent
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(168, 28)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(145, 27)
        Me.Label600.TabIndex = 5
        Me.Label600.Text = "884 - Ammontare erogato nel 2015"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label597
        '
        Me.Label597.BackColor = System.Drawing.Color.Transparent
        Me.Label597.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(78, 42)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(41, 14)
        Me.Label597.TabIndex = 3
        Me.Label597.Text = "mesi"
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B83
        '
        Me.txtDF001B83.DecimalDigits = 0
        Me.txtDF001B83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B83.FormatString = "0"
        Me.txtDF001B83.Location = New System.Drawing.Point(78, 57)
        Me.txtDF001B83.Name = "txtDF001B83"
        Me.txtDF001B83.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B83.TabIndex = 4
        Me.txtDF001B83.Text = "0"
        Me.txtDF001B83.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B83.Value = 0
        Me.txtDF001B83.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Short]
        Me.txtDF001B83.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A83
        '
        Me.txtDF001A83.DecimalDigits = 0
        Me.txtDF001A83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A83.FormatString = "0"
        Me.txtDF001A83.Location = New System.Drawing.Point(31, 57)
        Me.txtDF001A83.Name = "txtDF001A83"
        Me.txtDF001A83.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A83.TabIndex = 2
        Me.txtDF001A83.Text = "0"
        Me.txtDF001A83.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A83.Value = 0
        Me.txtDF001A83.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Short]
        Me.txtDF001A83.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label598
        '
        Me.Label598.BackColor = System.Drawing.Color.Transparent
        Me.Label598.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(31, 42)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(41, 14)
        Me.Label598.TabIndex = 1
        Me.Label598.Text = "anni"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label599
        '
        Me.Label599.BackColor = System.Drawing.Color.Transparent
        Me.Label599.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(6, 16)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(146, 27)
        Me.Label599.TabIndex = 0
        Me.Label599.Text = "883 - Periodo di contribuzione al 31/12/2001"
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox25
        '
        Me.UiGroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox25.Controls.Add(Me.txtDF001881)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001874)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001882)
        Me.UiGroupBox25.Controls.Add(Me.Label596)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001878)
        Me.UiGroupBox25.Controls.Add(Me.Label595)
        Me.UiGroupBox25.Controls.Add(Me.Label594)
        Me.UiGroupBox25.Controls.Add(Me.Label592)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001880)
        Me.UiGroupBox25.Controls.Add(Me.Label593)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001879)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001876)
        Me.UiGroupBox25.Controls.Add(Me.Label590)
        Me.UiGroupBox25.Controls.Add(Me.Label591)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001877)
        Me.UiGroupBox25.Controls.Add(Me.Label587)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001B75)
        Me.UiGroupBox25.Controls.Add(Me.txtDF001A75)
        Me.UiGroupBox25.Controls.Add(Me.Label588)
        Me.UiGroupBox25.Controls.Add(Me.Label589)
        Me.UiGroupBox25.Controls.Add(Me.Label562)
        Me.UiGroupBox25.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox25.Name = "UiGroupBox25"
        Me.UiGroupBox25.Size = New System.Drawing.Size(851, 131)
        Me.UiGroupBox25.TabIndex = 0
        Me.UiGroupBox25.Text = "PRESTAZIONI IN FORMA DI CAPITALE MATURATE AL 31/12/2000 EROGATE DA FORME PENSIONI" & _
            "STICHE"
        Me.UiGroupBox25.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001881
        '
        Me.txtDF001881.DecimalDigits = 0
        Me.txtDF001881.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001881.FormatString = "0"
        Me.txtDF001881.Location = New System.Drawing.Point(376, 105)
        Me.txtDF001881.Name = "txtDF001881"
        Me.txtDF001881.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001881.TabIndex = 19
        Me.txtDF001881.Text = "0"
        Me.txtDF001881.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001881.Value = 0
        Me.txtDF001881.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Short]
        Me.txtDF001881.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001874
        '
        Me.txtDF001874.DecimalDigits = 0
        Me.txtDF001874.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001874.FormatString = "0"
        Me.txtDF001874.Location = New System.Drawing.Point(9, 54)
        Me.txtDF001874.Name = "txtDF001874"
        Me.txtDF001874.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001874.TabIndex = 1
        Me.txtDF001874.Text = "0"
        Me.txtDF001874.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001874.Value = 0
        Me.txtDF001874.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Short]
        Me.txtDF001874.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001882
        '
        Me.txtDF001882.DecimalDigits = 2
        Me.txtDF001882.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001882.Location = New System.Drawing.Point(444, 105)
        Me.txtDF001882.Name = "txtDF001882"
        Me.txtDF001882.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001882.TabIndex = 0
        Me.txtDF001882.Text = "0,00"
        Me.txtDF001882.Value = CType(0R, Object)
        Me.txtDF001882.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001882.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label596
        '
        Me.Label596.BackColor = System.Drawing.Color.Transparent
        Me.Label596.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.Location = New System.Drawing.Point(437, 75)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(145, 27)
        Me.Label596.TabIndex = 20
        Me.Label596.Text = "882 - TFR interamente destinato al fondo pensione"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001878
        '
        Me.txtDF001878.DecimalDigits = 2
        Me.txtDF001878.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001878.Location = New System.Drawing.Point(444, 54)
        Me.txtDF001878.Name = "txtDF001878"
        Me.txtDF001878.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001878.TabIndex = 17
        Me.txtDF001878.Text = "0,00"
        Me.txtDF001878.Value = CType(0R, Object)
        Me.txtDF001878.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001878.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label595
        '
        Me.Label595.BackColor = System.Drawing.Color.Transparent
        Me.Label595.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.Location = New System.Drawing.Point(422, 24)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(145, 27)
        Me.Label595.TabIndex = 11
        Me.Label595.Text = "878 - Erogato in anni precedenti"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label594
        '
        Me.Label594.BackColor = System.Drawing.Color.Transparent
        Me.Label594.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.Location = New System.Drawing.Point(359, 74)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(73, 27)
        Me.Label594.TabIndex = 18
        Me.Label594.Text = "881 - Vedere istruzioni"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label592
        '
        Me.Label592.Location = New System.Drawing.Point(83, 75)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(253, 27)
        Me.Label592.TabIndex = 14
        Me.Label592.Text = "880 - Codice fiscale del sostituto (vedere istruzioni)"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001880
        '
        Me.txtDF001880.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001880.Location = New System.Drawing.Point(134, 105)
        Me.txtDF001880.MaxLength = 16
        Me.txtDF001880.Name = "txtDF001880"
        Me.txtDF001880.Size = New System.Drawing.Size(160, 20)
        Me.txtDF001880.TabIndex = 15
        Me.txtDF001880.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label593
        '
        Me.Label593.BackColor = System.Drawing.Color.Transparent
        Me.Label593.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.Location = New System.Drawing.Point(0, 75)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(73, 29)
        Me.Label593.TabIndex = 12
        Me.Label593.Text = "879 - Anno di ultima erog."
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001879
        '
        Me.txtDF001879.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001879.Location = New System.Drawing.Point(18, 105)
        Me.txtDF001879.MaxLength = 4
        Me.txtDF001879.Name = "txtDF001879"
        Me.txtDF001879.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001879.TabIndex = 13
        Me.txtDF001879.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001879.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001876
        '
        Me.txtDF001876.DecimalDigits = 2
        Me.txtDF001876.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001876.Location = New System.Drawing.Point(230, 54)
        Me.txtDF001876.Name = "txtDF001876"
        Me.txtDF001876.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001876.TabIndex = 8
        Me.txtDF001876.Text = "0,00"
        Me.txtDF001876.Value = CType(0R, Object)
        Me.txtDF001876.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDF001876.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label590
        '
        Me.Label590.BackColor = System.Drawing.Color.Transparent
        Me.Label590.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.Location = New System.Drawing.Point(227, 25)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(145, 27)
        Me.Label590.TabIndex = 7
        Me.Label590.Text = "876 - Ammontare erogato nel 2015"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label591
        '
        Me.Label591.BackColor = System.Drawing.Color.Transparent
        Me.Label591.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(378, 24)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(37, 27)
        Me.Label591.TabIndex = 10
        Me.Label591.Text = "877 - Titolo"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001877
        '
        Me.txtDF001877.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDF001877.Location = New System.Drawing.Point(378, 54)
        Me.txtDF001877.MaxLength = 1
        Me.txtDF001877.Name = "txtDF001877"
        Me.txtDF001877.Size = New System.Drawing.Size(37, 20)
        Me.txtDF001877.TabIndex = 16
        Me.txtDF001877.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001877.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label587
        '
        Me.Label587.BackColor = System.Drawing.Color.Transparent
        Me.Label587.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(147, 39)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(41, 14)
        Me.Label587.TabIndex = 5
        Me.Label587.Text = "mesi"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B75
        '
        Me.txtDF001B75.DecimalDigits = 0
        Me.txtDF001B75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001B75.FormatString = "0"
        Me.txtDF001B75.Location = New System.Drawing.Point(147, 54)
        Me.txtDF001B75.Name = "txtDF001B75"
        Me.txtDF001B75.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001B75.TabIndex = 6
        Me.txtDF001B75.Text = "0"
        Me.txtDF001B75.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001B75.Value = 0
        Me.txtDF001B75.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Short]
        Me.txtDF001B75.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A75
        '
        Me.txtDF001A75.DecimalDigits = 0
        Me.txtDF001A75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A75.FormatString = "0"
        Me.txtDF001A75.Location = New System.Drawing.Point(100, 54)
        Me.txtDF001A75.Name = "txtDF001A75"
        Me.txtDF001A75.Size = New System.Drawing.Size(41, 20)
        Me.txtDF001A75.TabIndex = 4
        Me.txtDF001A75.Text = "0"
        Me.txtDF001A75.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDF001A75.Value = 0
        Me.txtDF001A75.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Short]
        Me.txtDF001A75.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label588
        '
        Me.Label588.BackColor = System.Drawing.Color.Transparent
        Me.Label588.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(100, 39)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(41, 14)
        Me.Label588.TabIndex = 3
        Me.Label588.Text = "anni"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label589
        '
        Me.Label589.BackColor = System.Drawing.Color.Transparent
        Me.Label589.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(75, 13)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(146, 27)
        Me.Label589.TabIndex = 2
        Me.Label589.Text = "875 - Periodo di contribuzione al 31/12/2000"
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.Transparent
        Me.Label562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.Location = New System.Drawing.Point(6, 13)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(48, 39)
        Me.Label562.TabIndex = 0
        Me.Label562.Text = "874 - Natura iscritto"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG15
        '
        Me.UiTabPageG15.Controls.Add(Me.UiGroupBox24)
        Me.UiTabPageG15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiTabPageG15.Key = "UiTabPageG15"
        Me.UiTabPageG15.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG15.Name = "UiTabPageG15"
        Me.UiTabPageG15.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG15.TabStop = True
        Me.UiTabPageG15.Text = "ANNOTAZIONI pag.15"
        '
        'UiGroupBox24
        '
        Me.UiGroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox24.Controls.Add(Me.Label637)
        Me.UiGroupBox24.Controls.Add(Me.cmdHelpAnnotazioni)
        Me.UiGroupBox24.Controls.Add(Me.UiGroupBox31)
        Me.UiGroupBox24.Controls.Add(Me.Label634)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001043)
        Me.UiGroupBox24.Controls.Add(Me.Label635)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001042)
        Me.UiGroupBox24.Controls.Add(Me.Label636)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001041)
        Me.UiGroupBox24.Controls.Add(Me.Label191)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001040)
        Me.UiGroupBox24.Controls.Add(Me.Label192)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001039)
        Me.UiGroupBox24.Controls.Add(Me.Label193)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001038)
        Me.UiGroupBox24.Controls.Add(Me.Label194)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001037)
        Me.UiGroupBox24.Controls.Add(Me.Label195)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001036)
        Me.UiGroupBox24.Controls.Add(Me.Label196)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001035)
        Me.UiGroupBox24.Controls.Add(Me.Label197)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001034)
        Me.UiGroupBox24.Controls.Add(Me.Label198)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001033)
        Me.UiGroupBox24.Controls.Add(Me.Label199)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001032)
        Me.UiGroupBox24.Controls.Add(Me.Label200)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001031)
        Me.UiGroupBox24.Controls.Add(Me.Label201)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001030)
        Me.UiGroupBox24.Controls.Add(Me.Label202)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001029)
        Me.UiGroupBox24.Controls.Add(Me.Label203)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001028)
        Me.UiGroupBox24.Controls.Add(Me.Label204)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001027)
        Me.UiGroupBox24.Controls.Add(Me.Label205)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001026)
        Me.UiGroupBox24.Controls.Add(Me.Label206)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001025)
        Me.UiGroupBox24.Controls.Add(Me.Label207)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001024)
        Me.UiGroupBox24.Controls.Add(Me.Label208)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001023)
        Me.UiGroupBox24.Controls.Add(Me.Label451)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001022)
        Me.UiGroupBox24.Controls.Add(Me.Label633)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001021)
        Me.UiGroupBox24.Controls.Add(Me.Label190)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001020)
        Me.UiGroupBox24.Controls.Add(Me.Label189)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001019)
        Me.UiGroupBox24.Controls.Add(Me.Label183)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001018)
        Me.UiGroupBox24.Controls.Add(Me.Label184)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001017)
        Me.UiGroupBox24.Controls.Add(Me.Label185)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001016)
        Me.UiGroupBox24.Controls.Add(Me.Label186)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001015)
        Me.UiGroupBox24.Controls.Add(Me.Label187)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001014)
        Me.UiGroupBox24.Controls.Add(Me.Label188)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001013)
        Me.UiGroupBox24.Controls.Add(Me.Label177)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001012)
        Me.UiGroupBox24.Controls.Add(Me.Label178)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001011)
        Me.UiGroupBox24.Controls.Add(Me.Label179)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001010)
        Me.UiGroupBox24.Controls.Add(Me.Label180)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001009)
        Me.UiGroupBox24.Controls.Add(Me.Label181)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001008)
        Me.UiGroupBox24.Controls.Add(Me.Label182)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001007)
        Me.UiGroupBox24.Controls.Add(Me.Label174)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001006)
        Me.UiGroupBox24.Controls.Add(Me.Label175)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001005)
        Me.UiGroupBox24.Controls.Add(Me.Label176)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001004)
        Me.UiGroupBox24.Controls.Add(Me.Label173)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001003)
        Me.UiGroupBox24.Controls.Add(Me.Label172)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001002)
        Me.UiGroupBox24.Controls.Add(Me.Label171)
        Me.UiGroupBox24.Controls.Add(Me.txtDN001001)
        Me.UiGroupBox24.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox24.Name = "UiGroupBox24"
        Me.UiGroupBox24.Size = New System.Drawing.Size(855, 505)
        Me.UiGroupBox24.TabIndex = 0
        Me.UiGroupBox24.Text = "Annotazioni - Codici"
        Me.UiGroupBox24.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label637
        '
        Me.Label637.BackColor = System.Drawing.Color.Transparent
        Me.Label637.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.Location = New System.Drawing.Point(138, 121)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(457, 16)
        Me.Label637.TabIndex = 87
        Me.Label637.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo a" & _
            "nnotazioni"
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmdHelpAnnotazioni
        '
        Me.cmdHelpAnnotazioni.Image = CType(resources.GetObject("cmdHelpAnnotazioni.Image"), System.Drawing.Image)
        Me.cmdHelpAnnotazioni.Location = New System.Drawing.Point(605, 119)
        Me.cmdHelpAnnotazioni.Name = "cmdHelpAnnotazioni"
        Me.cmdHelpAnnotazioni.Size = New System.Drawing.Size(244, 21)
        Me.cmdHelpAnnotazioni.TabIndex = 86
        Me.cmdHelpAnnotazioni.Text = "Consulta tabella C - Codifica Annotazioni"
        Me.cmdHelpAnnotazioni.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox31
        '
        Me.UiGroupBox31.Controls.Add(Me.txtANNOTAZIONI)
        Me.UiGroupBox31.Location = New System.Drawing.Point(6, 145)
        Me.UiGroupBox31.Name = "UiGroupBox31"
        Me.UiGroupBox31.Size = New System.Drawing.Size(843, 354)
        Me.UiGroupBox31.TabIndex = 1
        Me.UiGroupBox31.Text = "Annotazioni"
        Me.UiGroupBox31.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtANNOTAZIONI
        '
        Me.txtANNOTAZIONI.AcceptsReturn = True
        Me.txtANNOTAZIONI.Location = New System.Drawing.Point(6, 19)
        Me.txtANNOTAZIONI.Multiline = True
        Me.txtANNOTAZIONI.Name = "txtANNOTAZIONI"
        Me.txtANNOTAZIONI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtANNOTAZIONI.Size = New System.Drawing.Size(831, 329)
        SuperTipSettings1.HeaderImage = CType(resources.GetObject("SuperTipSettings1.HeaderImage"), System.Drawing.Image)
        SuperTipSettings1.HeaderText = "Annotazioni"
        SuperTipSettings1.ImageListProvider = Nothing
        SuperTipSettings1.Text = "Fare doppio clic sul codice compilato per riportare la sua descrizione nel campo a" & _
            "nnotazioni"
        Me.JanusSuperTip1.SetSuperTip(Me.txtANNOTAZIONI, SuperTipSettings1)
        Me.txtANNOTAZIONI.TabIndex = 0
        Me.txtANNOTAZIONI.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label634
        '
        Me.Label634.BackColor = System.Drawing.Color.Transparent
        Me.Label634.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.Location = New System.Drawing.Point(92, 100)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(30, 16)
        Me.Label634.TabIndex = 0
        Me.Label634.Text = "43"
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001043
        '
        Me.txtDN001043.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001043.Location = New System.Drawing.Point(92, 119)
        Me.txtDN001043.MaxLength = 2
        Me.txtDN001043.Name = "txtDN001043"
        Me.txtDN001043.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001043.TabIndex = 1
        Me.txtDN001043.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001043.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label635
        '
        Me.Label635.BackColor = System.Drawing.Color.Transparent
        Me.Label635.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.Location = New System.Drawing.Point(49, 100)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(30, 16)
        Me.Label635.TabIndex = 84
        Me.Label635.Text = "42"
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001042
        '
        Me.txtDN001042.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001042.Location = New System.Drawing.Point(49, 119)
        Me.txtDN001042.MaxLength = 2
        Me.txtDN001042.Name = "txtDN001042"
        Me.txtDN001042.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001042.TabIndex = 85
        Me.txtDN001042.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001042.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label636
        '
        Me.Label636.BackColor = System.Drawing.Color.Transparent
        Me.Label636.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(6, 100)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(30, 16)
        Me.Label636.TabIndex = 82
        Me.Label636.Text = "41"
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001041
        '
        Me.txtDN001041.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001041.Location = New System.Drawing.Point(6, 119)
        Me.txtDN001041.MaxLength = 2
        Me.txtDN001041.Name = "txtDN001041"
        Me.txtDN001041.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001041.TabIndex = 83
        Me.txtDN001041.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001041.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(821, 56)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(30, 16)
        Me.Label191.TabIndex = 80
        Me.Label191.Text = "40"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001040
        '
        Me.txtDN001040.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001040.Location = New System.Drawing.Point(821, 75)
        Me.txtDN001040.MaxLength = 2
        Me.txtDN001040.Name = "txtDN001040"
    End Sub

End Class
