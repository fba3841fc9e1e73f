Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.Label231.Text = "Codice fiscale"
        Me.chkDB601001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB601001.Location = New System.Drawing.Point(48, 44)
        Me.chkDB601001.Name = "chkDB601001"
        Me.chkDB601001.Size = New System.Drawing.Size(90, 20)
        Me.chkDB601001.TabIndex = 5
        Me.chkDB601001.Text = "Coniuge"
        Me.chkDB601001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(27, 286)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(303, 13)
        Me.Label219.TabIndex = 75
        Me.Label219.Text = "10    Percentuale di detrazione spettante per famiglie numerose"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(26, 256)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(13, 13)
        Me.Label218.TabIndex = 68
        Me.Label218.Text = "9"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(28, 230)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(13, 13)
        Me.Label217.TabIndex = 60
        Me.Label217.Text = "8"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(28, 204)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(13, 13)
        Me.Label216.TabIndex = 52
        Me.Label216.Text = "7"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(28, 178)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(13, 13)
        Me.Label215.TabIndex = 44
        Me.Label215.Text = "6"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(26, 152)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(13, 13)
        Me.Label214.TabIndex = 36
        Me.Label214.Text = "5"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(26, 126)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(13, 13)
        Me.Label213.TabIndex = 28
        Me.Label213.Text = "4"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(28, 100)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(13, 13)
        Me.Label212.TabIndex = 20
        Me.Label212.Text = "3"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(26, 74)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(13, 13)
        Me.Label211.TabIndex = 11
        Me.Label211.Text = "2"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(27, 48)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(13, 13)
        Me.Label210.TabIndex = 6
        Me.Label210.Text = "1"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(26, 28)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(112, 13)
        Me.Label209.TabIndex = 0
        Me.Label209.Text = "Relazione di parentela"
        '
        'UiTabPageG10
        '
        Me.UiTabPageG10.Controls.Add(Me.UiGroupBox34)
        Me.UiTabPageG10.Controls.Add(Me.UiGroupBox26)
        Me.UiTabPageG10.Key = "UiTabPageG10"
        Me.UiTabPageG10.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG10.Name = "UiTabPageG10"
        Me.UiTabPageG10.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG10.TabStop = True
        Me.UiTabPageG10.Text = "DATI PREVIDENZIALI ED ASSISTENZIALI pag.10"
        '
        'UiGroupBox34
        '
        Me.UiGroupBox34.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox37)
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox36)
        Me.UiGroupBox34.Controls.Add(Me.UiGroupBox35)
        Me.UiGroupBox34.Location = New System.Drawing.Point(7, 54)
        Me.UiGroupBox34.Name = "UiGroupBox34"
        Me.UiGroupBox34.Size = New System.Drawing.Size(846, 450)
        Me.UiGroupBox34.TabIndex = 1
        Me.UiGroupBox34.Text = "INPS"
        Me.UiGroupBox34.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UiGroupBox37
        '
        Me.UiGroupBox37.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox37.Controls.Add(Me.txtDC001032)
        Me.UiGroupBox37.Controls.Add(Me.Label253)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001031)
        Me.UiGroupBox37.Controls.Add(Me.Label254)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001030)
        Me.UiGroupBox37.Controls.Add(Me.Label255)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001029)
        Me.UiGroupBox37.Controls.Add(Me.Label256)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001028)
        Me.UiGroupBox37.Controls.Add(Me.Label257)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001027)
        Me.UiGroupBox37.Controls.Add(Me.Label252)
        Me.UiGroupBox37.Controls.Add(Me.Label251)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001022)
        Me.UiGroupBox37.Controls.Add(Me.Label250)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001021)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001020)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001B19)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001A19)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001018)
        Me.UiGroupBox37.Controls.Add(Me.Label249)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001017)
        Me.UiGroupBox37.Controls.Add(Me.Label248)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001016)
        Me.UiGroupBox37.Controls.Add(Me.Label247)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001015)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001026)
        Me.UiGroupBox37.Controls.Add(Me.Label240)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001025)
        Me.UiGroupBox37.Controls.Add(Me.Label241)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001024)
        Me.UiGroupBox37.Controls.Add(Me.Label242)
        Me.UiGroupBox37.Controls.Add(Me.txtDC001023)
        Me.UiGroupBox37.Controls.Add(Me.Label243)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_12)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_11)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_10)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_9)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_8)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_7)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_6)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_5)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_4)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_3)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_2)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001034_1)
        Me.UiGroupBox37.Controls.Add(Me.Label244)
        Me.UiGroupBox37.Controls.Add(Me.Label245)
        Me.UiGroupBox37.Controls.Add(Me.chkDC001033)
        Me.UiGroupBox37.Controls.Add(Me.Label246)
        Me.UiGroupBox37.Location = New System.Drawing.Point(6, 234)
        Me.UiGroupBox37.Name = "UiGroupBox37"
        Me.UiGroupBox37.Size = New System.Drawing.Size(831, 213)
        Me.UiGroupBox37.TabIndex = 2
        Me.UiGroupBox37.Text = "SEZIONE 3 INPS GESTIONE DIPENDENTI PUBBLICI (EX INPDAP)"
        Me.UiGroupBox37.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDC001032
        '
        Me.txtDC001032.DecimalDigits = 2
        Me.txtDC001032.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001032.Location = New System.Drawing.Point(655, 137)
        Me.txtDC001032.Name = "txtDC001032"
        Me.txtDC001032.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001032.TabIndex = 33
        Me.txtDC001032.Text = "0,00"
        Me.txtDC001032.Value = 0.0R
        Me.txtDC001032.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001032.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(652, 119)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(173, 15)
        Me.Label253.TabIndex = 32
        Me.Label253.Text = "32 - Tot. contr. ENPDEP/ENAM"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001031
        '
        Me.txtDC001031.DecimalDigits = 2
        Me.txtDC001031.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001031.Location = New System.Drawing.Point(500, 137)
        Me.txtDC001031.Name = "txtDC001031"
        Me.txtDC001031.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001031.TabIndex = 31
        Me.txtDC001031.Text = "0,00"
        Me.txtDC001031.Value = 0.0R
        Me.txtDC001031.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001031.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(497, 119)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(152, 15)
        Me.Label254.TabIndex = 30
        Me.Label254.Text = "31 - Tot.imp. ENPDEP/ENAM"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001030
        '
        Me.txtDC001030.DecimalDigits = 2
        Me.txtDC001030.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001030.Location = New System.Drawing.Point(334, 137)
        Me.txtDC001030.Name = "txtDC001030"
        Me.txtDC001030.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001030.TabIndex = 29
        Me.txtDC001030.Text = "0,00"
        Me.txtDC001030.Value = 0.0R
        Me.txtDC001030.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001030.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(342, 119)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(152, 15)
        Me.Label255.TabIndex = 28
        Me.Label255.Text = "30 - Tot. contr. Gest. Credito"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001029
        '
        Me.txtDC001029.DecimalDigits = 2
        Me.txtDC001029.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001029.Location = New System.Drawing.Point(171, 137)
        Me.txtDC001029.Name = "txtDC001029"
        Me.txtDC001029.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001029.TabIndex = 27
        Me.txtDC001029.Text = "0,00"
        Me.txtDC001029.Value = 0.0R
        Me.txtDC001029.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001029.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(168, 119)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(152, 15)
        Me.Label256.TabIndex = 26
        Me.Label256.Text = "29 - Tot. imp. Gestione Credito"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001028
        '
        Me.txtDC001028.DecimalDigits = 2
        Me.txtDC001028.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001028.Location = New System.Drawing.Point(6, 137)
        Me.txtDC001028.Name = "txtDC001028"
        Me.txtDC001028.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001028.TabIndex = 25
        Me.txtDC001028.Text = "0,00"
        Me.txtDC001028.Value = 0.0R
        Me.txtDC001028.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001028.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.Location = New System.Drawing.Point(3, 119)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(152, 15)
        Me.Label257.TabIndex = 24
        Me.Label257.Text = "28 - Totale contributi TFR"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001027
        '
        Me.txtDC001027.DecimalDigits = 2
        Me.txtDC001027.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001027.Location = New System.Drawing.Point(655, 96)
        Me.txtDC001027.Name = "txtDC001027"
        Me.txtDC001027.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001027.TabIndex = 23
        Me.txtDC001027.Text = "0,00"
        Me.txtDC001027.Value = 0.0R
        Me.txtDC001027.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001027.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(652, 78)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(152, 15)
        Me.Label252.TabIndex = 22
        Me.Label252.Text = "27 - Totale imponibile TFR"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(754, 39)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(71, 14)
        Me.Label251.TabIndex = 12
        Me.Label251.Text = "22 - Anno rif."
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001022
        '
        Me.txtDC001022.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001022.Location = New System.Drawing.Point(774, 55)
        Me.txtDC001022.MaxLength = 4
        Me.txtDC001022.Name = "txtDC001022"
        Me.txtDC001022.Size = New System.Drawing.Size(36, 20)
        Me.txtDC001022.TabIndex = 13
        Me.txtDC001022.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(514, 28)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(239, 24)
        Me.Label250.TabIndex = 6
        Me.Label250.Text = "Gest. Pens. - Prev. - Cred. - Enpdep Enam" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      18             19     " & _
            "    20             21"
        '
        'txtDC001021
        '
        Me.txtDC001021.DecimalDigits = 0
        Me.txtDC001021.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001021.FormatString = "0"
        Me.txtDC001021.Location = New System.Drawing.Point(675, 55)
        Me.txtDC001021.Name = "txtDC001021"
        Me.txtDC001021.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001021.TabIndex = 11
        Me.txtDC001021.Text = "0"
        Me.txtDC001021.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001021.Value = 0
        Me.txtDC001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDC001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001020
        '
        Me.txtDC001020.DecimalDigits = 0
        Me.txtDC001020.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001020.FormatString = "0"
        Me.txtDC001020.Location = New System.Drawing.Point(625, 55)
        Me.txtDC001020.Name = "txtDC001020"
        Me.txtDC001020.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001020.TabIndex = 10
        Me.txtDC001020.Text = "0"
        Me.txtDC001020.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001020.Value = 0
        Me.txtDC001020.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDC001020.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001B19
        '
        Me.txtDC001B19.DecimalDigits = 0
        Me.txtDC001B19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001B19.FormatString = "0"
        Me.txtDC001B19.Location = New System.Drawing.Point(592, 55)
        Me.txtDC001B19.Name = "txtDC001B19"
        Me.txtDC001B19.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001B19.TabIndex = 9
        Me.txtDC001B19.Text = "0"
        Me.txtDC001B19.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001B19.Value = 0
        Me.txtDC001B19.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDC001B19.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001A19
        '
        Me.txtDC001A19.DecimalDigits = 0
        Me.txtDC001A19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001A19.FormatString = "0"
        Me.txtDC001A19.Location = New System.Drawing.Point(574, 55)
        Me.txtDC001A19.Name = "txtDC001A19"
        Me.txtDC001A19.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001A19.TabIndex = 8
        Me.txtDC001A19.Text = "0"
        Me.txtDC001A19.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001A19.Value = 0
        Me.txtDC001A19.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDC001A19.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001018
        '
        Me.txtDC001018.DecimalDigits = 0
        Me.txtDC001018.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001018.FormatString = "0"
        Me.txtDC001018.Location = New System.Drawing.Point(534, 55)
        Me.txtDC001018.Name = "txtDC001018"
        Me.txtDC001018.Size = New System.Drawing.Size(18, 20)
        Me.txtDC001018.TabIndex = 7
        Me.txtDC001018.Text = "0"
        Me.txtDC001018.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001018.Value = 0
        Me.txtDC001018.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDC001018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(319, 39)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(189, 13)
        Me.Label249.TabIndex = 4
        Me.Label249.Text = "17 - Cod. ident. attrib. da SPT del MEF"
        '
        'txtDC001017
        '
        Me.txtDC001017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001017.Location = New System.Drawing.Point(334, 55)
        Me.txtDC001017.MaxLength = 16
        Me.txtDC001017.Name = "txtDC001017"
        Me.txtDC001017.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001017.TabIndex = 5
        Me.txtDC001017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(186, 39)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(124, 13)
        Me.Label248.TabIndex = 2
        Me.Label248.Text = "16 - Progressivo Azienda"
        '
        'txtDC001016
        '
        Me.txtDC001016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001016.Location = New System.Drawing.Point(196, 55)
        Me.txtDC001016.MaxLength = 16
        Me.txtDC001016.Name = "txtDC001016"
        Me.txtDC001016.Size = New System.Drawing.Size(124, 20)
        Me.txtDC001016.TabIndex = 3
        Me.txtDC001016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 39)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(172, 13)
        Me.Label247.TabIndex = 0
        Me.Label247.Text = "15 - Codice fiscale Amministrazione"
        '
        'txtDC001015
        '
        Me.txtDC001015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001015.Location = New System.Drawing.Point(6, 55)
        Me.txtDC001015.MaxLength = 16
        Me.txtDC001015.Name = "txtDC001015"
        Me.txtDC001015.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001015.TabIndex = 1
        Me.txtDC001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDC001026
        '
        Me.txtDC001026.DecimalDigits = 2
        Me.txtDC001026.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001026.Location = New System.Drawing.Point(500, 96)
        Me.txtDC001026.Name = "txtDC001026"
        Me.txtDC001026.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001026.TabIndex = 21
        Me.txtDC001026.Text = "0,00"
        Me.txtDC001026.Value = 0.0R
        Me.txtDC001026.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001026.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(497, 78)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(152, 15)
        Me.Label240.TabIndex = 20
        Me.Label240.Text = "26 - Totale contributi TFS"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001025
        '
        Me.txtDC001025.DecimalDigits = 2
        Me.txtDC001025.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001025.Location = New System.Drawing.Point(334, 96)
        Me.txtDC001025.Name = "txtDC001025"
        Me.txtDC001025.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001025.TabIndex = 19
        Me.txtDC001025.Text = "0,00"
        Me.txtDC001025.Value = 0.0R
        Me.txtDC001025.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001025.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(342, 78)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(152, 15)
        Me.Label241.TabIndex = 18
        Me.Label241.Text = "25 - Totale imponibili TFS"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001024
        '
        Me.txtDC001024.DecimalDigits = 2
        Me.txtDC001024.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001024.Location = New System.Drawing.Point(171, 96)
        Me.txtDC001024.Name = "txtDC001024"
        Me.txtDC001024.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001024.TabIndex = 17
        Me.txtDC001024.Text = "0,00"
        Me.txtDC001024.Value = 0.0R
        Me.txtDC001024.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001024.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(168, 78)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(152, 15)
        Me.Label242.TabIndex = 16
        Me.Label242.Text = "24 - Tot. contr.  pensionistici"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001023
        '
        Me.txtDC001023.DecimalDigits = 2
        Me.txtDC001023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001023.Location = New System.Drawing.Point(6, 96)
        Me.txtDC001023.Name = "txtDC001023"
        Me.txtDC001023.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001023.TabIndex = 15
        Me.txtDC001023.Text = "0,00"
        Me.txtDC001023.Value = 0.0R
        Me.txtDC001023.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001023.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 78)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(152, 15)
        Me.Label243.TabIndex = 14
        Me.Label243.Text = "23 - Tot. imp. pensionistico"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001034_12
        '
        Me.chkDC001034_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_12.Location = New System.Drawing.Point(794, 192)
        Me.chkDC001034_12.Name = "chkDC001034_12"
        Me.chkDC001034_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_12.TabIndex = 49
        Me.chkDC001034_12.Text = "D"
        Me.chkDC001034_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_11
        '
        Me.chkDC001034_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_11.Location = New System.Drawing.Point(754, 192)
        Me.chkDC001034_11.Name = "chkDC001034_11"
        Me.chkDC001034_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_11.TabIndex = 48
        Me.chkDC001034_11.Text = "N"
        Me.chkDC001034_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_10
        '
        Me.chkDC001034_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_10.Location = New System.Drawing.Point(714, 192)
        Me.chkDC001034_10.Name = "chkDC001034_10"
        Me.chkDC001034_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_10.TabIndex = 47
        Me.chkDC001034_10.Text = "O"
        Me.chkDC001034_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_9
        '
        Me.chkDC001034_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_9.Location = New System.Drawing.Point(678, 192)
        Me.chkDC001034_9.Name = "chkDC001034_9"
        Me.chkDC001034_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_9.TabIndex = 46
        Me.chkDC001034_9.Text = "S"
        Me.chkDC001034_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_8
        '
        Me.chkDC001034_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_8.Location = New System.Drawing.Point(638, 192)
        Me.chkDC001034_8.Name = "chkDC001034_8"
        Me.chkDC001034_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_8.TabIndex = 45
        Me.chkDC001034_8.Text = "A"
        Me.chkDC001034_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_7
        '
        Me.chkDC001034_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_7.Location = New System.Drawing.Point(598, 192)
        Me.chkDC001034_7.Name = "chkDC001034_7"
        Me.chkDC001034_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_7.TabIndex = 44
        Me.chkDC001034_7.Text = "L"
        Me.chkDC001034_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_6
        '
        Me.chkDC001034_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_6.Location = New System.Drawing.Point(558, 192)
        Me.chkDC001034_6.Name = "chkDC001034_6"
        Me.chkDC001034_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_6.TabIndex = 43
        Me.chkDC001034_6.Text = "G"
        Me.chkDC001034_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_5
        '
        Me.chkDC001034_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_5.Location = New System.Drawing.Point(518, 192)
        Me.chkDC001034_5.Name = "chkDC001034_5"
        Me.chkDC001034_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_5.TabIndex = 42
        Me.chkDC001034_5.Text = "M"
        Me.chkDC001034_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_4
        '
        Me.chkDC001034_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_4.Location = New System.Drawing.Point(478, 192)
        Me.chkDC001034_4.Name = "chkDC001034_4"
        Me.chkDC001034_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_4.TabIndex = 41
        Me.chkDC001034_4.Text = "A"
        Me.chkDC001034_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_3
        '
        Me.chkDC001034_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_3.Location = New System.Drawing.Point(438, 192)
        Me.chkDC001034_3.Name = "chkDC001034_3"
        Me.chkDC001034_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_3.TabIndex = 40
        Me.chkDC001034_3.Text = "M"
        Me.chkDC001034_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_2
        '
        Me.chkDC001034_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_2.Location = New System.Drawing.Point(398, 192)
        Me.chkDC001034_2.Name = "chkDC001034_2"
        Me.chkDC001034_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_2.TabIndex = 39
        Me.chkDC001034_2.Text = "F"
        Me.chkDC001034_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'chkDC001034_1
        '
        Me.chkDC001034_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001034_1.Location = New System.Drawing.Point(358, 193)
        Me.chkDC001034_1.Name = "chkDC001034_1"
        Me.chkDC001034_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001034_1.TabIndex = 38
        Me.chkDC001034_1.Text = "G"
        Me.chkDC001034_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(283, 173)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(51, 16)
        Me.Label244.TabIndex = 35
        Me.Label244.Text = "33 - Tutti"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(520, 173)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(152, 16)
        Me.Label245.TabIndex = 37
        Me.Label245.Text = "34 - Tutti con l’esclusione di"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001033
        '
        Me.chkDC001033.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001033.Location = New System.Drawing.Point(300, 192)
        Me.chkDC001033.Name = "chkDC001033"
        Me.chkDC001033.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001033.TabIndex = 36
        Me.chkDC001033.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(283, 160)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(545, 13)
        Me.Label246.TabIndex = 34
        Me.Label246.Text = "                                        MESI PER I QUALI È STATA PRESEN" & _
            "TATA LA DENUNCIA Uniemens                                        "
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox36
        '
        Me.UiGroupBox36.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox36.Controls.Add(Me.txtDC001012)
        Me.UiGroupBox36.Controls.Add(Me.Label239)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001011)
        Me.UiGroupBox36.Controls.Add(Me.Label230)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001010)
        Me.UiGroupBox36.Controls.Add(Me.Label234)
        Me.UiGroupBox36.Controls.Add(Me.txtDC001009)
        Me.UiGroupBox36.Controls.Add(Me.Label238)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_12)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_11)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_10)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_9)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_8)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_7)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_6)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_5)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_4)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_3)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_2)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001014_1)
        Me.UiGroupBox36.Controls.Add(Me.Label227)
        Me.UiGroupBox36.Controls.Add(Me.Label228)
        Me.UiGroupBox36.Controls.Add(Me.chkDC001013)
        Me.UiGroupBox36.Controls.Add(Me.Label229)
        Me.UiGroupBox36.Location = New System.Drawing.Point(9, 101)
        Me.UiGroupBox36.Name = "UiGroupBox36"
        Me.UiGroupBox36.Size = New System.Drawing.Size(831, 127)
        Me.UiGroupBox36.TabIndex = 1
        Me.UiGroupBox36.Text = "SEZIONE 2 COLLAB. COORDINATE E CONTINUATIVE"
        Me.UiGroupBox36.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtDC001012
        '
        Me.txtDC001012.DecimalDigits = 2
        Me.txtDC001012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001012.Location = New System.Drawing.Point(474, 46)
        Me.txtDC001012.Name = "txtDC001012"
        Me.txtDC001012.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001012.TabIndex = 7
        Me.txtDC001012.Text = "0,00"
        Me.txtDC001012.Value = 0.0R
        Me.txtDC001012.ValueType = Janus.Windows.GridEX.NumericEditValueType.FixedPointDouble
        Me.txtDC001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
