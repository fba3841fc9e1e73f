Partial Public Class frmCU

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'Label172
        '
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(30, 16)
        Me.Label172.TabIndex = 4
        Me.Label172.Text = "2"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001002
        '
        Me.txtDN001002.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001002.Location = New System.Drawing.Point(49, 33)
        Me.txtDN001002.MaxLength = 2
        Me.txtDN001002.Name = "txtDN001002"
        Me.txtDN001002.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001002.TabIndex = 5
        Me.txtDN001002.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(6, 14)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(30, 16)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "1"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDN001001
        '
        Me.txtDN001001.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDN001001.Location = New System.Drawing.Point(6, 33)
        Me.txtDN001001.MaxLength = 2
        Me.txtDN001001.Name = "txtDN001001"
        Me.txtDN001001.Size = New System.Drawing.Size(30, 20)
        Me.txtDN001001.TabIndex = 3
        Me.txtDN001001.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDN001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'tabH
        '
        Me.tabH.Controls.Add(Me.UiTabPageH)
        Me.tabH.Key = "tabH"
        Me.tabH.Location = New System.Drawing.Point(1, 21)
        Me.tabH.Name = "tabH"
        Me.tabH.Size = New System.Drawing.Size(867, 589)
        Me.tabH.TabStop = True
        Me.tabH.Text = "Lavoro Autonomo Provvigioni e Redditi Diversi"
        '
        'UiTabPageH
        '
        Me.UiTabPageH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiTabPageH.FirstTabOffset = 3
        Me.UiTabPageH.Location = New System.Drawing.Point(3, 3)
        Me.UiTabPageH.Name = "UiTabPageH"
        Me.UiTabPageH.Size = New System.Drawing.Size(861, 583)
        Me.UiTabPageH.TabIndex = 0
        Me.UiTabPageH.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPageH1, Me.UiTabPageH2, Me.UiTabPageH3})
        Me.UiTabPageH.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.WhidbeyToolbar
        '
        'UiTabPageH1
        '
        Me.UiTabPageH1.Controls.Add(Me.UiGroupBox42)
        Me.UiTabPageH1.Controls.Add(Me.UiGroupBox40)
        Me.UiTabPageH1.Controls.Add(Me.UiGroupBox12)
        Me.UiTabPageH1.Key = "UiTabPageH1"
        Me.UiTabPageH1.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageH1.Name = "UiTabPageH1"
        Me.UiTabPageH1.Size = New System.Drawing.Size(859, 561)
        Me.UiTabPageH1.TabStop = True
        Me.UiTabPageH1.Text = "Tipologia Reddituale - Dati Fiscali"
        '
        'UiGroupBox42
        '
        Me.UiGroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox42.Controls.Add(Me.Label68)
        Me.UiGroupBox42.Controls.Add(Me.cmbAU001001)
        Me.UiGroupBox42.Location = New System.Drawing.Point(280, 3)
        Me.UiGroupBox42.Name = "UiGroupBox42"
        Me.UiGroupBox42.Size = New System.Drawing.Size(569, 49)
        Me.UiGroupBox42.TabIndex = 1
        Me.UiGroupBox42.Text = "TIPOLOGIA REDDITUALE"
        Me.UiGroupBox42.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(6, 23)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(61, 13)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "1 - Causale"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbAU001001
        '
        Me.cmbAU001001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbAU001001.Location = New System.Drawing.Point(73, 19)
        Me.cmbAU001001.Name = "cmbAU001001"
        Me.cmbAU001001.Size = New System.Drawing.Size(490, 20)
        Me.cmbAU001001.TabIndex = 1
        Me.cmbAU001001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'UiGroupBox40
        '
        Me.UiGroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox40.Controls.Add(Me.cmdEliminaModuloH)
        Me.UiGroupBox40.Controls.Add(Me.cmdNuovoModuloH)
        Me.UiGroupBox40.Controls.Add(Me.udNModuliH)
        Me.UiGroupBox40.Location = New System.Drawing.Point(3, 3)
        Me.UiGroupBox40.Name = "UiGroupBox40"
        Me.UiGroupBox40.Size = New System.Drawing.Size(271, 50)
        Me.UiGroupBox40.TabIndex = 0
        Me.UiGroupBox40.Text = "Numero Modulo"
        Me.UiGroupBox40.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmdEliminaModuloH
        '
        Me.cmdEliminaModuloH.Location = New System.Drawing.Point(169, 18)
        Me.cmdEliminaModuloH.Name = "cmdEliminaModuloH"
        Me.cmdEliminaModuloH.Size = New System.Drawing.Size(91, 21)
        Me.cmdEliminaModuloH.TabIndex = 2
        Me.cmdEliminaModuloH.Text = "Elimina modulo"
        Me.cmdEliminaModuloH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdNuovoModuloH
        '
        Me.cmdNuovoModuloH.Location = New System.Drawing.Point(72, 18)
        Me.cmdNuovoModuloH.Name = "cmdNuovoModuloH"
        Me.cmdNuovoModuloH.Size = New System.Drawing.Size(91, 21)
        Me.cmdNuovoModuloH.TabIndex = 1
        Me.cmdNuovoModuloH.Text = "Aggiungi modulo"
        Me.cmdNuovoModuloH.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'udNModuliH
        '
        Me.udNModuliH.Location = New System.Drawing.Point(13, 19)
        Me.udNModuliH.Maximum = 1
        Me.udNModuliH.Minimum = 1
        Me.udNModuliH.Name = "udNModuliH"
        Me.udNModuliH.Size = New System.Drawing.Size(53, 20)
        Me.udNModuliH.TabIndex = 0
        Me.udNModuliH.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.udNModuliH.Value = 1
        Me.udNModuliH.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'UiGroupBox12
        '
        Me.UiGroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox12.Controls.Add(Me.cmbAU001006)
        Me.UiGroupBox12.Controls.Add(Me.Label87)
        Me.UiGroupBox12.Controls.Add(Me.Label88)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001021)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001020)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001019)
        Me.UiGroupBox12.Controls.Add(Me.Label86)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001018)
        Me.UiGroupBox12.Controls.Add(Me.Label83)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001017)
        Me.UiGroupBox12.Controls.Add(Me.Label82)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001016)
        Me.UiGroupBox12.Controls.Add(Me.Label81)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001015)
        Me.UiGroupBox12.Controls.Add(Me.Label80)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001014)
        Me.UiGroupBox12.Controls.Add(Me.Label79)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001013)
        Me.UiGroupBox12.Controls.Add(Me.Label78)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001012)
        Me.UiGroupBox12.Controls.Add(Me.Label77)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001011)
        Me.UiGroupBox12.Controls.Add(Me.Label76)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001010)
        Me.UiGroupBox12.Controls.Add(Me.Label75)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001009)
        Me.UiGroupBox12.Controls.Add(Me.Label72)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001008)
        Me.UiGroupBox12.Controls.Add(Me.Label71)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001004)
        Me.UiGroupBox12.Controls.Add(Me.Label70)
        Me.UiGroupBox12.Controls.Add(Me.Label64)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001005)
        Me.UiGroupBox12.Controls.Add(Me.Label69)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001002)
        Me.UiGroupBox12.Controls.Add(Me.Label67)
        Me.UiGroupBox12.Controls.Add(Me.chkAU001003)
        Me.UiGroupBox12.Controls.Add(Me.txtAU001007)
        Me.UiGroupBox12.Controls.Add(Me.Label66)
        Me.UiGroupBox12.Location = New System.Drawing.Point(3, 59)
        Me.UiGroupBox12.Name = "UiGroupBox12"
        Me.UiGroupBox12.Size = New System.Drawing.Size(846, 365)
        Me.UiGroupBox12.TabIndex = 2
        Me.UiGroupBox12.Text = "DATI FISCALI"
        Me.UiGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbAU001006
        '
        Me.cmbAU001006.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbAU001006.Location = New System.Drawing.Point(10, 109)
        Me.cmbAU001006.Name = "cmbAU001006"
        Me.cmbAU001006.Size = New System.Drawing.Size(529, 20)
        Me.cmbAU001006.TabIndex = 8
        Me.cmbAU001006.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(185, 292)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(174, 34)
        Me.Label87.TabIndex = 37
        Me.Label87.Text = "21 - Ritenute rimborsate"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 292)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(174, 34)
        Me.Label88.TabIndex = 35
        Me.Label88.Text = "20 - Spese rimborsate"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001021
        '
        Me.txtAU001021.DecimalDigits = 2
        Me.txtAU001021.Location = New System.Drawing.Point(188, 329)
        Me.txtAU001021.Name = "txtAU001021"
        Me.txtAU001021.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001021.TabIndex = 38
        Me.txtAU001021.Text = "0,00"
        Me.txtAU001021.Value = CType(0, Double)
        Me.txtAU001021.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001021.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtAU001020
        '
        Me.txtAU001020.DecimalDigits = 2
        Me.txtAU001020.Location = New System.Drawing.Point(11, 329)
        Me.txtAU001020.Name = "txtAU001020"
        Me.txtAU001020.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001020.TabIndex = 36
        Me.txtAU001020.Text = "0,00"
        Me.txtAU001020.Value = CType(0, Double)
        Me.txtAU001020.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001020.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtAU001019
        '
        Me.txtAU001019.DecimalDigits = 2
        Me.txtAU001019.Location = New System.Drawing.Point(542, 269)
        Me.txtAU001019.Name = "txtAU001019"
        Me.txtAU001019.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001019.TabIndex = 26
        Me.txtAU001019.Text = "0,00"
        Me.txtAU001019.Value = CType(0, Double)
        Me.txtAU001019.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001019.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(539, 234)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(174, 34)
        Me.Label86.TabIndex = 33
        Me.Label86.Text = "19 - Ritenute operate anni precedenti"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001018
        '
        Me.txtAU001018.DecimalDigits = 2
        Me.txtAU001018.Location = New System.Drawing.Point(365, 269)
        Me.txtAU001018.Name = "txtAU001018"
        Me.txtAU001018.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001018.TabIndex = 24
        Me.txtAU001018.Text = "0,00"
        Me.txtAU001018.Value = CType(0, Double)
        Me.txtAU001018.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001018.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(364, 234)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(174, 34)
        Me.Label83.TabIndex = 31
        Me.Label83.Text = "18 - Imponibile anni precedenti"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001017
        '
        Me.txtAU001017.DecimalDigits = 2
        Me.txtAU001017.Location = New System.Drawing.Point(188, 269)
        Me.txtAU001017.Name = "txtAU001017"
        Me.txtAU001017.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001017.TabIndex = 22
        Me.txtAU001017.Text = "0,00"
        Me.txtAU001017.Value = CType(0, Double)
        Me.txtAU001017.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001017.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(187, 234)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(174, 34)
        Me.Label82.TabIndex = 29
        Me.Label82.Text = "17 - Addizionale comunale sospesa"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001016
        '
        Me.txtAU001016.DecimalDigits = 2
        Me.txtAU001016.Location = New System.Drawing.Point(11, 269)
        Me.txtAU001016.Name = "txtAU001016"
        Me.txtAU001016.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001016.TabIndex = 20
        Me.txtAU001016.Text = "0,00"
        Me.txtAU001016.Value = CType(0, Double)
        Me.txtAU001016.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001016.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(10, 234)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(174, 34)
        Me.Label81.TabIndex = 27
        Me.Label81.Text = "16 - Addizionale comunale a titolo d'imposta"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001015
        '
        Me.txtAU001015.DecimalDigits = 2
        Me.txtAU001015.Location = New System.Drawing.Point(541, 211)
        Me.txtAU001015.Name = "txtAU001015"
        Me.txtAU001015.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001015.TabIndex = 34
        Me.txtAU001015.Text = "0,00"
        Me.txtAU001015.Value = CType(0, Double)
        Me.txtAU001015.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001015.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(542, 174)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(174, 34)
        Me.Label80.TabIndex = 25
        Me.Label80.Text = "15 - Addizionale comunale a titolo d'acconto"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001014
        '
        Me.txtAU001014.DecimalDigits = 2
        Me.txtAU001014.Location = New System.Drawing.Point(364, 211)
        Me.txtAU001014.Name = "txtAU001014"
        Me.txtAU001014.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001014.TabIndex = 32
        Me.txtAU001014.Text = "0,00"
        Me.txtAU001014.Value = CType(0, Double)
        Me.txtAU001014.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001014.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(365, 174)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(174, 34)
        Me.Label79.TabIndex = 23
        Me.Label79.Text = "14 - Addizionale regionale sospesa"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001013
        '
        Me.txtAU001013.DecimalDigits = 2
        Me.txtAU001013.Location = New System.Drawing.Point(187, 211)
        Me.txtAU001013.Name = "txtAU001013"
        Me.txtAU001013.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001013.TabIndex = 30
        Me.txtAU001013.Text = "0,00"
        Me.txtAU001013.Value = CType(0, Double)
        Me.txtAU001013.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001013.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(188, 174)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(174, 34)
        Me.Label78.TabIndex = 21
        Me.Label78.Text = "13 - Addizionale regionale a titolo d'imposta"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001012
        '
        Me.txtAU001012.DecimalDigits = 2
        Me.txtAU001012.Location = New System.Drawing.Point(10, 211)
        Me.txtAU001012.Name = "txtAU001012"
        Me.txtAU001012.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001012.TabIndex = 28
        Me.txtAU001012.Text = "0,00"
        Me.txtAU001012.Value = CType(0, Double)
        Me.txtAU001012.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001012.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(11, 174)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(174, 34)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = "12 - Addizionale regionale a titolo d'acconto"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001011
        '
        Me.txtAU001011.DecimalDigits = 2
        Me.txtAU001011.Location = New System.Drawing.Point(542, 151)
        Me.txtAU001011.Name = "txtAU001011"
        Me.txtAU001011.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001011.TabIndex = 18
        Me.txtAU001011.Text = "0,00"
        Me.txtAU001011.Value = CType(0, Double)
        Me.txtAU001011.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(542, 130)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(174, 18)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = "11 - Ritenute sospese"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001010
        '
        Me.txtAU001010.DecimalDigits = 2
        Me.txtAU001010.Location = New System.Drawing.Point(365, 151)
        Me.txtAU001010.Name = "txtAU001010"
        Me.txtAU001010.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001010.TabIndex = 16
        Me.txtAU001010.Text = "0,00"
        Me.txtAU001010.Value = CType(0, Double)
        Me.txtAU001010.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(365, 130)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(174, 18)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "10 - Ritenute a titolo d'imposta"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001009
        '
        Me.txtAU001009.DecimalDigits = 2
        Me.txtAU001009.Location = New System.Drawing.Point(188, 151)
        Me.txtAU001009.Name = "txtAU001009"
        Me.txtAU001009.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001009.TabIndex = 14
        Me.txtAU001009.Text = "0,00"
        Me.txtAU001009.Value = CType(0, Double)
        Me.txtAU001009.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(185, 132)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(174, 18)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "9 - Ritenute a titolo d'acconto"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001008
        '
        Me.txtAU001008.DecimalDigits = 2
        Me.txtAU001008.Location = New System.Drawing.Point(11, 151)
        Me.txtAU001008.Name = "txtAU001008"
        Me.txtAU001008.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001008.TabIndex = 12
        Me.txtAU001008.Text = "0,00"
        Me.txtAU001008.Value = CType(0, Double)
        Me.txtAU001008.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001008.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(7, 132)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(174, 18)
        Me.Label71.TabIndex = 11
        Me.Label71.Text = "8 - Imponibile"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001004
        '
        Me.txtAU001004.DecimalDigits = 2
        Me.txtAU001004.Location = New System.Drawing.Point(191, 53)
        Me.txtAU001004.Name = "txtAU001004"
        Me.txtAU001004.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001004.TabIndex = 4
        Me.txtAU001004.Text = "0,00"
        Me.txtAU001004.Value = CType(0, Double)
        Me.txtAU001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(191, 17)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(171, 34)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "4 - Ammontare lordo corrisposto"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(10, 93)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 13)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "6 - Codice"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAU001005
        '
        Me.txtAU001005.DecimalDigits = 2
        Me.txtAU001005.Location = New System.Drawing.Point(368, 53)
        Me.txtAU001005.Name = "txtAU001005"
        Me.txtAU001005.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001005.TabIndex = 6
        Me.txtAU001005.Text = "0,00"
        Me.txtAU001005.Value = CType(0, Double)
        Me.txtAU001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(365, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(174, 34)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "5 - Somma non soggetta a ritenuta per regime convenzionale"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001002
        '
        Me.txtAU001002.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001002.Location = New System.Drawing.Point(10, 53)
        Me.txtAU001002.MaxLength = 4
        Me.txtAU001002.Name = "txtAU001002"
        Me.txtAU001002.Size = New System.Drawing.Size(60, 20)
        Me.txtAU001002.TabIndex = 1
        Me.txtAU001002.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtAU001002.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 37)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "2 - Anno"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAU001003
        '
        Me.chkAU001003.Location = New System.Drawing.Point(76, 55)
        Me.chkAU001003.Name = "chkAU001003"
        Me.chkAU001003.Size = New System.Drawing.Size(112, 15)
        Me.chkAU001003.TabIndex = 2
        Me.chkAU001003.Text = "3 - Anticipazione"
        Me.chkAU001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtAU001007
        '
        Me.txtAU001007.DecimalDigits = 2
        Me.txtAU001007.Location = New System.Drawing.Point(541, 109)
        Me.txtAU001007.Name = "txtAU001007"
        Me.txtAU001007.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001007.TabIndex = 10
        Me.txtAU001007.Text = "0,00"
        Me.txtAU001007.Value = CType(0, Double)
        Me.txtAU001007.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001007.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(545, 74)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(174, 34)
        Me.Label66.TabIndex = 9
        Me.Label66.Text = "7 - Altre somme non soggette a ritenuta"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageH2
        '
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox45)
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox44)
        Me.UiTabPageH2.Controls.Add(Me.UiGroupBox43)
        Me.UiTabPageH2.Key = "UiTabPageH2"
        Me.UiTabPageH2.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPageH2.Name = "UiTabPageH2"
        Me.UiTabPageH2.Size = New System.Drawing.Size(859, 561)
        Me.UiTabPageH2.TabStop = True
        Me.UiTabPageH2.Text = "Dati Previdenziali  - Fallimento e liquidazione coatta amministrativa - Redditi er" & _
            "ogati da altri soggetti"
        '
        'UiGroupBox45
        '
        Me.UiGroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox45.Controls.Add(Me.txtAU001062)
        Me.UiGroupBox45.Controls.Add(Me.Label288)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001061)
        Me.UiGroupBox45.Controls.Add(Me.Label287)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001060)
        Me.UiGroupBox45.Controls.Add(Me.Label286)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001056)
        Me.UiGroupBox45.Controls.Add(Me.Label285)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001059)
        Me.UiGroupBox45.Controls.Add(Me.Label284)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001058)
        Me.UiGroupBox45.Controls.Add(Me.Label283)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001057)
        Me.UiGroupBox45.Controls.Add(Me.Label282)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001055)
        Me.UiGroupBox45.Controls.Add(Me.Label281)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001054)
        Me.UiGroupBox45.Controls.Add(Me.Label280)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001053)
        Me.UiGroupBox45.Controls.Add(Me.Label279)
        Me.UiGroupBox45.Controls.Add(Me.Label278)
        Me.UiGroupBox45.Controls.Add(Me.txtAU001052)
        Me.UiGroupBox45.Location = New System.Drawing.Point(7, 274)
        Me.UiGroupBox45.Name = "UiGroupBox45"
        Me.UiGroupBox45.Size = New System.Drawing.Size(844, 171)
        Me.UiGroupBox45.TabIndex = 2
        Me.UiGroupBox45.Text = "REDDITI EROGATI DA ALTRI SOGGETTI"
        Me.UiGroupBox45.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'txtAU001062
        '
        Me.txtAU001062.DecimalDigits = 2
        Me.txtAU001062.Location = New System.Drawing.Point(360, 145)
        Me.txtAU001062.Name = "txtAU001062"
        Me.txtAU001062.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001062.TabIndex = 21
        Me.txtAU001062.Text = "0,00"
        Me.txtAU001062.Value = CType(0, Double)
        Me.txtAU001062.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001062.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(357, 114)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(174, 30)
        Me.Label288.TabIndex = 20
        Me.Label288.Text = "62 - Addizionale comunale sospesa"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001061
        '
        Me.txtAU001061.DecimalDigits = 2
        Me.txtAU001061.Location = New System.Drawing.Point(183, 145)
        Me.txtAU001061.Name = "txtAU001061"
        Me.txtAU001061.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001061.TabIndex = 19
        Me.txtAU001061.Text = "0,00"
        Me.txtAU001061.Value = CType(0, Double)
        Me.txtAU001061.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001061.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(179, 114)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(174, 30)
        Me.Label287.TabIndex = 18
        Me.Label287.Text = "61 - Addizionale comunale a titolo d’imposta"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001060
        '
        Me.txtAU001060.DecimalDigits = 2
        Me.txtAU001060.Location = New System.Drawing.Point(5, 145)
        Me.txtAU001060.Name = "txtAU001060"
        Me.txtAU001060.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001060.TabIndex = 17
        Me.txtAU001060.Text = "0,00"
        Me.txtAU001060.Value = CType(0, Double)
        Me.txtAU001060.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001060.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(3, 114)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(174, 28)
        Me.Label286.TabIndex = 16
        Me.Label286.Text = "60 - Addizionale comunale a titolo d’acconto"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001056
        '
        Me.txtAU001056.DecimalDigits = 2
        Me.txtAU001056.Location = New System.Drawing.Point(6, 91)
        Me.txtAU001056.Name = "txtAU001056"
        Me.txtAU001056.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001056.TabIndex = 9
        Me.txtAU001056.Text = "0,00"
        Me.txtAU001056.Value = CType(0, Double)
        Me.txtAU001056.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001056.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(3, 70)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(174, 18)
        Me.Label285.TabIndex = 8
        Me.Label285.Text = "56 - Ritenute sospese"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001059
        '
        Me.txtAU001059.DecimalDigits = 2
        Me.txtAU001059.Location = New System.Drawing.Point(537, 91)
        Me.txtAU001059.Name = "txtAU001059"
        Me.txtAU001059.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001059.TabIndex = 15
        Me.txtAU001059.Text = "0,00"
        Me.txtAU001059.Value = CType(0, Double)
        Me.txtAU001059.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001059.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(537, 54)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(174, 34)
        Me.Label284.TabIndex = 14
        Me.Label284.Text = "59 - Addizionale Regionale sospesa"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001058
        '
        Me.txtAU001058.DecimalDigits = 2
        Me.txtAU001058.Location = New System.Drawing.Point(360, 91)
        Me.txtAU001058.Name = "txtAU001058"
        Me.txtAU001058.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001058.TabIndex = 13
        Me.txtAU001058.Text = "0,00"
        Me.txtAU001058.Value = CType(0, Double)
        Me.txtAU001058.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001058.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(363, 54)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(174, 34)
        Me.Label283.TabIndex = 12
        Me.Label283.Text = "58 - Addizionale Regionale a titolo d’imposta"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001057
        '
        Me.txtAU001057.DecimalDigits = 2
        Me.txtAU001057.Location = New System.Drawing.Point(183, 91)
        Me.txtAU001057.Name = "txtAU001057"
        Me.txtAU001057.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001057.TabIndex = 11
        Me.txtAU001057.Text = "0,00"
        Me.txtAU001057.Value = CType(0, Double)
        Me.txtAU001057.ValueType = Janus.Windows.GridEX.NumericEditValueType.Double
        Me.txtAU001057.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(183, 54)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(174, 34)
        Me.Label282.TabIndex = 10
        Me.Label282.Text = "57 - Addizionale Regionale a titolo d’acconto"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAU001055
        '
        Me.txtAU001055.DecimalDigits = 2
        Me.txtAU001055.Location = New System.Drawing.Point(537, 31)
        Me.txtAU001055.Name = "txtAU001055"
        Me.txtAU001055.Size = New System.Drawing.Size(171, 20)
        Me.txtAU001055.TabIndex = 7
        Me.txtAU001055.Text = "0,00"
        Me.txtAU001055.Value = CType(0, Double)
    End Sub

End Class
