Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        '
        'txtDB001062
        '
        Me.txtDB001062.Name = "txtDB001062"
        Me.txtDB001062.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001062.TabIndex = 7
        Me.txtDB001062.Text = "0,00"
        Me.txtDB001062.Value = 0.0R
        Me.txtDB001062.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001062.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(161, 59)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(152, 15)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "62 - Rimborsato"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001061
        '
        Me.txtDB001061.DecimalDigits = 2
        Me.txtDB001061.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001061.Location = New System.Drawing.Point(9, 77)
        Me.txtDB001061.Name = "txtDB001061"
        Me.txtDB001061.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001061.TabIndex = 5
        Me.txtDB001061.Text = "0,00"
        Me.txtDB001061.Value = 0.0R
        Me.txtDB001061.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001061.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(6, 59)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(152, 15)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "61 - Trattenuto"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001052
        '
        Me.chkDB001052.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001052.Location = New System.Drawing.Point(227, 16)
        Me.chkDB001052.Name = "chkDB001052"
        Me.chkDB001052.Size = New System.Drawing.Size(172, 23)
        Me.chkDB001052.TabIndex = 2
        Me.chkDB001052.Text = "52 - Assistenza fiscale diretta"
        Me.chkDB001052.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(6, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(60, 15)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "51 - Esito"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001051
        '
        Me.cmbDB001051.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001051.Location = New System.Drawing.Point(72, 19)
        Me.cmbDB001051.Name = "cmbDB001051"
        Me.cmbDB001051.Size = New System.Drawing.Size(149, 20)
        Me.cmbDB001051.TabIndex = 1
        Me.cmbDB001051.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiTabPageG3
        '
        Me.UiTabPageG3.Controls.Add(Me.UiGroupBox6)
        Me.UiTabPageG3.Controls.Add(Me.UiGroupBox13)
        Me.UiTabPageG3.Key = "UiTabPageG3"
        Me.UiTabPageG3.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG3.Name = "UiTabPageG3"
        Me.UiTabPageG3.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG3.TabStop = True
        Me.UiTabPageG3.Text = "DATI FISCALI pag.3"
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox6.Controls.Add(Me.txtDB001324)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001322)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001321)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001333)
        Me.UiGroupBox6.Controls.Add(Me.Label368)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001332)
        Me.UiGroupBox6.Controls.Add(Me.Label369)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001331)
        Me.UiGroupBox6.Controls.Add(Me.Label370)
        Me.UiGroupBox6.Controls.Add(Me.chkDB001328)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001327)
        Me.UiGroupBox6.Controls.Add(Me.Label371)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001326)
        Me.UiGroupBox6.Controls.Add(Me.Label372)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001325)
        Me.UiGroupBox6.Controls.Add(Me.Label373)
        Me.UiGroupBox6.Controls.Add(Me.Label374)
        Me.UiGroupBox6.Controls.Add(Me.chkDB001323)
        Me.UiGroupBox6.Controls.Add(Me.Label375)
        Me.UiGroupBox6.Controls.Add(Me.Label376)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001312)
        Me.UiGroupBox6.Controls.Add(Me.Label377)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001311)
        Me.UiGroupBox6.Controls.Add(Me.Label378)
        Me.UiGroupBox6.Controls.Add(Me.Label379)
        Me.UiGroupBox6.Controls.Add(Me.Label380)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001307)
        Me.UiGroupBox6.Controls.Add(Me.Label381)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001306)
        Me.UiGroupBox6.Controls.Add(Me.Label382)
        Me.UiGroupBox6.Controls.Add(Me.Label383)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001302)
        Me.UiGroupBox6.Controls.Add(Me.Label384)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001301)
        Me.UiGroupBox6.Controls.Add(Me.Label385)
        Me.UiGroupBox6.Controls.Add(Me.Label386)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001294)
        Me.UiGroupBox6.Controls.Add(Me.Label387)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001293)
        Me.UiGroupBox6.Controls.Add(Me.Label388)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001292)
        Me.UiGroupBox6.Controls.Add(Me.Label389)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001291)
        Me.UiGroupBox6.Controls.Add(Me.Label390)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001285)
        Me.UiGroupBox6.Controls.Add(Me.Label391)
        Me.UiGroupBox6.Controls.Add(Me.Label392)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001284)
        Me.UiGroupBox6.Controls.Add(Me.Label393)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001283)
        Me.UiGroupBox6.Controls.Add(Me.Label394)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001282)
        Me.UiGroupBox6.Controls.Add(Me.Label395)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001281)
        Me.UiGroupBox6.Controls.Add(Me.Label396)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001275)
        Me.UiGroupBox6.Controls.Add(Me.Label397)
        Me.UiGroupBox6.Controls.Add(Me.Label398)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001274)
        Me.UiGroupBox6.Controls.Add(Me.Label399)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001273)
        Me.UiGroupBox6.Controls.Add(Me.Label400)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001272)
        Me.UiGroupBox6.Controls.Add(Me.Label401)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001271)
        Me.UiGroupBox6.Controls.Add(Me.Label402)
        Me.UiGroupBox6.Controls.Add(Me.Label403)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001264)
        Me.UiGroupBox6.Controls.Add(Me.Label404)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001263)
        Me.UiGroupBox6.Controls.Add(Me.Label405)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001262)
        Me.UiGroupBox6.Controls.Add(Me.Label406)
        Me.UiGroupBox6.Controls.Add(Me.txtDB001261)
        Me.UiGroupBox6.Controls.Add(Me.Label407)
        Me.UiGroupBox6.Location = New System.Drawing.Point(3, 62)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Size = New System.Drawing.Size(855, 411)
        Me.UiGroupBox6.TabIndex = 1
        Me.UiGroupBox6.Text = "ASSISTENZA FISCALE 730/2015 CONIUGE"
        Me.UiGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB001324
        '
        Me.txtDB001324.DecimalDigits = 2
        Me.txtDB001324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001324.Location = New System.Drawing.Point(721, 326)
        Me.txtDB001324.Name = "txtDB001324"
        Me.txtDB001324.Size = New System.Drawing.Size(129, 20)
        Me.txtDB001324.TabIndex = 59
        Me.txtDB001324.Text = "0,00"
        Me.txtDB001324.Value = 0.0R
        Me.txtDB001324.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001324.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001322
        '
        Me.txtDB001322.DecimalDigits = 2
        Me.txtDB001322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001322.Location = New System.Drawing.Point(453, 326)
        Me.txtDB001322.Name = "txtDB001322"
        Me.txtDB001322.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001322.TabIndex = 56
        Me.txtDB001322.Text = "0,00"
        Me.txtDB001322.Value = 0.0R
        Me.txtDB001322.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001322.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001321
        '
        Me.txtDB001321.DecimalDigits = 2
        Me.txtDB001321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001321.Location = New System.Drawing.Point(319, 326)
        Me.txtDB001321.Name = "txtDB001321"
        Me.txtDB001321.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001321.TabIndex = 54
        Me.txtDB001321.Text = "0,00"
        Me.txtDB001321.Value = 0.0R
        Me.txtDB001321.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001321.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001333
        '
        Me.txtDB001333.DecimalDigits = 2
        Me.txtDB001333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001333.Location = New System.Drawing.Point(704, 379)
        Me.txtDB001333.Name = "txtDB001333"
        Me.txtDB001333.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001333.TabIndex = 72
        Me.txtDB001333.Text = "0,00"
        Me.txtDB001333.Value = 0.0R
        Me.txtDB001333.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001333.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.Transparent
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(704, 349)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(114, 30)
        Me.Label368.TabIndex = 71
        Me.Label368.Text = "333 - Acconti cedolare secca sospesi"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001332
        '
        Me.txtDB001332.DecimalDigits = 2
        Me.txtDB001332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001332.Location = New System.Drawing.Point(584, 379)
        Me.txtDB001332.Name = "txtDB001332"
        Me.txtDB001332.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001332.TabIndex = 70
        Me.txtDB001332.Text = "0,00"
        Me.txtDB001332.Value = 0.0R
        Me.txtDB001332.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001332.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(584, 348)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(114, 30)
        Me.Label369.TabIndex = 69
        Me.Label369.Text = "332 - Acc. add. com. Irpef sospeso"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001331
        '
        Me.txtDB001331.DecimalDigits = 2
        Me.txtDB001331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001331.Location = New System.Drawing.Point(464, 379)
        Me.txtDB001331.Name = "txtDB001331"
        Me.txtDB001331.Size = New System.Drawing.Size(114, 20)
        Me.txtDB001331.TabIndex = 68
        Me.txtDB001331.Text = "0,00"
        Me.txtDB001331.Value = 0.0R
        Me.txtDB001331.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001331.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(461, 347)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(117, 30)
        Me.Label370.TabIndex = 67
        Me.Label370.Text = "331 - Acconti Irpef sospesi"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001328
        '
        Me.chkDB001328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001328.Location = New System.Drawing.Point(360, 366)
        Me.chkDB001328.Name = "chkDB001328"
        Me.chkDB001328.Size = New System.Drawing.Size(115, 33)
        Me.chkDB001328.TabIndex = 66
        Me.chkDB001328.Text = "328 - Richiesta di minor acconto"
        Me.chkDB001328.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB001327
        '
        Me.txtDB001327.DecimalDigits = 2
        Me.txtDB001327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001327.Location = New System.Drawing.Point(226, 379)
        Me.txtDB001327.Name = "txtDB001327"
        Me.txtDB001327.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001327.TabIndex = 65
        Me.txtDB001327.Text = "0,00"
        Me.txtDB001327.Value = 0.0R
        Me.txtDB001327.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001327.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(213, 347)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(141, 30)
        Me.Label371.TabIndex = 64
        Me.Label371.Text = "327 - Seconda o unica rata di acconto cedolare secca"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001326
        '
        Me.txtDB001326.DecimalDigits = 2
        Me.txtDB001326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001326.Location = New System.Drawing.Point(82, 379)
        Me.txtDB001326.Name = "txtDB001326"
        Me.txtDB001326.Size = New System.Drawing.Size(128, 20)
        Me.txtDB001326.TabIndex = 63
        Me.txtDB001326.Text = "0,00"
        Me.txtDB001326.Value = 0.0R
        Me.txtDB001326.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001326.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(79, 347)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(131, 30)
        Me.Label372.TabIndex = 62
        Me.Label372.Text = "326 - Prima rata di acconto cedolare secca"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001325
        '
        Me.txtDB001325.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001325.Location = New System.Drawing.Point(19, 379)
        Me.txtDB001325.MaxLength = 4
        Me.txtDB001325.Name = "txtDB001325"
        Me.txtDB001325.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001325.TabIndex = 61
        Me.txtDB001325.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001325.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.Transparent
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(6, 347)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(70, 30)
        Me.Label373.TabIndex = 60
        Me.Label373.Text = "325 - Codice Comune"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.Transparent
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(717, 289)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(131, 32)
        Me.Label374.TabIndex = 58
        Me.Label374.Text = "324 - Acconto addizionale comunale all’Irpef"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001323
        '
        Me.chkDB001323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001323.Location = New System.Drawing.Point(608, 308)
        Me.chkDB001323.Name = "chkDB001323"
        Me.chkDB001323.Size = New System.Drawing.Size(113, 38)
        Me.chkDB001323.TabIndex = 57
        Me.chkDB001323.Text = "323 - Richiesta di minor acconto"
        Me.chkDB001323.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.Transparent
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(450, 291)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(160, 32)
        Me.Label375.TabIndex = 55
        Me.Label375.Text = "322 - Secondo o unico acconto Irpef trattenuto nell’anno"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.Transparent
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(316, 291)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(131, 32)
        Me.Label376.TabIndex = 53
        Me.Label376.Text = "321 - Primo acconto Irpef trattenuto nell’anno"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001312
        '
        Me.txtDB001312.DecimalDigits = 2
        Me.txtDB001312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001312.Location = New System.Drawing.Point(164, 326)
        Me.txtDB001312.Name = "txtDB001312"
        Me.txtDB001312.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001312.TabIndex = 52
        Me.txtDB001312.Text = "0,00"
        Me.txtDB001312.Value = 0.0R
        Me.txtDB001312.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001312.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.Transparent
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(161, 308)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(152, 15)
        Me.Label377.TabIndex = 51
        Me.Label377.Text = "312 - non trattenuto"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001311
        '
        Me.txtDB001311.DecimalDigits = 2
        Me.txtDB001311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001311.Location = New System.Drawing.Point(9, 326)
        Me.txtDB001311.Name = "txtDB001311"
        Me.txtDB001311.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001311.TabIndex = 50
        Me.txtDB001311.Text = "0,00"
        Me.txtDB001311.Value = 0.0R
        Me.txtDB001311.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001311.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.Transparent
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(6, 308)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(152, 15)
        Me.Label378.TabIndex = 49
        Me.Label378.Text = "311 - Trattenuto"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.Color.Transparent
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(7, 291)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(304, 20)
        Me.Label379.TabIndex = 48
        Me.Label379.Text = "                   ACCONTO TASSAZIONE SEPARATA                 "
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.Transparent
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(316, 234)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(304, 20)
        Me.Label380.TabIndex = 43
        Me.Label380.Text = "                        CONTRIBUTO DI SOLIDARIETÀ                     "
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001307
        '
        Me.txtDB001307.DecimalDigits = 2
        Me.txtDB001307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001307.Location = New System.Drawing.Point(474, 270)
        Me.txtDB001307.Name = "txtDB001307"
        Me.txtDB001307.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001307.TabIndex = 47
        Me.txtDB001307.Text = "0,00"
        Me.txtDB001307.Value = 0.0R
        Me.txtDB001307.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001307.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label381
        '
        Me.Label381.BackColor = System.Drawing.Color.Transparent
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(471, 253)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(152, 15)
        Me.Label381.TabIndex = 46
        Me.Label381.Text = "307 - non trattenuto"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001306
        '
        Me.txtDB001306.DecimalDigits = 2
        Me.txtDB001306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001306.Location = New System.Drawing.Point(319, 270)
        Me.txtDB001306.Name = "txtDB001306"
        Me.txtDB001306.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001306.TabIndex = 45
        Me.txtDB001306.Text = "0,00"
        Me.txtDB001306.Value = 0.0R
        Me.txtDB001306.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001306.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(316, 253)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(152, 15)
        Me.Label382.TabIndex = 44
        Me.Label382.Text = "306 - Trattenuto"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.Transparent
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(3, 234)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(304, 20)
        Me.Label383.TabIndex = 38
        Me.Label383.Text = "      IMPOSTA SOSTITUTIVA PREMI DI PRODUTTIVITÀ      "
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001302
        '
        Me.txtDB001302.DecimalDigits = 2
        Me.txtDB001302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001302.Location = New System.Drawing.Point(164, 270)
        Me.txtDB001302.Name = "txtDB001302"
        Me.txtDB001302.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001302.TabIndex = 42
        Me.txtDB001302.Text = "0,00"
        Me.txtDB001302.Value = 0.0R
        Me.txtDB001302.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001302.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.Transparent
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(161, 253)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(152, 15)
        Me.Label384.TabIndex = 41
        Me.Label384.Text = "302 - non trattenuto"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001301
        '
        Me.txtDB001301.DecimalDigits = 2
        Me.txtDB001301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001301.Location = New System.Drawing.Point(9, 270)
        Me.txtDB001301.Name = "txtDB001301"
        Me.txtDB001301.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001301.TabIndex = 40
        Me.txtDB001301.Text = "0,00"
        Me.txtDB001301.Value = 0.0R
        Me.txtDB001301.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001301.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.Transparent
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(6, 253)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(152, 15)
        Me.Label385.TabIndex = 39
        Me.Label385.Text = "301 - Trattenuto"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.Transparent
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(3, 177)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(816, 20)
        Me.Label386.TabIndex = 29
        Me.Label386.Text = resources.GetString("Label386.Text")
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001294
        '
        Me.txtDB001294.DecimalDigits = 2
        Me.txtDB001294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001294.Location = New System.Drawing.Point(474, 213)
        Me.txtDB001294.Name = "txtDB001294"
        Me.txtDB001294.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001294.TabIndex = 37
        Me.txtDB001294.Text = "0,00"
        Me.txtDB001294.Value = 0.0R
        Me.txtDB001294.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001294.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.Transparent
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(471, 196)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(152, 15)
        Me.Label387.TabIndex = 36
        Me.Label387.Text = "294 - non rimborsato"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001293
        '
        Me.txtDB001293.DecimalDigits = 2
        Me.txtDB001293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001293.Location = New System.Drawing.Point(319, 213)
        Me.txtDB001293.Name = "txtDB001293"
        Me.txtDB001293.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001293.TabIndex = 35
        Me.txtDB001293.Text = "0,00"
        Me.txtDB001293.Value = 0.0R
        Me.txtDB001293.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001293.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.Transparent
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(316, 196)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(152, 15)
        Me.Label388.TabIndex = 34
        Me.Label388.Text = "293 - non trattenuto"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001292
        '
        Me.txtDB001292.DecimalDigits = 2
        Me.txtDB001292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001292.Location = New System.Drawing.Point(164, 213)
        Me.txtDB001292.Name = "txtDB001292"
        Me.txtDB001292.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001292.TabIndex = 33
        Me.txtDB001292.Text = "0,00"
        Me.txtDB001292.Value = 0.0R
        Me.txtDB001292.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001292.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label389
        '
        Me.Label389.BackColor = System.Drawing.Color.Transparent
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(161, 196)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(152, 15)
        Me.Label389.TabIndex = 32
        Me.Label389.Text = "292 - Rimborsato"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001291
        '
        Me.txtDB001291.DecimalDigits = 2
        Me.txtDB001291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001291.Location = New System.Drawing.Point(9, 213)
        Me.txtDB001291.Name = "txtDB001291"
        Me.txtDB001291.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001291.TabIndex = 31
        Me.txtDB001291.Text = "0,00"
        Me.txtDB001291.Value = 0.0R
        Me.txtDB001291.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001291.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.Transparent
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(6, 196)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(152, 15)
        Me.Label390.TabIndex = 30
        Me.Label390.Text = "291 - Trattenuto"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001285
        '
        Me.txtDB001285.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001285.Location = New System.Drawing.Point(658, 156)
        Me.txtDB001285.MaxLength = 4
        Me.txtDB001285.Name = "txtDB001285"
        Me.txtDB001285.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001285.TabIndex = 30
        Me.txtDB001285.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001285.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.Transparent
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(626, 138)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(111, 15)
        Me.Label391.TabIndex = 29
        Me.Label391.Text = "285 - Codice Comune"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.Transparent
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(6, 120)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(819, 20)
        Me.Label392.TabIndex = 20
        Me.Label392.Text = resources.GetString("Label392.Text")
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001284
        '
        Me.txtDB001284.DecimalDigits = 2
        Me.txtDB001284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001284.Location = New System.Drawing.Point(474, 156)
        Me.txtDB001284.Name = "txtDB001284"
        Me.txtDB001284.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001284.TabIndex = 28
        Me.txtDB001284.Text = "0,00"
        Me.txtDB001284.Value = 0.0R
        Me.txtDB001284.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001284.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.Transparent
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(471, 138)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(152, 15)
        Me.Label393.TabIndex = 27
        Me.Label393.Text = "284 - non rimborsato"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001283
        '
        Me.txtDB001283.DecimalDigits = 2
        Me.txtDB001283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001283.Location = New System.Drawing.Point(319, 156)
        Me.txtDB001283.Name = "txtDB001283"
        Me.txtDB001283.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001283.TabIndex = 26
        Me.txtDB001283.Text = "0,00"
        Me.txtDB001283.Value = 0.0R
        Me.txtDB001283.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001283.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.Transparent
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(316, 138)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(152, 15)
        Me.Label394.TabIndex = 25
        Me.Label394.Text = "283 - non trattenuto"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001282
        '
        Me.txtDB001282.DecimalDigits = 2
        Me.txtDB001282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001282.Location = New System.Drawing.Point(164, 156)
        Me.txtDB001282.Name = "txtDB001282"
        Me.txtDB001282.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001282.TabIndex = 24
        Me.txtDB001282.Text = "0,00"
        Me.txtDB001282.Value = 0.0R
        Me.txtDB001282.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001282.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label395
        '
        Me.Label395.BackColor = System.Drawing.Color.Transparent
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(161, 138)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(152, 15)
        Me.Label395.TabIndex = 23
        Me.Label395.Text = "282 - Rimborsato"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001281
        '
        Me.txtDB001281.DecimalDigits = 2
        Me.txtDB001281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001281.Location = New System.Drawing.Point(9, 156)
        Me.txtDB001281.Name = "txtDB001281"
        Me.txtDB001281.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001281.TabIndex = 22
        Me.txtDB001281.Text = "0,00"
        Me.txtDB001281.Value = 0.0R
        Me.txtDB001281.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001281.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label396
        '
        Me.Label396.BackColor = System.Drawing.Color.Transparent
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
