Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        '
        'txtDB001141
        '
        txtDB001141.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001141.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label353
        '
        Label353.BackColor = System.Drawing.Color.Transparent
        Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label353.Location = New System.Drawing.Point(6, 462)
        Label353.Name = "Label353"
        Label353.Size = New System.Drawing.Size(131, 15)
        Label353.TabIndex = 79
        Label353.Text = "141 - Erario"
        Label353.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label354
        '
        Label354.BackColor = System.Drawing.Color.Transparent
        Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label354.Location = New System.Drawing.Point(6, 443)
        Label354.Name = "Label354"
        Label354.Size = New System.Drawing.Size(399, 23)
        Label354.TabIndex = 78
        Label354.Text = "                                        INTERESSI PER RATEAZIONE                 " & _
            "                  "
        Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001133
        '
        txtDB001133.DecimalDigits = 2
        txtDB001133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001133.Location = New System.Drawing.Point(704, 420)
        txtDB001133.Name = "txtDB001133"
        txtDB001133.Size = New System.Drawing.Size(114, 20)
        txtDB001133.TabIndex = 77
        txtDB001133.Text = "0,00"
        txtDB001133.Value = CType(0.0R, Double)
        txtDB001133.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001133.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label351
        '
        Label351.BackColor = System.Drawing.Color.Transparent
        Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label351.Location = New System.Drawing.Point(704, 390)
        Label351.Name = "Label351"
        Label351.Size = New System.Drawing.Size(114, 30)
        Label351.TabIndex = 76
        Label351.Text = "133 - Acconti cedolare secca sospesi"
        Label351.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001132
        '
        txtDB001132.DecimalDigits = 2
        txtDB001132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001132.Location = New System.Drawing.Point(584, 420)
        txtDB001132.Name = "txtDB001132"
        txtDB001132.Size = New System.Drawing.Size(114, 20)
        txtDB001132.TabIndex = 75
        txtDB001132.Text = "0,00"
        txtDB001132.Value = CType(0.0R, Double)
        txtDB001132.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001132.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label350
        '
        Label350.BackColor = System.Drawing.Color.Transparent
        Label350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label350.Location = New System.Drawing.Point(584, 389)
        Label350.Name = "Label350"
        Label350.Size = New System.Drawing.Size(114, 30)
        Label350.TabIndex = 74
        Label350.Text = "132 - Acc. add. com. Irpef sospeso"
        Label350.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001131
        '
        txtDB001131.DecimalDigits = 2
        txtDB001131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001131.Location = New System.Drawing.Point(464, 420)
        txtDB001131.Name = "txtDB001131"
        txtDB001131.Size = New System.Drawing.Size(114, 20)
        txtDB001131.TabIndex = 73
        txtDB001131.Text = "0,00"
        txtDB001131.Value = CType(0.0R, Double)
        txtDB001131.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001131.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label349
        '
        Label349.BackColor = System.Drawing.Color.Transparent
        Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label349.Location = New System.Drawing.Point(461, 388)
        Label349.Name = "Label349"
        Label349.Size = New System.Drawing.Size(117, 30)
        Label349.TabIndex = 72
        Label349.Text = "131 - Acconti Irpef sospesi"
        Label349.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001128
        '
        chkDB001128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB001128.Location = New System.Drawing.Point(360, 407)
        chkDB001128.Name = "chkDB001128"
        chkDB001128.Size = New System.Drawing.Size(115, 33)
        chkDB001128.TabIndex = 71
        chkDB001128.Text = "128 - Richiesta di minor acconto"
        chkDB001128.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001127
        '
        txtDB001127.DecimalDigits = 2
        txtDB001127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001127.Location = New System.Drawing.Point(226, 420)
        txtDB001127.Name = "txtDB001127"
        txtDB001127.Size = New System.Drawing.Size(128, 20)
        txtDB001127.TabIndex = 70
        txtDB001127.Text = "0,00"
        txtDB001127.Value = CType(0.0R, Double)
        txtDB001127.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001127.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label348
        '
        Label348.BackColor = System.Drawing.Color.Transparent
        Label348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label348.Location = New System.Drawing.Point(213, 388)
        Label348.Name = "Label348"
        Label348.Size = New System.Drawing.Size(141, 30)
        Label348.TabIndex = 69
        Label348.Text = "127 - Seconda o unica rata di acconto cedolare secca"
        Label348.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001126
        '
        txtDB001126.DecimalDigits = 2
        txtDB001126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001126.Location = New System.Drawing.Point(82, 420)
        txtDB001126.Name = "txtDB001126"
        txtDB001126.Size = New System.Drawing.Size(128, 20)
        txtDB001126.TabIndex = 68
        txtDB001126.Text = "0,00"
        txtDB001126.Value = CType(0.0R, Double)
        txtDB001126.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001126.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label347
        '
        Label347.BackColor = System.Drawing.Color.Transparent
        Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label347.Location = New System.Drawing.Point(79, 388)
        Label347.Name = "Label347"
        Label347.Size = New System.Drawing.Size(131, 30)
        Label347.TabIndex = 67
        Label347.Text = "126 - Prima rata di acconto cedolare secca"
        Label347.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001125
        '
        txtDB001125.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001125.Location = New System.Drawing.Point(19, 420)
        txtDB001125.MaxLength = 4
        txtDB001125.Name = "txtDB001125"
        txtDB001125.Size = New System.Drawing.Size(50, 20)
        txtDB001125.TabIndex = 66
        txtDB001125.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDB001125.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label346
        '
        Label346.BackColor = System.Drawing.Color.Transparent
        Label346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label346.Location = New System.Drawing.Point(6, 388)
        Label346.Name = "Label346"
        Label346.Size = New System.Drawing.Size(70, 30)
        Label346.TabIndex = 65
        Label346.Text = "125 - Codice Comune"
        Label346.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001124
        '
        txtDB001124.DecimalDigits = 2
        txtDB001124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001124.Location = New System.Drawing.Point(720, 365)
        txtDB001124.Name = "txtDB001124"
        txtDB001124.Size = New System.Drawing.Size(128, 20)
        txtDB001124.TabIndex = 64
        txtDB001124.Text = "0,00"
        txtDB001124.Value = CType(0.0R, Double)
        txtDB001124.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001124.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label345
        '
        Label345.BackColor = System.Drawing.Color.Transparent
        Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label345.Location = New System.Drawing.Point(717, 330)
        Label345.Name = "Label345"
        Label345.Size = New System.Drawing.Size(131, 32)
        Label345.TabIndex = 63
        Label345.Text = "124 - Acconto addizionale comunale all’Irpef"
        Label345.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001123
        '
        chkDB001123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDB001123.Location = New System.Drawing.Point(608, 349)
        chkDB001123.Name = "chkDB001123"
        chkDB001123.Size = New System.Drawing.Size(113, 38)
        chkDB001123.TabIndex = 62
        chkDB001123.Text = "123 - Richiesta di minor acconto"
        chkDB001123.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001122
        '
        txtDB001122.DecimalDigits = 2
        txtDB001122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001122.Location = New System.Drawing.Point(474, 367)
        txtDB001122.Name = "txtDB001122"
        txtDB001122.Size = New System.Drawing.Size(128, 20)
        txtDB001122.TabIndex = 61
        txtDB001122.Text = "0,00"
        txtDB001122.Value = CType(0.0R, Double)
        txtDB001122.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001122.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label344
        '
        Label344.BackColor = System.Drawing.Color.Transparent
        Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label344.Location = New System.Drawing.Point(450, 332)
        Label344.Name = "Label344"
        Label344.Size = New System.Drawing.Size(160, 32)
        Label344.TabIndex = 60
        Label344.Text = "122 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Label344.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001121
        '
        txtDB001121.DecimalDigits = 2
        txtDB001121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001121.Location = New System.Drawing.Point(319, 367)
        txtDB001121.Name = "txtDB001121"
        txtDB001121.Size = New System.Drawing.Size(128, 20)
        txtDB001121.TabIndex = 59
        txtDB001121.Text = "0,00"
        txtDB001121.Value = CType(0.0R, Double)
        txtDB001121.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001121.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label343
        '
        Label343.BackColor = System.Drawing.Color.Transparent
        Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label343.Location = New System.Drawing.Point(316, 332)
        Label343.Name = "Label343"
        Label343.Size = New System.Drawing.Size(131, 32)
        Label343.TabIndex = 58
        Label343.Text = "121 - Primo acconto Irpef trattenuto nell’anno"
        Label343.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001112
        '
        txtDB001112.DecimalDigits = 2
        txtDB001112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001112.Location = New System.Drawing.Point(164, 367)
        txtDB001112.Name = "txtDB001112"
        txtDB001112.Size = New System.Drawing.Size(149, 20)
        txtDB001112.TabIndex = 57
        txtDB001112.Text = "0,00"
        txtDB001112.Value = CType(0.0R, Double)
        txtDB001112.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001112.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label341
        '
        Label341.BackColor = System.Drawing.Color.Transparent
        Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label341.Location = New System.Drawing.Point(161, 349)
        Label341.Name = "Label341"
        Label341.Size = New System.Drawing.Size(152, 15)
        Label341.TabIndex = 56
        Label341.Text = "112 - non trattenuto"
        Label341.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label342
        '
        Label342.BackColor = System.Drawing.Color.Transparent
        Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label342.Location = New System.Drawing.Point(6, 349)
        Label342.Name = "Label342"
        Label342.Size = New System.Drawing.Size(152, 15)
        Label342.TabIndex = 54
        Label342.Text = "111 - Trattenuto"
        Label342.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label340
        '
        Label340.BackColor = System.Drawing.Color.Transparent
        Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label340.Location = New System.Drawing.Point(6, 330)
        Label340.Name = "Label340"
        Label340.Size = New System.Drawing.Size(304, 23)
        Label340.TabIndex = 53
        Label340.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label337
        '
        Label337.BackColor = System.Drawing.Color.Transparent
        Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label337.Location = New System.Drawing.Point(316, 272)
        Label337.Name = "Label337"
        Label337.Size = New System.Drawing.Size(304, 23)
        Label337.TabIndex = 48
        Label337.Text = "                        CONTRIBUTO DI SOLIDARIETÀ                     "
        Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001107
        '
        txtDB001107.DecimalDigits = 2
        txtDB001107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001107.Location = New System.Drawing.Point(474, 309)
        txtDB001107.Name = "txtDB001107"
        txtDB001107.Size = New System.Drawing.Size(149, 20)
        txtDB001107.TabIndex = 52
        txtDB001107.Text = "0,00"
        txtDB001107.Value = CType(0.0R, Double)
        txtDB001107.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001107.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label338
        '
        Label338.BackColor = System.Drawing.Color.Transparent
        Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label338.Location = New System.Drawing.Point(471, 291)
        Label338.Name = "Label338"
        Label338.Size = New System.Drawing.Size(152, 15)
        Label338.TabIndex = 51
        Label338.Text = "107 - non trattenuto"
        Label338.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001106
        '
        txtDB001106.DecimalDigits = 2
        txtDB001106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001106.Location = New System.Drawing.Point(319, 309)
        txtDB001106.Name = "txtDB001106"
        txtDB001106.Size = New System.Drawing.Size(149, 20)
        txtDB001106.TabIndex = 50
        txtDB001106.Text = "0,00"
        txtDB001106.Value = CType(0.0R, Double)
        txtDB001106.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001106.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label339
        '
        Label339.BackColor = System.Drawing.Color.Transparent
        Label339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label339.Location = New System.Drawing.Point(316, 291)
        Label339.Name = "Label339"
        Label339.Size = New System.Drawing.Size(152, 15)
        Label339.TabIndex = 49
        Label339.Text = "106 - Trattenuto"
        Label339.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label334
        '
        Label334.BackColor = System.Drawing.Color.Transparent
        Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label334.Location = New System.Drawing.Point(6, 272)
        Label334.Name = "Label334"
        Label334.Size = New System.Drawing.Size(304, 23)
        Label334.TabIndex = 43
        Label334.Text = "      IMPOSTA SOSTITUTIVA PREMI DI PRODUTTIVITÀ      "
        Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001102
        '
        txtDB001102.DecimalDigits = 2
        txtDB001102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001102.Location = New System.Drawing.Point(164, 309)
        txtDB001102.Name = "txtDB001102"
        txtDB001102.Size = New System.Drawing.Size(149, 20)
        txtDB001102.TabIndex = 47
        txtDB001102.Text = "0,00"
        txtDB001102.Value = CType(0.0R, Double)
        txtDB001102.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001102.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label335
        '
        Label335.BackColor = System.Drawing.Color.Transparent
        Label335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label335.Location = New System.Drawing.Point(161, 291)
        Label335.Name = "Label335"
        Label335.Size = New System.Drawing.Size(152, 15)
        Label335.TabIndex = 46
        Label335.Text = "102 - non trattenuto"
        Label335.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001101
        '
        txtDB001101.DecimalDigits = 2
        txtDB001101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001101.Location = New System.Drawing.Point(9, 309)
        txtDB001101.Name = "txtDB001101"
        txtDB001101.Size = New System.Drawing.Size(149, 20)
        txtDB001101.TabIndex = 45
        txtDB001101.Text = "0,00"
        txtDB001101.Value = CType(0.0R, Double)
        txtDB001101.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001101.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label336
        '
        Label336.BackColor = System.Drawing.Color.Transparent
        Label336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label336.Location = New System.Drawing.Point(6, 291)
        Label336.Name = "Label336"
        Label336.Size = New System.Drawing.Size(152, 15)
        Label336.TabIndex = 44
        Label336.Text = "101 - Trattenuto"
        Label336.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label329
        '
        Label329.BackColor = System.Drawing.Color.Transparent
        Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label329.Location = New System.Drawing.Point(6, 214)
        Label329.Name = "Label329"
        Label329.Size = New System.Drawing.Size(816, 23)
        Label329.TabIndex = 34
        Label329.Text = resources.GetString("Label329.Text")
        Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001094
        '
        txtDB001094.DecimalDigits = 2
        txtDB001094.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001094.Location = New System.Drawing.Point(474, 251)
        txtDB001094.Name = "txtDB001094"
        txtDB001094.Size = New System.Drawing.Size(149, 20)
        txtDB001094.TabIndex = 42
        txtDB001094.Text = "0,00"
        txtDB001094.Value = CType(0.0R, Double)
        txtDB001094.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001094.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label330
        '
        Label330.BackColor = System.Drawing.Color.Transparent
        Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label330.Location = New System.Drawing.Point(471, 233)
        Label330.Name = "Label330"
        Label330.Size = New System.Drawing.Size(152, 15)
        Label330.TabIndex = 41
        Label330.Text = "94 - non rimborsato"
        Label330.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001093
        '
        txtDB001093.DecimalDigits = 2
        txtDB001093.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001093.Location = New System.Drawing.Point(319, 251)
        txtDB001093.Name = "txtDB001093"
        txtDB001093.Size = New System.Drawing.Size(149, 20)
        txtDB001093.TabIndex = 40
        txtDB001093.Text = "0,00"
        txtDB001093.Value = CType(0.0R, Double)
        txtDB001093.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001093.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label331
        '
        Label331.BackColor = System.Drawing.Color.Transparent
        Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label331.Location = New System.Drawing.Point(316, 233)
        Label331.Name = "Label331"
        Label331.Size = New System.Drawing.Size(152, 15)
        Label331.TabIndex = 39
        Label331.Text = "93 - non trattenuto"
        Label331.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001092
        '
        txtDB001092.DecimalDigits = 2
        txtDB001092.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001092.Location = New System.Drawing.Point(164, 251)
        txtDB001092.Name = "txtDB001092"
        txtDB001092.Size = New System.Drawing.Size(149, 20)
        txtDB001092.TabIndex = 38
        txtDB001092.Text = "0,00"
        txtDB001092.Value = CType(0.0R, Double)
        txtDB001092.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001092.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label332
        '
        Label332.BackColor = System.Drawing.Color.Transparent
        Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label332.Location = New System.Drawing.Point(161, 233)
        Label332.Name = "Label332"
        Label332.Size = New System.Drawing.Size(152, 15)
        Label332.TabIndex = 37
        Label332.Text = "92 - Rimborsato"
        Label332.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001091
        '
        txtDB001091.DecimalDigits = 2
        txtDB001091.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001091.Location = New System.Drawing.Point(9, 251)
        txtDB001091.Name = "txtDB001091"
        txtDB001091.Size = New System.Drawing.Size(149, 20)
        txtDB001091.TabIndex = 36
        txtDB001091.Text = "0,00"
        txtDB001091.Value = CType(0.0R, Double)
        txtDB001091.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001091.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label333
        '
        Label333.BackColor = System.Drawing.Color.Transparent
        Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label333.Location = New System.Drawing.Point(6, 233)
        Label333.Name = "Label333"
        Label333.Size = New System.Drawing.Size(152, 15)
        Label333.TabIndex = 35
        Label333.Text = "91 - Trattenuto"
        Label333.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001085
        '
        txtDB001085.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDB001085.Location = New System.Drawing.Point(658, 193)
        txtDB001085.MaxLength = 4
        txtDB001085.Name = "txtDB001085"
        txtDB001085.Size = New System.Drawing.Size(50, 20)
        txtDB001085.TabIndex = 33
        txtDB001085.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDB001085.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label323
        '
        Label323.BackColor = System.Drawing.Color.Transparent
        Label323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label323.Location = New System.Drawing.Point(626, 175)
        Label323.Name = "Label323"
        Label323.Size = New System.Drawing.Size(111, 15)
        Label323.TabIndex = 32
        Label323.Text = "85 - Codice Comune"
        Label323.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label324
        '
        Label324.BackColor = System.Drawing.Color.Transparent
        Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label324.Location = New System.Drawing.Point(6, 156)
        Label324.Name = "Label324"
        Label324.Size = New System.Drawing.Size(819, 23)
        Label324.TabIndex = 23
        Label324.Text = resources.GetString("Label324.Text")
        Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001084
        '
        txtDB001084.DecimalDigits = 2
        txtDB001084.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001084.Location = New System.Drawing.Point(474, 193)
        txtDB001084.Name = "txtDB001084"
        txtDB001084.Size = New System.Drawing.Size(149, 20)
        txtDB001084.TabIndex = 31
        txtDB001084.Text = "0,00"
        txtDB001084.Value = CType(0.0R, Double)
        txtDB001084.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001084.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label325
        '
        Label325.BackColor = System.Drawing.Color.Transparent
        Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label325.Location = New System.Drawing.Point(471, 175)
        Label325.Name = "Label325"
        Label325.Size = New System.Drawing.Size(152, 15)
        Label325.TabIndex = 30
        Label325.Text = "84 - non rimborsato"
        Label325.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001083
        '
        txtDB001083.DecimalDigits = 2
        txtDB001083.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001083.Location = New System.Drawing.Point(319, 193)
        txtDB001083.Name = "txtDB001083"
        txtDB001083.Size = New System.Drawing.Size(149, 20)
        txtDB001083.TabIndex = 29
        txtDB001083.Text = "0,00"
        txtDB001083.Value = CType(0.0R, Double)
        txtDB001083.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001083.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label326
        '
        Label326.BackColor = System.Drawing.Color.Transparent
        Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label326.Location = New System.Drawing.Point(316, 175)
        Label326.Name = "Label326"
        Label326.Size = New System.Drawing.Size(152, 15)
        Label326.TabIndex = 28
        Label326.Text = "83 - non trattenuto"
        Label326.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001082
        '
        txtDB001082.DecimalDigits = 2
        txtDB001082.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001082.Location = New System.Drawing.Point(164, 193)
        txtDB001082.Name = "txtDB001082"
        txtDB001082.Size = New System.Drawing.Size(149, 20)
        txtDB001082.TabIndex = 27
        txtDB001082.Text = "0,00"
        txtDB001082.Value = CType(0.0R, Double)
        txtDB001082.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001082.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label327
        '
        Label327.BackColor = System.Drawing.Color.Transparent
        Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label327.Location = New System.Drawing.Point(161, 175)
        Label327.Name = "Label327"
        Label327.Size = New System.Drawing.Size(152, 15)
        Label327.TabIndex = 26
        Label327.Text = "82 - Rimborsato"
        Label327.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001081
        '
        txtDB001081.DecimalDigits = 2
        txtDB001081.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001081.Location = New System.Drawing.Point(9, 193)
        txtDB001081.Name = "txtDB001081"
        txtDB001081.Size = New System.Drawing.Size(149, 20)
        txtDB001081.TabIndex = 25
        txtDB001081.Text = "0,00"
        txtDB001081.Value = CType(0.0R, Double)
        txtDB001081.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001081.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label328
        '
        Label328.BackColor = System.Drawing.Color.Transparent
        Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label328.Location = New System.Drawing.Point(6, 175)
        Label328.Name = "Label328"
        Label328.Size = New System.Drawing.Size(152, 15)
        Label328.TabIndex = 24
        Label328.Text = "81 - Trattenuto"
        Label328.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001075
        '
        txtDB001075.DecimalDigits = 0
        txtDB001075.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001075.Location = New System.Drawing.Point(658, 135)
        txtDB001075.Name = "txtDB001075"
        txtDB001075.Size = New System.Drawing.Size(47, 20)
        txtDB001075.TabIndex = 22
        txtDB001075.Text = "0"
        txtDB001075.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDB001075.Value = 0
        txtDB001075.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDB001075.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label322
        '
        Label322.BackColor = System.Drawing.Color.Transparent
        Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label322.Location = New System.Drawing.Point(626, 117)
        Label322.Name = "Label322"
        Label322.Size = New System.Drawing.Size(111, 15)
        Label322.TabIndex = 21
        Label322.Text = "75 - Codice Regione"
        Label322.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label51
        '
        Label51.BackColor = System.Drawing.Color.Transparent
        Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.Location = New System.Drawing.Point(6, 98)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(819, 23)
        Label51.TabIndex = 12
        Label51.Text = resources.GetString("Label51.Text")
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001074
        '
        txtDB001074.DecimalDigits = 2
        txtDB001074.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001074.Location = New System.Drawing.Point(474, 135)
        txtDB001074.Name = "txtDB001074"
        txtDB001074.Size = New System.Drawing.Size(149, 20)
        txtDB001074.TabIndex = 20
        txtDB001074.Text = "0,00"
        txtDB001074.Value = CType(0.0R, Double)
        txtDB001074.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001074.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label52
        '
        Label52.BackColor = System.Drawing.Color.Transparent
        Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(471, 117)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(152, 15)
        Label52.TabIndex = 19
        Label52.Text = "74 - non rimborsato"
        Label52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001073
        '
        txtDB001073.DecimalDigits = 2
        txtDB001073.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001073.Location = New System.Drawing.Point(319, 135)
        txtDB001073.Name = "txtDB001073"
        txtDB001073.Size = New System.Drawing.Size(149, 20)
        txtDB001073.TabIndex = 18
        txtDB001073.Text = "0,00"
        txtDB001073.Value = CType(0.0R, Double)
        txtDB001073.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label53
        '
        Label53.BackColor = System.Drawing.Color.Transparent
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.Location = New System.Drawing.Point(316, 117)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(152, 15)
        Label53.TabIndex = 17
        Label53.Text = "73 - non trattenuto"
        Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001072
        '
        txtDB001072.DecimalDigits = 2
        txtDB001072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001072.Location = New System.Drawing.Point(164, 135)
        txtDB001072.Name = "txtDB001072"
        txtDB001072.Size = New System.Drawing.Size(149, 20)
        txtDB001072.TabIndex = 16
        txtDB001072.Text = "0,00"
        txtDB001072.Value = CType(0.0R, Double)
        txtDB001072.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label320
        '
        Label320.BackColor = System.Drawing.Color.Transparent
        Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label320.Location = New System.Drawing.Point(161, 117)
        Label320.Name = "Label320"
        Label320.Size = New System.Drawing.Size(152, 15)
        Label320.TabIndex = 15
        Label320.Text = "72 - Rimborsato"
        Label320.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001071
        '
        txtDB001071.DecimalDigits = 2
        txtDB001071.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001071.Location = New System.Drawing.Point(9, 135)
        txtDB001071.Name = "txtDB001071"
        txtDB001071.Size = New System.Drawing.Size(149, 20)
        txtDB001071.TabIndex = 14
        txtDB001071.Text = "0,00"
        txtDB001071.Value = CType(0.0R, Double)
        txtDB001071.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001071.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label321
        '
        Label321.BackColor = System.Drawing.Color.Transparent
        Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label321.Location = New System.Drawing.Point(6, 117)
        Label321.Name = "Label321"
        Label321.Size = New System.Drawing.Size(152, 15)
        Label321.TabIndex = 13
        Label321.Text = "71 - Trattenuto"
        Label321.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label50
        '
        Label50.BackColor = System.Drawing.Color.Transparent
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.Location = New System.Drawing.Point(9, 39)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(819, 23)
        Label50.TabIndex = 3
        Label50.Text = resources.GetString("Label50.Text")
        Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001064
        '
        txtDB001064.DecimalDigits = 2
        txtDB001064.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001064.Location = New System.Drawing.Point(474, 77)
        txtDB001064.Name = "txtDB001064"
        txtDB001064.Size = New System.Drawing.Size(149, 20)
        txtDB001064.TabIndex = 11
        txtDB001064.Text = "0,00"
        txtDB001064.Value = CType(0.0R, Double)
        txtDB001064.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001064.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label59
        '
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.Location = New System.Drawing.Point(471, 59)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(152, 15)
        Label59.TabIndex = 10
        Label59.Text = "64 - non rimborsato"
        Label59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001063
        '
        txtDB001063.DecimalDigits = 2
        txtDB001063.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001063.Location = New System.Drawing.Point(319, 77)
        txtDB001063.Name = "txtDB001063"
        txtDB001063.Size = New System.Drawing.Size(149, 20)
        txtDB001063.TabIndex = 9
        txtDB001063.Text = "0,00"
        txtDB001063.Value = CType(0.0R, Double)
        txtDB001063.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        txtDB001063.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label60
        '
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.Location = New System.Drawing.Point(316, 59)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(152, 15)
        Label60.TabIndex = 8
        Label60.Text = "63 - non trattenuto"
        Label60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001062
        '
        txtDB001062.DecimalDigits = 2
        txtDB001062.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDB001062.Location = New System.Drawing.Point(164, 77)
    End Sub
End Class
