Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        '
        'cmbDB001432
        '
        Me.cmbDB001432.Size = New System.Drawing.Size(97, 20)
        Me.cmbDB001432.TabIndex = 4
        Me.cmbDB001432.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label366
        '
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(268, 9)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(566, 20)
        Me.Label366.TabIndex = 2
        Me.Label366.Text = "                                                                            ONERI DEDUCIBILI                                                                             "
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB001444
        '
        Me.chkDB001444.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001444.Location = New System.Drawing.Point(207, 159)
        Me.chkDB001444.Name = "chkDB001444"
        Me.chkDB001444.Size = New System.Drawing.Size(184, 15)
        Me.chkDB001444.TabIndex = 27
        Me.chkDB001444.Text = "444 - Assicurazioni sanitarie"
        Me.chkDB001444.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'txtDB001442
        '
        Me.txtDB001442.DecimalDigits = 2
        Me.txtDB001442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001442.Location = New System.Drawing.Point(641, 118)
        Me.txtDB001442.Name = "txtDB001442"
        Me.txtDB001442.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001442.TabIndex = 24
        Me.txtDB001442.Text = "0,00"
        Me.txtDB001442.Value = CType(0, Double)
        Me.txtDB001442.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001442.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(638, 70)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(152, 45)
        Me.Label140.TabIndex = 23
        Me.Label140.Text = "442 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali n" & _
            "on dedotti"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001441
        '
        Me.txtDB001441.DecimalDigits = 2
        Me.txtDB001441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001441.Location = New System.Drawing.Point(486, 118)
        Me.txtDB001441.Name = "txtDB001441"
        Me.txtDB001441.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001441.TabIndex = 22
        Me.txtDB001441.Text = "0,00"
        Me.txtDB001441.Value = CType(0, Double)
        Me.txtDB001441.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001441.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(483, 70)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(152, 45)
        Me.Label139.TabIndex = 21
        Me.Label139.Text = "441 - Contributi versati a enti e casse aventi esclusivamente fini assistenziali d" & _
            "edotti"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001440
        '
        Me.txtDB001440.DecimalDigits = 2
        Me.txtDB001440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001440.Location = New System.Drawing.Point(331, 118)
        Me.txtDB001440.Name = "txtDB001440"
        Me.txtDB001440.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001440.TabIndex = 20
        Me.txtDB001440.Text = "0,00"
        Me.txtDB001440.Value = CType(0, Double)
        Me.txtDB001440.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001440.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(328, 70)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(152, 45)
        Me.Label138.TabIndex = 19
        Me.Label138.Text = "440 - Somme restituite non escluse dai redditi indicati nei punti 1, 2, 3, 4 e 5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDB001431
        '
        Me.txtDB001431.DecimalDigits = 2
        Me.txtDB001431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001431.Location = New System.Drawing.Point(21, 48)
        Me.txtDB001431.Name = "txtDB001431"
        Me.txtDB001431.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001431.TabIndex = 1
        Me.txtDB001431.Text = "0,00"
        Me.txtDB001431.Value = CType(0, Double)
        Me.txtDB001431.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001431.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(7, 14)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(206, 34)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "431 - Totale oneri deducibili esclusi dai redditi indicati nei punti 1, 2, 3, 4 e " & _
            "5"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox16
        '
        Me.UiGroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox16.Controls.Add(Me.Label365)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001427)
        Me.UiGroupBox16.Controls.Add(Me.Label364)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001426)
        Me.UiGroupBox16.Controls.Add(Me.Label363)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001425)
        Me.UiGroupBox16.Controls.Add(Me.Label362)
        Me.UiGroupBox16.Controls.Add(Me.Label361)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001424)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001423)
        Me.UiGroupBox16.Controls.Add(Me.Label134)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001422)
        Me.UiGroupBox16.Controls.Add(Me.Label135)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001421)
        Me.UiGroupBox16.Controls.Add(Me.Label136)
        Me.UiGroupBox16.Controls.Add(Me.Label133)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001420)
        Me.UiGroupBox16.Controls.Add(Me.Label132)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001419)
        Me.UiGroupBox16.Controls.Add(Me.Label131)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001418)
        Me.UiGroupBox16.Controls.Add(Me.Label128)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001417)
        Me.UiGroupBox16.Controls.Add(Me.Label129)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001416)
        Me.UiGroupBox16.Controls.Add(Me.Label130)
        Me.UiGroupBox16.Controls.Add(Me.Label127)
        Me.UiGroupBox16.Controls.Add(Me.Label126)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001415)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001414)
        Me.UiGroupBox16.Controls.Add(Me.Label125)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001413)
        Me.UiGroupBox16.Controls.Add(Me.Label122)
        Me.UiGroupBox16.Controls.Add(Me.txtDB001412)
        Me.UiGroupBox16.Controls.Add(Me.Label123)
        Me.UiGroupBox16.Controls.Add(Me.Label124)
        Me.UiGroupBox16.Controls.Add(Me.cmbDB001411)
        Me.UiGroupBox16.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox16.Name = "UiGroupBox16"
        Me.UiGroupBox16.Size = New System.Drawing.Size(839, 279)
        Me.UiGroupBox16.TabIndex = 0
        Me.UiGroupBox16.Text = "PREVIDENZA COMPLEMENTARE"
        Me.UiGroupBox16.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(369, 235)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(100, 13)
        Me.Label365.TabIndex = 35
        Me.Label365.Text = "427 - Codice fiscale"
        '
        'txtDB001427
        '
        Me.txtDB001427.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001427.Location = New System.Drawing.Point(341, 251)
        Me.txtDB001427.MaxLength = 16
        Me.txtDB001427.Name = "txtDB001427"
        Me.txtDB001427.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001427.TabIndex = 36
        Me.txtDB001427.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(203, 235)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(100, 13)
        Me.Label364.TabIndex = 33
        Me.Label364.Text = "426 - Codice fiscale"
        '
        'txtDB001426
        '
        Me.txtDB001426.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001426.Location = New System.Drawing.Point(175, 251)
        Me.txtDB001426.MaxLength = 16
        Me.txtDB001426.Name = "txtDB001426"
        Me.txtDB001426.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001426.TabIndex = 34
        Me.txtDB001426.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(37, 235)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(100, 13)
        Me.Label363.TabIndex = 31
        Me.Label363.Text = "425 - Codice fiscale"
        '
        'txtDB001425
        '
        Me.txtDB001425.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001425.Location = New System.Drawing.Point(9, 251)
        Me.txtDB001425.MaxLength = 16
        Me.txtDB001425.Name = "txtDB001425"
        Me.txtDB001425.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001425.TabIndex = 32
        Me.txtDB001425.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label362
        '
        Me.Label362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(5, 215)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(496, 20)
        Me.Label362.TabIndex = 30
        Me.Label362.Text = "                                                     IDENTIFICATIVO DEL FONDO                                                    "
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(474, 176)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(199, 13)
        Me.Label361.TabIndex = 28
        Me.Label361.Text = "424 - Codice fiscale del familiare a carico"
        '
        'txtDB001424
        '
        Me.txtDB001424.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001424.Location = New System.Drawing.Point(488, 192)
        Me.txtDB001424.MaxLength = 16
        Me.txtDB001424.Name = "txtDB001424"
        Me.txtDB001424.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001424.TabIndex = 29
        Me.txtDB001424.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001423
        '
        Me.txtDB001423.DecimalDigits = 2
        Me.txtDB001423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001423.Location = New System.Drawing.Point(319, 192)
        Me.txtDB001423.Name = "txtDB001423"
        Me.txtDB001423.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001423.TabIndex = 27
        Me.txtDB001423.Text = "0,00"
        Me.txtDB001423.Value = CType(0, Double)
        Me.txtDB001423.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001423.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(316, 175)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(152, 14)
        Me.Label134.TabIndex = 26
        Me.Label134.Text = "423 - Non dedotti"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001422
        '
        Me.txtDB001422.DecimalDigits = 2
        Me.txtDB001422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001422.Location = New System.Drawing.Point(164, 192)
        Me.txtDB001422.Name = "txtDB001422"
        Me.txtDB001422.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001422.TabIndex = 25
        Me.txtDB001422.Text = "0,00"
        Me.txtDB001422.Value = CType(0, Double)
        Me.txtDB001422.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001422.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(161, 175)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(152, 14)
        Me.Label135.TabIndex = 24
        Me.Label135.Text = "422 - Dedotti"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001421
        '
        Me.txtDB001421.DecimalDigits = 2
        Me.txtDB001421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001421.Location = New System.Drawing.Point(9, 192)
        Me.txtDB001421.Name = "txtDB001421"
        Me.txtDB001421.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001421.TabIndex = 23
        Me.txtDB001421.Text = "0,00"
        Me.txtDB001421.Value = CType(0, Double)
        Me.txtDB001421.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001421.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(6, 175)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(152, 14)
        Me.Label136.TabIndex = 22
        Me.Label136.Text = "421 - Versati"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(12, 162)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(827, 13)
        Me.Label133.TabIndex = 21
        Me.Label133.Text = resources.GetString("Label133.Text")
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001420
        '
        Me.txtDB001420.DecimalDigits = 0
        Me.txtDB001420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001420.Location = New System.Drawing.Point(653, 139)
        Me.txtDB001420.Name = "txtDB001420"
        Me.txtDB001420.Size = New System.Drawing.Size(45, 20)
        Me.txtDB001420.TabIndex = 20
        Me.txtDB001420.Text = "0"
        Me.txtDB001420.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001420.Value = 0
        Me.txtDB001420.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        Me.txtDB001420.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(626, 102)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(102, 34)
        Me.Label132.TabIndex = 19
        Me.Label132.Text = "420 - Annui residui"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001419
        '
        Me.txtDB001419.DecimalDigits = 2
        Me.txtDB001419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001419.Location = New System.Drawing.Point(474, 139)
        Me.txtDB001419.Name = "txtDB001419"
        Me.txtDB001419.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001419.TabIndex = 18
        Me.txtDB001419.Text = "0,00"
        Me.txtDB001419.Value = CType(0, Double)
        Me.txtDB001419.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001419.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(471, 102)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(152, 34)
        Me.Label131.TabIndex = 17
        Me.Label131.Text = "419 - Differenziale"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001418
        '
        Me.txtDB001418.DecimalDigits = 2
        Me.txtDB001418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001418.Location = New System.Drawing.Point(319, 139)
        Me.txtDB001418.Name = "txtDB001418"
        Me.txtDB001418.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001418.TabIndex = 16
        Me.txtDB001418.Text = "0,00"
        Me.txtDB001418.Value = CType(0, Double)
        Me.txtDB001418.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001418.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(316, 102)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(152, 34)
        Me.Label128.TabIndex = 15
        Me.Label128.Text = "418 - Importo totale"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001417
        '
        Me.txtDB001417.DecimalDigits = 2
        Me.txtDB001417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001417.Location = New System.Drawing.Point(164, 139)
        Me.txtDB001417.Name = "txtDB001417"
        Me.txtDB001417.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001417.TabIndex = 14
        Me.txtDB001417.Text = "0,00"
        Me.txtDB001417.Value = CType(0, Double)
        Me.txtDB001417.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001417.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(152, 102)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(172, 34)
        Me.Label129.TabIndex = 13
        Me.Label129.Text = "417 - Imp. ecc. escl. dai redditi di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001416
        '
        Me.txtDB001416.DecimalDigits = 2
        Me.txtDB001416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001416.Location = New System.Drawing.Point(9, 139)
        Me.txtDB001416.Name = "txtDB001416"
        Me.txtDB001416.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001416.TabIndex = 12
        Me.txtDB001416.Text = "0,00"
        Me.txtDB001416.Value = CType(0, Double)
        Me.txtDB001416.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001416.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(6, 102)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(152, 34)
        Me.Label130.TabIndex = 11
        Me.Label130.Text = "416 - Versati nell’anno"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(6, 89)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(827, 13)
        Me.Label127.TabIndex = 10
        Me.Label127.Text = "                                                            CONTRIBUTI PREVIDENZA COMPLEMENTARE LAVORATORI DI PRIMA OCCUPAZIONE                                                            "
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(736, 16)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(93, 43)
        Me.Label126.TabIndex = 8
        Me.Label126.Text = "415 - Data iscrizione al fondo"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001415
        '
        Me.txtDB001415.Location = New System.Drawing.Point(734, 62)
        Me.txtDB001415.Mask = "00/00/0000"
        Me.txtDB001415.MaxLength = 10
        Me.txtDB001415.Name = "txtDB001415"
        Me.txtDB001415.Numeric = True
        Me.txtDB001415.Size = New System.Drawing.Size(99, 20)
        Me.txtDB001415.TabIndex = 9
        Me.txtDB001415.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001415.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001414
        '
        Me.txtDB001414.DecimalDigits = 2
        Me.txtDB001414.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001414.Location = New System.Drawing.Point(579, 62)
        Me.txtDB001414.Name = "txtDB001414"
        Me.txtDB001414.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001414.TabIndex = 7
        Me.txtDB001414.Text = "0,00"
        Me.txtDB001414.Value = CType(0, Double)
        Me.txtDB001414.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001414.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(576, 10)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(152, 49)
        Me.Label125.TabIndex = 6
        Me.Label125.Text = "414 - TFR destinato al fondo"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001413
        '
        Me.txtDB001413.DecimalDigits = 2
        Me.txtDB001413.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001413.Location = New System.Drawing.Point(424, 62)
        Me.txtDB001413.Name = "txtDB001413"
        Me.txtDB001413.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001413.TabIndex = 5
        Me.txtDB001413.Text = "0,00"
        Me.txtDB001413.Value = CType(0, Double)
        Me.txtDB001413.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001413.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(424, 10)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(152, 48)
        Me.Label122.TabIndex = 4
        Me.Label122.Text = "413 - Contr. prev. compl. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "non dedotti dai redditi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001412
        '
        Me.txtDB001412.DecimalDigits = 2
        Me.txtDB001412.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001412.Location = New System.Drawing.Point(269, 62)
        Me.txtDB001412.Name = "txtDB001412"
        Me.txtDB001412.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001412.TabIndex = 3
        Me.txtDB001412.Text = "0,00"
        Me.txtDB001412.Value = CType(0, Double)
        Me.txtDB001412.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001412.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(281, 10)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(137, 49)
        Me.Label123.TabIndex = 2
        Me.Label123.Text = "412 - Contr. prev. compl. dedotti dai redditi di cui ai punti 1, 2, 3, 4 e 5"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 45)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(162, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "411 - Previdenza complementare"
        '
        'cmbDB001411
        '
        Me.cmbDB001411.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001411.Location = New System.Drawing.Point(6, 62)
        Me.cmbDB001411.Name = "cmbDB001411"
        Me.cmbDB001411.Size = New System.Drawing.Size(257, 20)
        Me.cmbDB001411.TabIndex = 1
        Me.cmbDB001411.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'UiTabPageG6
        '
        Me.UiTabPageG6.Controls.Add(Me.UiGroupBox23)
        Me.UiTabPageG6.Controls.Add(Me.UiGroupBox29)
        Me.UiTabPageG6.Key = "UiTabPageG6"
        Me.UiTabPageG6.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG6.Name = "UiTabPageG6"
        Me.UiTabPageG6.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG6.TabStop = True
        Me.UiTabPageG6.Text = "DATI FISCALI pag.6"
        '
        'UiGroupBox23
        '
        Me.UiGroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox23.Controls.Add(Me.txtDB001477)
        Me.UiGroupBox23.Controls.Add(Me.Label431)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001473)
        Me.UiGroupBox23.Controls.Add(Me.Label430)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001471)
        Me.UiGroupBox23.Controls.Add(Me.Label429)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001470)
        Me.UiGroupBox23.Controls.Add(Me.Label428)
        Me.UiGroupBox23.Controls.Add(Me.Label427)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001469)
        Me.UiGroupBox23.Controls.Add(Me.Label425)
        Me.UiGroupBox23.Controls.Add(Me.Label426)
        Me.UiGroupBox23.Controls.Add(Me.cmbDB001468)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001467)
        Me.UiGroupBox23.Controls.Add(Me.Label424)
        Me.UiGroupBox23.Controls.Add(Me.Label143)
        Me.UiGroupBox23.Controls.Add(Me.cmbDB001466)
        Me.UiGroupBox23.Controls.Add(Me.Label423)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001465)
        Me.UiGroupBox23.Controls.Add(Me.Label422)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001462)
        Me.UiGroupBox23.Controls.Add(Me.Label421)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001461)
        Me.UiGroupBox23.Controls.Add(Me.Label420)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001460)
        Me.UiGroupBox23.Controls.Add(Me.Label419)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001459)
        Me.UiGroupBox23.Controls.Add(Me.Label155)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001458)
        Me.UiGroupBox23.Controls.Add(Me.Label152)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001457)
        Me.UiGroupBox23.Controls.Add(Me.Label153)
        Me.UiGroupBox23.Controls.Add(Me.Label154)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001456)
        Me.UiGroupBox23.Controls.Add(Me.Label416)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001455)
        Me.UiGroupBox23.Controls.Add(Me.Label417)
        Me.UiGroupBox23.Controls.Add(Me.Label418)
        Me.UiGroupBox23.Controls.Add(Me.Label151)
        Me.UiGroupBox23.Controls.Add(Me.cmbDB001476)
        Me.UiGroupBox23.Controls.Add(Me.chkDB001475)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001474)
        Me.UiGroupBox23.Controls.Add(Me.Label148)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001472)
        Me.UiGroupBox23.Controls.Add(Me.Label149)
        Me.UiGroupBox23.Controls.Add(Me.Label150)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001454)
        Me.UiGroupBox23.Controls.Add(Me.Label144)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001453)
        Me.UiGroupBox23.Controls.Add(Me.Label145)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001452)
        Me.UiGroupBox23.Controls.Add(Me.Label146)
        Me.UiGroupBox23.Controls.Add(Me.txtDB001451)
        Me.UiGroupBox23.Controls.Add(Me.Label147)
        Me.UiGroupBox23.Controls.Add(Me.Label142)
        Me.UiGroupBox23.Controls.Add(Me.Label141)
        Me.UiGroupBox23.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox23.Name = "UiGroupBox23"
        Me.UiGroupBox23.Size = New System.Drawing.Size(844, 278)
        Me.UiGroupBox23.TabIndex = 0
        Me.UiGroupBox23.Text = "ALTRI DATI"
        Me.UiGroupBox23.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        '
        'txtDB001477
        '
        Me.txtDB001477.DecimalDigits = 2
        Me.txtDB001477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001477.Location = New System.Drawing.Point(738, 243)
        Me.txtDB001477.Name = "txtDB001477"
        Me.txtDB001477.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001477.TabIndex = 2
        Me.txtDB001477.Text = "0,00"
        Me.txtDB001477.Value = CType(0, Double)
        Me.txtDB001477.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001477.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label431
        '
        Me.Label431.BackColor = System.Drawing.Color.Transparent
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(738, 227)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(100, 13)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "477 - Quota TFR"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001473
        '
        Me.txtDB001473.DecimalDigits = 2
        Me.txtDB001473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001473.Location = New System.Drawing.Point(239, 252)
        Me.txtDB001473.Name = "txtDB001473"
        Me.txtDB001473.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001473.TabIndex = 51
        Me.txtDB001473.Text = "0,00"
        Me.txtDB001473.Value = CType(0, Double)
        Me.txtDB001473.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001473.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label430
        '
        Me.Label430.BackColor = System.Drawing.Color.Transparent
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(194, 215)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(195, 34)
        Me.Label430.TabIndex = 50
        Me.Label430.Text = "473 - Irpef trattenuta dal sostituto successivamente al 28 febbraio 2015"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001471
        '
        Me.txtDB001471.DecimalDigits = 2
        Me.txtDB001471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001471.Location = New System.Drawing.Point(682, 179)
        Me.txtDB001471.Name = "txtDB001471"
        Me.txtDB001471.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001471.TabIndex = 46
        Me.txtDB001471.Text = "0,00"
        Me.txtDB001471.Value = CType(0, Double)
        Me.txtDB001471.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001471.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.Transparent
        Me.Label429.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(682, 165)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(100, 13)
        Me.Label429.TabIndex = 45
        Me.Label429.Text = "471 - eccedenza"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001470
        '
        Me.txtDB001470.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001470.Location = New System.Drawing.Point(598, 179)
        Me.txtDB001470.MaxLength = 4
        Me.txtDB001470.Name = "txtDB001470"
        Me.txtDB001470.Size = New System.Drawing.Size(50, 20)
        Me.txtDB001470.TabIndex = 44
        Me.txtDB001470.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDB001470.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label428
        '
        Me.Label428.BackColor = System.Drawing.Color.Transparent
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(595, 165)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(64, 13)
        Me.Label428.TabIndex = 43
        Me.Label428.Text = "470 - anno"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.Location = New System.Drawing.Point(573, 150)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(244, 13)
        Me.Label427.TabIndex = 42
        Me.Label427.Text = "          BONUS E STOCK OPTION          "
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001469
        '
        Me.txtDB001469.DecimalDigits = 2
        Me.txtDB001469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001469.Location = New System.Drawing.Point(410, 179)
        Me.txtDB001469.Name = "txtDB001469"
        Me.txtDB001469.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001469.TabIndex = 41
        Me.txtDB001469.Text = "0,00"
        Me.txtDB001469.Value = CType(0, Double)
        Me.txtDB001469.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtDB001469.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.Transparent
        Me.Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(410, 163)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(100, 13)
        Me.Label425.TabIndex = 40
        Me.Label425.Text = "469 - ammontare"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.Transparent
        Me.Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(332, 163)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(85, 13)
        Me.Label426.TabIndex = 38
        Me.Label426.Text = "468 - codice"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001468
        '
        Me.cmbDB001468.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
    End Sub

End Class
