Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label360
        '
        Me.Label360.Location = New System.Drawing.Point(535, 308)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(142, 13)
        Me.Label360.TabIndex = 51
        Me.Label360.Text = "399 - Codice fiscale sostituto"
        '
        'txtDB001399
        '
        Me.txtDB001399.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001399.Location = New System.Drawing.Point(535, 324)
        Me.txtDB001399.MaxLength = 16
        Me.txtDB001399.Name = "txtDB001399"
        Me.txtDB001399.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001399.TabIndex = 52
        Me.txtDB001399.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001397
        '
        Me.txtDB001397.DecimalDigits = 2
        Me.txtDB001397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001397.Location = New System.Drawing.Point(380, 324)
        Me.txtDB001397.Name = "txtDB001397"
        Me.txtDB001397.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001397.TabIndex = 50
        Me.txtDB001397.Text = "0,00"
        Me.txtDB001397.Value = 0.0R
        Me.txtDB001397.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001397.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(380, 309)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(152, 13)
        Me.Label74.TabIndex = 49
        Me.Label74.Text = "397 - Bonus non erogato"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001396
        '
        Me.txtDB001396.DecimalDigits = 2
        Me.txtDB001396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001396.Location = New System.Drawing.Point(225, 324)
        Me.txtDB001396.Name = "txtDB001396"
        Me.txtDB001396.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001396.TabIndex = 48
        Me.txtDB001396.Text = "0,00"
        Me.txtDB001396.Value = 0.0R
        Me.txtDB001396.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001396.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(222, 309)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(152, 13)
        Me.Label73.TabIndex = 47
        Me.Label73.Text = "396 - Bonus erogato"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(9, 308)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(99, 13)
        Me.Label65.TabIndex = 45
        Me.Label65.Text = "395 - Codice bonus"
        '
        'cmbDB001395
        '
        Me.cmbDB001395.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001395.Location = New System.Drawing.Point(9, 324)
        Me.cmbDB001395.Name = "cmbDB001395"
        Me.cmbDB001395.Size = New System.Drawing.Size(207, 20)
        Me.cmbDB001395.TabIndex = 46
        Me.cmbDB001395.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001394
        '
        Me.txtDB001394.DecimalDigits = 2
        Me.txtDB001394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001394.Location = New System.Drawing.Point(535, 285)
        Me.txtDB001394.Name = "txtDB001394"
        Me.txtDB001394.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001394.TabIndex = 44
        Me.txtDB001394.Text = "0,00"
        Me.txtDB001394.Value = 0.0R
        Me.txtDB001394.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001394.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(535, 265)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(152, 18)
        Me.Label63.TabIndex = 43
        Me.Label63.Text = "394 - Bonus recuperato"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001393
        '
        Me.txtDB001393.DecimalDigits = 2
        Me.txtDB001393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001393.Location = New System.Drawing.Point(380, 285)
        Me.txtDB001393.Name = "txtDB001393"
        Me.txtDB001393.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001393.TabIndex = 42
        Me.txtDB001393.Text = "0,00"
        Me.txtDB001393.Value = 0.0R
        Me.txtDB001393.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001393.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(29, 252)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(498, 15)
        Me.Label43.TabIndex = 36
        Me.Label43.Text = "                                                          CREDITO BONUS I" & _
            "RPEF                                                          "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(380, 265)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(152, 18)
        Me.Label120.TabIndex = 41
        Me.Label120.Text = "393 - Bonus non erogato"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001392
        '
        Me.txtDB001392.DecimalDigits = 2
        Me.txtDB001392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001392.Location = New System.Drawing.Point(225, 285)
        Me.txtDB001392.Name = "txtDB001392"
        Me.txtDB001392.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001392.TabIndex = 40
        Me.txtDB001392.Text = "0,00"
        Me.txtDB001392.Value = 0.0R
        Me.txtDB001392.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001392.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001376
        '
        Me.txtDB001376.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001376.Location = New System.Drawing.Point(383, 228)
        Me.txtDB001376.MaxLength = 4
        Me.txtDB001376.Name = "txtDB001376"
        Me.txtDB001376.Size = New System.Drawing.Size(60, 20)
        Me.txtDB001376.TabIndex = 31
        Me.txtDB001376.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001376.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(222, 265)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(152, 18)
        Me.Label121.TabIndex = 39
        Me.Label121.Text = "392 - Bonus erogato"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(161, 213)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(127, 13)
        Me.Label118.TabIndex = 28
        Me.Label118.Text = "375 - Codice Stato estero"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(9, 269)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(99, 13)
        Me.Label119.TabIndex = 37
        Me.Label119.Text = "391 - Codice bonus"
        '
        'cmbDB001391
        '
        Me.cmbDB001391.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001391.Location = New System.Drawing.Point(9, 285)
        Me.cmbDB001391.Name = "cmbDB001391"
        Me.cmbDB001391.Size = New System.Drawing.Size(207, 20)
        Me.cmbDB001391.TabIndex = 38
        Me.cmbDB001391.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB001375
        '
        Me.cmbDB001375.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001375.Location = New System.Drawing.Point(161, 229)
        Me.cmbDB001375.Name = "cmbDB001375"
        Me.cmbDB001375.Size = New System.Drawing.Size(207, 20)
        Me.cmbDB001375.TabIndex = 29
        Me.cmbDB001375.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(349, 192)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(128, 33)
        Me.Label116.TabIndex = 30
        Me.Label116.Text = "376 - Anno di percezione reddito estero"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001378
        '
        Me.txtDB001378.DecimalDigits = 2
        Me.txtDB001378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001378.Location = New System.Drawing.Point(632, 229)
        Me.txtDB001378.Name = "txtDB001378"
        Me.txtDB001378.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001378.TabIndex = 35
        Me.txtDB001378.Text = "0,00"
        Me.txtDB001378.Value = 0.0R
        Me.txtDB001378.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001378.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(629, 192)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(152, 34)
        Me.Label117.TabIndex = 34
        Me.Label117.Text = "378 - Imposta estera definitiva"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001377
        '
        Me.txtDB001377.DecimalDigits = 2
        Me.txtDB001377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001377.Location = New System.Drawing.Point(474, 229)
        Me.txtDB001377.Name = "txtDB001377"
        Me.txtDB001377.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001377.TabIndex = 33
        Me.txtDB001377.Text = "0,00"
        Me.txtDB001377.Value = 0.0R
        Me.txtDB001377.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001377.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(471, 192)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(152, 34)
        Me.Label111.TabIndex = 32
        Me.Label111.Text = "377 - Reddito prodotto all’estero"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001374
        '
        Me.txtDB001374.DecimalDigits = 2
        Me.txtDB001374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001374.Location = New System.Drawing.Point(9, 228)
        Me.txtDB001374.Name = "txtDB001374"
        Me.txtDB001374.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001374.TabIndex = 27
        Me.txtDB001374.Text = "0,00"
        Me.txtDB001374.Value = 0.0R
        Me.txtDB001374.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001374.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(6, 191)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(152, 34)
        Me.Label112.TabIndex = 26
        Me.Label112.Text = "374 - Credito d’imposta per le imposte pagate all’estero"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001373
        '
        Me.txtDB001373.DecimalDigits = 2
        Me.txtDB001373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001373.Location = New System.Drawing.Point(322, 171)
        Me.txtDB001373.Name = "txtDB001373"
        Me.txtDB001373.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001373.TabIndex = 25
        Me.txtDB001373.Text = "0,00"
        Me.txtDB001373.Value = 0.0R
        Me.txtDB001373.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001373.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(319, 134)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(152, 34)
        Me.Label113.TabIndex = 24
        Me.Label113.Text = "373 - Totale detrazioni"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001372
        '
        Me.txtDB001372.DecimalDigits = 2
        Me.txtDB001372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001372.Location = New System.Drawing.Point(164, 171)
        Me.txtDB001372.Name = "txtDB001372"
        Me.txtDB001372.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001372.TabIndex = 23
        Me.txtDB001372.Text = "0,00"
        Me.txtDB001372.Value = 0.0R
        Me.txtDB001372.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001372.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(161, 134)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(152, 34)
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "372 - Credito per canoni di locazione recuperato"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001371
        '
        Me.txtDB001371.DecimalDigits = 2
        Me.txtDB001371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001371.Location = New System.Drawing.Point(9, 171)
        Me.txtDB001371.Name = "txtDB001371"
        Me.txtDB001371.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001371.TabIndex = 21
        Me.txtDB001371.Text = "0,00"
        Me.txtDB001371.Value = 0.0R
        Me.txtDB001371.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001371.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(6, 134)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(152, 34)
        Me.Label115.TabIndex = 20
        Me.Label115.Text = "371 - Credito non riconosciuto per canoni di locazione"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001370
        '
        Me.txtDB001370.DecimalDigits = 2
        Me.txtDB001370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001370.Location = New System.Drawing.Point(632, 111)
        Me.txtDB001370.Name = "txtDB001370"
        Me.txtDB001370.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001370.TabIndex = 19
        Me.txtDB001370.Text = "0,00"
        Me.txtDB001370.Value = 0.0R
        Me.txtDB001370.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001370.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(629, 74)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(152, 34)
        Me.Label109.TabIndex = 18
        Me.Label109.Text = "370 - Credito riconosciuto per canoni di locazione"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001369
        '
        Me.txtDB001369.DecimalDigits = 2
        Me.txtDB001369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001369.Location = New System.Drawing.Point(477, 111)
        Me.txtDB001369.Name = "txtDB001369"
        Me.txtDB001369.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001369.TabIndex = 17
        Me.txtDB001369.Text = "0,00"
        Me.txtDB001369.Value = 0.0R
        Me.txtDB001369.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001369.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(474, 74)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(152, 34)
        Me.Label110.TabIndex = 16
        Me.Label110.Text = "369 - Detrazioni per canoni di locazione"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001368
        '
        Me.txtDB001368.DecimalDigits = 2
        Me.txtDB001368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001368.Location = New System.Drawing.Point(322, 111)
        Me.txtDB001368.Name = "txtDB001368"
        Me.txtDB001368.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001368.TabIndex = 15
        Me.txtDB001368.Text = "0,00"
        Me.txtDB001368.Value = 0.0R
        Me.txtDB001368.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001368.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(319, 74)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(152, 34)
        Me.Label101.TabIndex = 14
        Me.Label101.Text = "368 -Totale detrazioni per oneri"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001367
        '
        Me.txtDB001367.DecimalDigits = 2
        Me.txtDB001367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001367.Location = New System.Drawing.Point(164, 111)
        Me.txtDB001367.Name = "txtDB001367"
        Me.txtDB001367.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001367.TabIndex = 13
        Me.txtDB001367.Text = "0,00"
        Me.txtDB001367.Value = 0.0R
        Me.txtDB001367.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001367.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(161, 74)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(152, 34)
        Me.Label102.TabIndex = 12
        Me.Label102.Text = "367 - Detr. per lav. dip., pensioni e redditi assimilati"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001366
        '
        Me.txtDB001366.DecimalDigits = 2
        Me.txtDB001366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001366.Location = New System.Drawing.Point(9, 111)
        Me.txtDB001366.Name = "txtDB001366"
        Me.txtDB001366.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001366.TabIndex = 11
        Me.txtDB001366.Text = "0,00"
        Me.txtDB001366.Value = 0.0R
        Me.txtDB001366.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001366.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(6, 74)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(152, 34)
        Me.Label103.TabIndex = 10
        Me.Label103.Text = "366 - Credito per famiglie numerose recuperato"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001365
        '
        Me.txtDB001365.DecimalDigits = 2
        Me.txtDB001365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001365.Location = New System.Drawing.Point(629, 51)
        Me.txtDB001365.Name = "txtDB001365"
        Me.txtDB001365.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001365.TabIndex = 9
        Me.txtDB001365.Text = "0,00"
        Me.txtDB001365.Value = 0.0R
        Me.txtDB001365.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001365.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(626, 14)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(152, 34)
        Me.Label104.TabIndex = 8
        Me.Label104.Text = "365 - Credito non riconosciuto per famiglie numerose"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001364
        '
        Me.txtDB001364.DecimalDigits = 2
        Me.txtDB001364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001364.Location = New System.Drawing.Point(474, 51)
        Me.txtDB001364.Name = "txtDB001364"
        Me.txtDB001364.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001364.TabIndex = 7
        Me.txtDB001364.Text = "0,00"
        Me.txtDB001364.Value = 0.0R
        Me.txtDB001364.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001364.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(471, 14)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(152, 34)
        Me.Label105.TabIndex = 6
        Me.Label105.Text = "364 - Credito riconosciuto per famiglie numerose"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001363
        '
        Me.txtDB001363.DecimalDigits = 2
        Me.txtDB001363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001363.Location = New System.Drawing.Point(319, 51)
        Me.txtDB001363.Name = "txtDB001363"
        Me.txtDB001363.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001363.TabIndex = 5
        Me.txtDB001363.Text = "0,00"
        Me.txtDB001363.Value = 0.0R
        Me.txtDB001363.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001363.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(316, 16)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(152, 32)
        Me.Label106.TabIndex = 4
        Me.Label106.Text = "363 - Detrazioni per famiglie numerose"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001362
        '
        Me.txtDB001362.DecimalDigits = 2
        Me.txtDB001362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001362.Location = New System.Drawing.Point(164, 51)
        Me.txtDB001362.Name = "txtDB001362"
        Me.txtDB001362.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001362.TabIndex = 3
        Me.txtDB001362.Text = "0,00"
        Me.txtDB001362.Value = 0.0R
        Me.txtDB001362.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001362.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(161, 14)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(152, 34)
        Me.Label107.TabIndex = 2
        Me.Label107.Text = "362 - Detrazioni per carichi di famiglia"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001361
        '
        Me.txtDB001361.DecimalDigits = 2
        Me.txtDB001361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001361.Location = New System.Drawing.Point(9, 51)
        Me.txtDB001361.Name = "txtDB001361"
        Me.txtDB001361.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001361.TabIndex = 1
        Me.txtDB001361.Text = "0,00"
        Me.txtDB001361.Value = 0.0R
        Me.txtDB001361.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001361.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(6, 14)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(152, 34)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "361 - Imposta lorda"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG5
        '
        Me.UiTabPageG5.Controls.Add(Me.UiGroupBox22)
        Me.UiTabPageG5.Controls.Add(Me.UiGroupBox16)
        Me.UiTabPageG5.Key = "UiTabPageG5"
        Me.UiTabPageG5.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG5.Name = "UiTabPageG5"
        Me.UiTabPageG5.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG5.TabStop = True
        Me.UiTabPageG5.Text = "DATI FISCALI pag.5"
        '
        'UiGroupBox22
        '
        Me.UiGroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox22.Controls.Add(Me.Label415)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001443)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001439)
        Me.UiGroupBox22.Controls.Add(Me.Label414)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001438)
        Me.UiGroupBox22.Controls.Add(Me.Label413)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001437)
        Me.UiGroupBox22.Controls.Add(Me.Label411)
        Me.UiGroupBox22.Controls.Add(Me.Label412)
        Me.UiGroupBox22.Controls.Add(Me.cmbDB001436)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001435)
        Me.UiGroupBox22.Controls.Add(Me.Label409)
        Me.UiGroupBox22.Controls.Add(Me.Label410)
        Me.UiGroupBox22.Controls.Add(Me.cmbDB001434)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001433)
        Me.UiGroupBox22.Controls.Add(Me.Label408)
        Me.UiGroupBox22.Controls.Add(Me.Label367)
        Me.UiGroupBox22.Controls.Add(Me.cmbDB001432)
        Me.UiGroupBox22.Controls.Add(Me.Label366)
        Me.UiGroupBox22.Controls.Add(Me.chkDB001444)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001442)
        Me.UiGroupBox22.Controls.Add(Me.Label140)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001441)
        Me.UiGroupBox22.Controls.Add(Me.Label139)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001440)
        Me.UiGroupBox22.Controls.Add(Me.Label138)
        Me.UiGroupBox22.Controls.Add(Me.txtDB001431)
        Me.UiGroupBox22.Controls.Add(Me.Label137)
        Me.UiGroupBox22.Location = New System.Drawing.Point(6, 288)
        Me.UiGroupBox22.Name = "UiGroupBox22"
        Me.UiGroupBox22.Size = New System.Drawing.Size(840, 187)
        Me.UiGroupBox22.TabIndex = 1
        Me.UiGroupBox22.Text = "ONERI DEDUCIBILI"
        Me.UiGroupBox22.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(18, 141)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(185, 13)
        Me.Label415.TabIndex = 25
        Me.Label415.Text = "443 - Codice fiscale degli enti o casse"
        '
        'txtDB001443
        '
        Me.txtDB001443.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001443.Location = New System.Drawing.Point(21, 157)
        Me.txtDB001443.MaxLength = 16
        Me.txtDB001443.Name = "txtDB001443"
        Me.txtDB001443.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001443.TabIndex = 26
        Me.txtDB001443.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'txtDB001439
        '
        Me.txtDB001439.DecimalDigits = 2
        Me.txtDB001439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001439.Location = New System.Drawing.Point(176, 118)
        Me.txtDB001439.Name = "txtDB001439"
        Me.txtDB001439.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001439.TabIndex = 18
        Me.txtDB001439.Text = "0,00"
        Me.txtDB001439.Value = 0.0R
        Me.txtDB001439.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001439.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.Transparent
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(173, 85)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(152, 34)
        Me.Label414.TabIndex = 17
        Me.Label414.Text = "439 - Residuo anno precedente"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001438
        '
        Me.txtDB001438.DecimalDigits = 2
        Me.txtDB001438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001438.Location = New System.Drawing.Point(21, 118)
        Me.txtDB001438.Name = "txtDB001438"
        Me.txtDB001438.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001438.TabIndex = 16
        Me.txtDB001438.Text = "0,00"
        Me.txtDB001438.Value = 0.0R
        Me.txtDB001438.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001438.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.Transparent
        Me.Label413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(18, 85)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(152, 34)
        Me.Label413.TabIndex = 15
        Me.Label413.Text = "438 - Somme restituite nell'anno"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001437
        '
        Me.txtDB001437.DecimalDigits = 2
        Me.txtDB001437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001437.Location = New System.Drawing.Point(752, 48)
        Me.txtDB001437.Name = "txtDB001437"
        Me.txtDB001437.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001437.TabIndex = 14
        Me.txtDB001437.Text = "0,00"
        Me.txtDB001437.Value = 0.0R
        Me.txtDB001437.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001437.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.Transparent
        Me.Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(756, 32)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(78, 13)
        Me.Label411.TabIndex = 13
        Me.Label411.Text = "437 - Importo"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(649, 32)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(97, 13)
        Me.Label412.TabIndex = 11
        Me.Label412.Text = "436 - Codice onere"
        '
        'cmbDB001436
        '
        Me.cmbDB001436.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001436.Location = New System.Drawing.Point(649, 48)
        Me.cmbDB001436.Name = "cmbDB001436"
        Me.cmbDB001436.Size = New System.Drawing.Size(97, 20)
        Me.cmbDB001436.TabIndex = 12
        Me.cmbDB001436.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001435
        '
        Me.txtDB001435.DecimalDigits = 2
        Me.txtDB001435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001435.Location = New System.Drawing.Point(562, 48)
        Me.txtDB001435.Name = "txtDB001435"
        Me.txtDB001435.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001435.TabIndex = 10
        Me.txtDB001435.Text = "0,00"
        Me.txtDB001435.Value = 0.0R
        Me.txtDB001435.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001435.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.Transparent
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(566, 32)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(78, 13)
        Me.Label409.TabIndex = 9
        Me.Label409.Text = "435 - Importo"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(459, 32)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(97, 13)
        Me.Label410.TabIndex = 7
        Me.Label410.Text = "434 - Codice onere"
        '
        'cmbDB001434
        '
        Me.cmbDB001434.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001434.Location = New System.Drawing.Point(459, 48)
        Me.cmbDB001434.Name = "cmbDB001434"
        Me.cmbDB001434.Size = New System.Drawing.Size(97, 20)
        Me.cmbDB001434.TabIndex = 8
        Me.cmbDB001434.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001433
        '
        Me.txtDB001433.DecimalDigits = 2
        Me.txtDB001433.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001433.Location = New System.Drawing.Point(371, 48)
        Me.txtDB001433.Name = "txtDB001433"
        Me.txtDB001433.Size = New System.Drawing.Size(82, 20)
        Me.txtDB001433.TabIndex = 6
        Me.txtDB001433.Text = "0,00"
        Me.txtDB001433.Value = 0.0R
        Me.txtDB001433.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001433.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2010
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.Transparent
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(368, 32)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(85, 13)
        Me.Label408.TabIndex = 5
        Me.Label408.Text = "433 - Importo"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(268, 32)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(97, 13)
        Me.Label367.TabIndex = 3
        Me.Label367.Text = "432 - Codice onere"
        '
        'cmbDB001432
        '
        Me.cmbDB001432.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001432.Location = New System.Drawing.Point(268, 48)
        Me.cmbDB001432.Name = "cmbDB001432"
    End Sub
End Class
