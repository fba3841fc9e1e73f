Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        txtDF001A36.Location = New System.Drawing.Point(109, 71)
        txtDF001A36.Name = "txtDF001A36"
        txtDF001A36.Size = New System.Drawing.Size(41, 20)
        txtDF001A36.TabIndex = 8
        txtDF001A36.Text = "0"
        txtDF001A36.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001A36.Value = CType(0, Integer)
        txtDF001A36.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A36.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label551
        '
        Label551.BackColor = System.Drawing.Color.Transparent
        Label551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label551.Location = New System.Drawing.Point(109, 56)
        Label551.Name = "Label551"
        Label551.Size = New System.Drawing.Size(41, 14)
        Label551.TabIndex = 7
        Label551.Text = "anni"
        Label551.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label552
        '
        Label552.BackColor = System.Drawing.Color.Transparent
        Label552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label552.Location = New System.Drawing.Point(106, 29)
        Label552.Name = "Label552"
        Label552.Size = New System.Drawing.Size(91, 27)
        Label552.TabIndex = 6
        Label552.Text = "836 - Periodo convenzionale"
        Label552.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label553
        '
        Label553.BackColor = System.Drawing.Color.Transparent
        Label553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label553.Location = New System.Drawing.Point(59, 56)
        Label553.Name = "Label553"
        Label553.Size = New System.Drawing.Size(41, 14)
        Label553.TabIndex = 4
        Label553.Text = "mesi"
        Label553.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B35
        '
        txtDF001B35.DecimalDigits = 0
        txtDF001B35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001B35.FormatString = "0"
        txtDF001B35.Location = New System.Drawing.Point(59, 71)
        txtDF001B35.Name = "txtDF001B35"
        txtDF001B35.Size = New System.Drawing.Size(41, 20)
        txtDF001B35.TabIndex = 5
        txtDF001B35.Text = "0"
        txtDF001B35.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001B35.Value = CType(0, Integer)
        txtDF001B35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001B35.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDF001A35
        '
        txtDF001A35.DecimalDigits = 0
        txtDF001A35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDF001A35.FormatString = "0"
        txtDF001A35.Location = New System.Drawing.Point(12, 71)
        txtDF001A35.Name = "txtDF001A35"
        txtDF001A35.Size = New System.Drawing.Size(41, 20)
        txtDF001A35.TabIndex = 3
        txtDF001A35.Text = "0"
        txtDF001A35.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001A35.Value = CType(0, Integer)
        txtDF001A35.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int32
        txtDF001A35.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label554
        '
        Label554.BackColor = System.Drawing.Color.Transparent
        Label554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label554.Location = New System.Drawing.Point(12, 56)
        Label554.Name = "Label554"
        Label554.Size = New System.Drawing.Size(41, 14)
        Label554.TabIndex = 2
        Label554.Text = "anni"
        Label554.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label555
        '
        Label555.BackColor = System.Drawing.Color.Transparent
        Label555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label555.Location = New System.Drawing.Point(9, 29)
        Label555.Name = "Label555"
        Label555.Size = New System.Drawing.Size(91, 27)
        Label555.TabIndex = 1
        Label555.Text = "835 - Periodo di commisurazione"
        Label555.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label556
        '
        Label556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label556.Location = New System.Drawing.Point(15, 15)
        Label556.Name = "Label556"
        Label556.Size = New System.Drawing.Size(797, 13)
        Label556.TabIndex = 0
        Label556.Text = "                                                        TFR                                                        "
        Label556.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiTabPageG14
        '
        UiTabPageG14.Controls.Add(Me.UiGroupBox53)
        UiTabPageG14.Controls.Add(Me.UiGroupBox51)
        UiTabPageG14.Controls.Add(Me.UiGroupBox50)
        UiTabPageG14.Controls.Add(Me.UiGroupBox28)
        UiTabPageG14.Controls.Add(Me.UiGroupBox27)
        UiTabPageG14.Controls.Add(Me.UiGroupBox25)
        UiTabPageG14.Key = "UiTabPageG14"
        UiTabPageG14.Location = New System.Drawing.Point(1, 57)
        UiTabPageG14.Name = "UiTabPageG14"
        UiTabPageG14.Size = New System.Drawing.Size(861, 525)
        UiTabPageG14.TabStop = True
        UiTabPageG14.Text = "TRATTAMENTO DI FINE RAPPORTO pag.14"
        '
        'UiGroupBox53
        '
        UiGroupBox53.BackColor = System.Drawing.Color.Transparent
        UiGroupBox53.Controls.Add(Me.Label632)
        UiGroupBox53.Controls.Add(Me.txtDF001916)
        UiGroupBox53.Controls.Add(Me.Label631)
        UiGroupBox53.Controls.Add(Me.txtDF001915)
        UiGroupBox53.Controls.Add(Me.Label630)
        UiGroupBox53.Controls.Add(Me.txtDF001914)
        UiGroupBox53.Location = New System.Drawing.Point(6, 461)
        UiGroupBox53.Name = "UiGroupBox53"
        UiGroupBox53.Size = New System.Drawing.Size(855, 61)
        UiGroupBox53.TabIndex = 5
        UiGroupBox53.Text = "ART. 2122 CODICE CIVILE"
        UiGroupBox53.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label632
        '
        Label632.Location = New System.Drawing.Point(442, 16)
        Label632.Name = "Label632"
        Label632.Size = New System.Drawing.Size(233, 16)
        Label632.TabIndex = 4
        Label632.Text = "916 - Quota spettante per le indennità erogate"
        Label632.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001916
        '
        txtDF001916.DecimalDigits = 3
        txtDF001916.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001916.Location = New System.Drawing.Point(497, 35)
        Me.txtDF001916.Name = "txtDF001916"
        Me.txtDF001916.Size = New System.Drawing.Size(106, 20)
        Me.txtDF001916.TabIndex = 5
        Me.txtDF001916.Text = "0,000"
        Me.txtDF001916.Value = CType(0, Double)
        Me.txtDF001916.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001916.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label631
        '
        Label631.Location = New System.Drawing.Point(239, 20)
        Label631.Name = "Label631"
        Label631.Size = New System.Drawing.Size(186, 12)
        Label631.TabIndex = 2
        Label631.Text = "915 - Codice fiscale dell’avente diritto"
        Label631.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001915
        '
        txtDF001915.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001915.Location = New System.Drawing.Point(247, 35)
        txtDF001915.MaxLength = 16
        txtDF001915.Name = "txtDF001915"
        txtDF001915.Size = New System.Drawing.Size(160, 20)
        txtDF001915.TabIndex = 3
        txtDF001915.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label630
        '
        Label630.Location = New System.Drawing.Point(11, 20)
        Label630.Name = "Label630"
        Label630.Size = New System.Drawing.Size(222, 12)
        Label630.TabIndex = 0
        Label630.Text = "914 - Codice fiscale del dipendente deceduto"
        Label630.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtDF001914
        '
        txtDF001914.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001914.Location = New System.Drawing.Point(35, 35)
        txtDF001914.MaxLength = 16
        txtDF001914.Name = "txtDF001914"
        txtDF001914.Size = New System.Drawing.Size(160, 20)
        txtDF001914.TabIndex = 1
        txtDF001914.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox51
        '
        UiGroupBox51.BackColor = System.Drawing.Color.Transparent
        UiGroupBox51.Controls.Add(Me.txtDF001911)
        UiGroupBox51.Controls.Add(Me.Label629)
        UiGroupBox51.Controls.Add(Me.txtDF001910)
        UiGroupBox51.Controls.Add(Me.Label626)
        UiGroupBox51.Controls.Add(Me.txtDF001909)
        UiGroupBox51.Controls.Add(Me.Label627)
        UiGroupBox51.Controls.Add(Me.Label628)
        UiGroupBox51.Controls.Add(Me.txtDF001908)
        UiGroupBox51.Controls.Add(Me.Label625)
        UiGroupBox51.Controls.Add(Me.txtDF001907)
        UiGroupBox51.Controls.Add(Me.Label624)
        UiGroupBox51.Controls.Add(Me.Label623)
        UiGroupBox51.Controls.Add(Me.txtDF001906)
        UiGroupBox51.Controls.Add(Me.Label622)
        UiGroupBox51.Controls.Add(Me.txtDF001905)
        UiGroupBox51.Controls.Add(Me.Label621)
        UiGroupBox51.Controls.Add(Me.txtDF001904)
        UiGroupBox51.Controls.Add(Me.Label620)
        UiGroupBox51.Controls.Add(Me.txtDF001903)
        UiGroupBox51.Controls.Add(Me.Label619)
        UiGroupBox51.Controls.Add(Me.txtDF001902)
        UiGroupBox51.Controls.Add(Me.Label618)
        UiGroupBox51.Controls.Add(Me.txtDF001901)
        UiGroupBox51.Controls.Add(Me.Label617)
        UiGroupBox51.Controls.Add(Me.txtDF001900)
        UiGroupBox51.Controls.Add(Me.Label616)
        UiGroupBox51.Controls.Add(Me.txtDF001899)
        UiGroupBox51.Controls.Add(Me.Label615)
        UiGroupBox51.Controls.Add(Me.txtDF001898)
        UiGroupBox51.Controls.Add(Me.Label614)
        UiGroupBox51.Controls.Add(Me.Label612)
        UiGroupBox51.Controls.Add(Me.txtDF001B97)
        UiGroupBox51.Controls.Add(Me.Label613)
        UiGroupBox51.Controls.Add(Me.txtDF001A97)
        UiGroupBox51.Controls.Add(Me.Label611)
        UiGroupBox51.Controls.Add(Me.txtDF001B96)
        UiGroupBox51.Controls.Add(Me.Label610)
        UiGroupBox51.Controls.Add(Me.txtDF001A96)
        UiGroupBox51.Controls.Add(Me.chkDF001895)
        UiGroupBox51.Controls.Add(Me.txtDF001894)
        UiGroupBox51.Controls.Add(Me.Label609)
        UiGroupBox51.Location = New System.Drawing.Point(7, 279)
        UiGroupBox51.Name = "UiGroupBox51"
        UiGroupBox51.Size = New System.Drawing.Size(851, 182)
        UiGroupBox51.TabIndex = 4
        UiGroupBox51.Text = "DATI RIEPILOGATIVI"
        UiGroupBox51.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001911
        '
        txtDF001911.DecimalDigits = 2
        txtDF001911.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001911.Location = New System.Drawing.Point(330, 156)
        Me.txtDF001911.Name = "txtDF001911"
        Me.txtDF001911.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001911.TabIndex = 40
        Me.txtDF001911.Text = "0,00"
        Me.txtDF001911.Value = CType(0, Double)
        Me.txtDF001911.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001911.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label629
        '
        Label629.BackColor = System.Drawing.Color.Transparent
        Label629.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label629.Location = New System.Drawing.Point(300, 121)
        Label629.Name = "Label629"
        Label629.Size = New System.Drawing.Size(154, 29)
        Label629.TabIndex = 39
        Label629.Text = "911 - Rivalutazioni sul TFR già assoggettate ad imposta"
        Label629.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001910
        '
        txtDF001910.DecimalDigits = 2
        txtDF001910.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001910.Location = New System.Drawing.Point(150, 156)
        Me.txtDF001910.Name = "txtDF001910"
        Me.txtDF001910.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001910.TabIndex = 38
        Me.txtDF001910.Text = "0,00"
        Me.txtDF001910.Value = CType(0, Double)
        Me.txtDF001910.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001910.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label626
        '
        Label626.BackColor = System.Drawing.Color.Transparent
        Label626.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label626.Location = New System.Drawing.Point(121, 141)
        Label626.Name = "Label626"
        Label626.Size = New System.Drawing.Size(173, 13)
        Label626.TabIndex = 37
        Label626.Text = "910 - Ritenute post 01/01/2007"
        Label626.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001909
        '
        txtDF001909.DecimalDigits = 2
        txtDF001909.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001909.Location = New System.Drawing.Point(9, 156)
        Me.txtDF001909.Name = "txtDF001909"
        Me.txtDF001909.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001909.TabIndex = 36
        Me.txtDF001909.Text = "0,00"
        Me.txtDF001909.Value = CType(0, Double)
        Me.txtDF001909.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001909.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label627
        '
        Label627.BackColor = System.Drawing.Color.Transparent
        Label627.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label627.Location = New System.Drawing.Point(6, 141)
        Label627.Name = "Label627"
        Label627.Size = New System.Drawing.Size(94, 13)
        Label627.TabIndex = 35
        Label627.Text = "909 - Ris.33/2003"
        Label627.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label628
        '
        Label628.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label628.Location = New System.Drawing.Point(9, 123)
        Label628.Name = "Label628"
        Label628.Size = New System.Drawing.Size(275, 13)
        Label628.TabIndex = 34
        Label628.Text = "                            COMPENSAZIONI                            "
        Label628.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001908
        '
        txtDF001908.DecimalDigits = 2
        txtDF001908.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001908.Location = New System.Drawing.Point(732, 100)
        Me.txtDF001908.Name = "txtDF001908"
        Me.txtDF001908.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001908.TabIndex = 33
        Me.txtDF001908.Text = "0,00"
        Me.txtDF001908.Value = CType(0, Double)
        Me.txtDF001908.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001908.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label625
        '
        Label625.BackColor = System.Drawing.Color.Transparent
        Label625.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label625.Location = New System.Drawing.Point(723, 85)
        Label625.Name = "Label625"
        Label625.Size = New System.Drawing.Size(121, 13)
        Label625.TabIndex = 32
        Label625.Text = "908 - Anni precedenti"
        Label625.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001907
        '
        txtDF001907.DecimalDigits = 2
        txtDF001907.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001907.Location = New System.Drawing.Point(611, 100)
        Me.txtDF001907.Name = "txtDF001907"
        Me.txtDF001907.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001907.TabIndex = 31
        Me.txtDF001907.Text = "0,00"
        Me.txtDF001907.Value = CType(0, Double)
        Me.txtDF001907.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001907.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label624
        '
        Label624.BackColor = System.Drawing.Color.Transparent
        Label624.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label624.Location = New System.Drawing.Point(608, 85)
        Label624.Name = "Label624"
        Label624.Size = New System.Drawing.Size(94, 13)
        Label624.TabIndex = 30
        Label624.Text = "907 - Anno 2015"
        Label624.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label623
        '
        Label623.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label623.Location = New System.Drawing.Point(611, 67)
        Label623.Name = "Label623"
        Label623.Size = New System.Drawing.Size(215, 13)
        Label623.TabIndex = 29
        Label623.Text = "IMPORTO A TASSAZIONE ORDINARIA"
        Label623.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtDF001906
        '
        txtDF001906.DecimalDigits = 2
        txtDF001906.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001906.Location = New System.Drawing.Point(493, 98)
        Me.txtDF001906.Name = "txtDF001906"
        Me.txtDF001906.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001906.TabIndex = 28
        Me.txtDF001906.Text = "0,00"
        Me.txtDF001906.Value = CType(0, Double)
        Me.txtDF001906.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001906.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label622
        '
        Label622.BackColor = System.Drawing.Color.Transparent
        Label622.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label622.Location = New System.Drawing.Point(493, 66)
        Label622.Name = "Label622"
        Label622.Size = New System.Drawing.Size(94, 29)
        Label622.TabIndex = 27
        Label622.Text = "906 - Ritenute del 2015 sospese"
        Label622.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001905
        '
        txtDF001905.DecimalDigits = 2
        txtDF001905.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001905.Location = New System.Drawing.Point(393, 98)
        Me.txtDF001905.Name = "txtDF001905"
        Me.txtDF001905.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001905.TabIndex = 26
        Me.txtDF001905.Text = "0,00"
        Me.txtDF001905.Value = CType(0, Double)
        Me.txtDF001905.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001905.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label621
        '
        Label621.BackColor = System.Drawing.Color.Transparent
        Label621.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label621.Location = New System.Drawing.Point(392, 66)
        Label621.Name = "Label621"
        Label621.Size = New System.Drawing.Size(95, 29)
        Label621.TabIndex = 25
        Label621.Text = "905 - Ritenute operate nel 2015"
        Label621.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001904
        '
        txtDF001904.DecimalDigits = 2
        txtDF001904.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001904.Location = New System.Drawing.Point(293, 99)
        Me.txtDF001904.Name = "txtDF001904"
        Me.txtDF001904.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001904.TabIndex = 24
        Me.txtDF001904.Text = "0,00"
        Me.txtDF001904.Value = CType(0, Double)
        Me.txtDF001904.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001904.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label620
        '
        Label620.BackColor = System.Drawing.Color.Transparent
        Label620.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label620.Location = New System.Drawing.Point(276, 67)
        Label620.Name = "Label620"
        Label620.Size = New System.Drawing.Size(111, 29)
        Label620.TabIndex = 23
        Label620.Text = "904 - Ritenute di anni precedenti sospese"
        Label620.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001903
        '
        txtDF001903.DecimalDigits = 2
        txtDF001903.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001903.Location = New System.Drawing.Point(158, 100)
        Me.txtDF001903.Name = "txtDF001903"
        Me.txtDF001903.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001903.TabIndex = 22
        Me.txtDF001903.Text = "0,00"
        Me.txtDF001903.Value = CType(0, Double)
        Me.txtDF001903.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001903.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label619
        '
        Label619.BackColor = System.Drawing.Color.Transparent
        Label619.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label619.Location = New System.Drawing.Point(147, 67)
        Label619.Name = "Label619"
        Label619.Size = New System.Drawing.Size(123, 29)
        Label619.TabIndex = 21
        Label619.Text = "903 - Ritenute operate in anni precedenti"
        Label619.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001902
        '
        txtDF001902.DecimalDigits = 2
        txtDF001902.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001902.Location = New System.Drawing.Point(9, 100)
        Me.txtDF001902.Name = "txtDF001902"
        Me.txtDF001902.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001902.TabIndex = 20
        Me.txtDF001902.Text = "0,00"
        Me.txtDF001902.Value = CType(0, Double)
        Me.txtDF001902.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001902.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label618
        '
        Label618.BackColor = System.Drawing.Color.Transparent
        Label618.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label618.Location = New System.Drawing.Point(9, 65)
        Label618.Name = "Label618"
        Label618.Size = New System.Drawing.Size(132, 29)
        Label618.TabIndex = 2
        Label618.Text = "902 - Detrazione di cui al decreto 20/03/08"
        Label618.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001901
        '
        txtDF001901.DecimalDigits = 2
        txtDF001901.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001901.Location = New System.Drawing.Point(729, 44)
        Me.txtDF001901.Name = "txtDF001901"
        Me.txtDF001901.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001901.TabIndex = 19
        Me.txtDF001901.Text = "0,00"
        Me.txtDF001901.Value = CType(0, Double)
        Me.txtDF001901.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001901.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label617
        '
        Label617.BackColor = System.Drawing.Color.Transparent
        Label617.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label617.Location = New System.Drawing.Point(729, 12)
        Label617.Name = "Label617"
        Label617.Size = New System.Drawing.Size(94, 29)
        Label617.TabIndex = 18
        Label617.Text = "901 - Detrazioni d’imposta"
        Label617.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001900
        '
        txtDF001900.DecimalDigits = 2
        txtDF001900.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001900.Location = New System.Drawing.Point(629, 44)
        Me.txtDF001900.Name = "txtDF001900"
        Me.txtDF001900.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001900.TabIndex = 17
        Me.txtDF001900.Text = "0,00"
        Me.txtDF001900.Value = CType(0, Double)
        Me.txtDF001900.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001900.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label616
        '
        Label616.BackColor = System.Drawing.Color.Transparent
        Label616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label616.Location = New System.Drawing.Point(629, 12)
        Label616.Name = "Label616"
        Label616.Size = New System.Drawing.Size(94, 29)
        Label616.TabIndex = 16
        Label616.Text = "900 - Imposta complessiva"
        Label616.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001899
        '
        txtDF001899.DecimalDigits = 2
        txtDF001899.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001899.Location = New System.Drawing.Point(529, 44)
        Me.txtDF001899.Name = "txtDF001899"
        Me.txtDF001899.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001899.TabIndex = 15
        Me.txtDF001899.Text = "0,00"
        Me.txtDF001899.Value = CType(0, Double)
        Me.txtDF001899.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001899.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label615
        '
        Label615.BackColor = System.Drawing.Color.Transparent
        Label615.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label615.Location = New System.Drawing.Point(529, 12)
        Label615.Name = "Label615"
        Label615.Size = New System.Drawing.Size(94, 29)
        Label615.TabIndex = 14
        Label615.Text = "899 - Totale imponibile"
        Label615.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001898
        '
        txtDF001898.DecimalDigits = 2
        txtDF001898.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001898.Location = New System.Drawing.Point(429, 44)
        Me.txtDF001898.Name = "txtDF001898"
        Me.txtDF001898.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001898.TabIndex = 13
        Me.txtDF001898.Text = "0,00"
        Me.txtDF001898.Value = CType(0, Double)
        Me.txtDF001898.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001898.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label614
        '
        Label614.BackColor = System.Drawing.Color.Transparent
        Label614.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label614.Location = New System.Drawing.Point(429, 28)
        Label614.Name = "Label614"
        Label614.Size = New System.Drawing.Size(94, 13)
        Label614.TabIndex = 12
        Label614.Text = "898 - Riduzioni"
        Label614.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label612
        '
        Label612.BackColor = System.Drawing.Color.Transparent
        Label612.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label612.Location = New System.Drawing.Point(367, 29)
        Label612.Name = "Label612"
        Label612.Size = New System.Drawing.Size(50, 14)
        Label612.TabIndex = 10
        Label612.Text = "Clausola"
        Label612.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B97
        '
        txtDF001B97.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001B97.Location = New System.Drawing.Point(370, 44)
        txtDF001B97.MaxLength = 1
        txtDF001B97.Name = "txtDF001B97"
        txtDF001B97.Size = New System.Drawing.Size(37, 20)
        txtDF001B97.TabIndex = 11
        txtDF001B97.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001B97.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label613
        '
        Label613.BackColor = System.Drawing.Color.Transparent
        Label613.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label613.Location = New System.Drawing.Point(313, 17)
        Label613.Name = "Label613"
        Label613.Size = New System.Drawing.Size(104, 12)
        Label613.TabIndex = 8
        Label613.Text = "897 - Aliquota"
        Label613.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001A97
        '
        txtDF001A97.DecimalDigits = 3
        txtDF001A97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A97.Location = New System.Drawing.Point(316, 44)
        Me.txtDF001A97.Name = "txtDF001A97"
        Me.txtDF001A97.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001A97.TabIndex = 9
        Me.txtDF001A97.Text = "0,000"
        Me.txtDF001A97.Value = CType(0, Double)
        Me.txtDF001A97.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001A97.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label611
        '
        Label611.BackColor = System.Drawing.Color.Transparent
        Label611.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label611.Location = New System.Drawing.Point(255, 29)
        Label611.Name = "Label611"
        Label611.Size = New System.Drawing.Size(50, 14)
        Label611.TabIndex = 6
        Label611.Text = "Clausola"
        Label611.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001B96
        '
        txtDF001B96.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        txtDF001B96.Location = New System.Drawing.Point(258, 44)
        txtDF001B96.MaxLength = 1
        txtDF001B96.Name = "txtDF001B96"
        txtDF001B96.Size = New System.Drawing.Size(37, 20)
        txtDF001B96.TabIndex = 7
        txtDF001B96.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        txtDF001B96.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label610
        '
        Label610.BackColor = System.Drawing.Color.Transparent
        Label610.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label610.Location = New System.Drawing.Point(201, 17)
        Label610.Name = "Label610"
        Label610.Size = New System.Drawing.Size(104, 12)
        Label610.TabIndex = 4
        Label610.Text = "896 - Aliquota"
        Label610.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001A96
        '
        txtDF001A96.DecimalDigits = 3
        txtDF001A96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001A96.Location = New System.Drawing.Point(204, 44)
        Me.txtDF001A96.Name = "txtDF001A96"
        Me.txtDF001A96.Size = New System.Drawing.Size(48, 20)
        Me.txtDF001A96.TabIndex = 5
        Me.txtDF001A96.Text = "0,000"
        Me.txtDF001A96.Value = CType(0, Double)
        Me.txtDF001A96.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001A96.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDF001895
        '
        Me.chkDF001895.Location = New System.Drawing.Point(119, 27)
        Me.chkDF001895.Name = "chkDF001895"
        Me.chkDF001895.Size = New System.Drawing.Size(102, 35)
        Me.chkDF001895.TabIndex = 3
        Me.chkDF001895.Text = "895 - Vedere istruzioni"
        Me.chkDF001895.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDF001894
        '
        txtDF001894.DecimalDigits = 2
        txtDF001894.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001894.Location = New System.Drawing.Point(9, 44)
        Me.txtDF001894.Name = "txtDF001894"
        Me.txtDF001894.Size = New System.Drawing.Size(94, 20)
        Me.txtDF001894.TabIndex = 1
        Me.txtDF001894.Text = "0,00"
        Me.txtDF001894.Value = CType(0, Double)
        Me.txtDF001894.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001894.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label609
        '
        Label609.BackColor = System.Drawing.Color.Transparent
        Label609.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label609.Location = New System.Drawing.Point(3, 16)
        Label609.Name = "Label609"
        Label609.Size = New System.Drawing.Size(104, 28)
        Label609.TabIndex = 0
        Label609.Text = "894 - Reddito di riferimento"
        Label609.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox50
        '
        UiGroupBox50.BackColor = System.Drawing.Color.Transparent
        UiGroupBox50.Controls.Add(Me.txtDF001893)
        UiGroupBox50.Controls.Add(Me.Label608)
        UiGroupBox50.Controls.Add(Me.txtDF001892)
        UiGroupBox50.Controls.Add(Me.Label607)
        UiGroupBox50.Location = New System.Drawing.Point(349, 222)
        UiGroupBox50.Name = "UiGroupBox50"
        UiGroupBox50.Size = New System.Drawing.Size(509, 55)
        UiGroupBox50.TabIndex = 3
        UiGroupBox50.Text = "RAPPORTI DI LAVORO CESSATI AL 31/12/1973"
        UiGroupBox50.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDF001893
        '
        txtDF001893.DecimalDigits = 2
        txtDF001893.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001893.Location = New System.Drawing.Point(272, 31)
        Me.txtDF001893.Name = "txtDF001893"
        Me.txtDF001893.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001893.TabIndex = 3
        Me.txtDF001893.Text = "0,00"
        Me.txtDF001893.Value = CType(0, Double)
        Me.txtDF001893.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001893.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label608
        '
        Label608.BackColor = System.Drawing.Color.Transparent
        Label608.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label608.Location = New System.Drawing.Point(266, 15)
        Label608.Name = "Label608"
        Label608.Size = New System.Drawing.Size(145, 13)
        Label608.TabIndex = 2
        Label608.Text = "893 - Totale imponibile"
        Label608.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001892
        '
        txtDF001892.DecimalDigits = 2
        txtDF001892.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDF001892.Location = New System.Drawing.Point(55, 31)
        Me.txtDF001892.Name = "txtDF001892"
        Me.txtDF001892.Size = New System.Drawing.Size(123, 20)
        Me.txtDF001892.TabIndex = 1
        Me.txtDF001892.Text = "0,00"
        Me.txtDF001892.Value = CType(0, Double)
        Me.txtDF001892.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDF001892.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label607
        '
        Label607.BackColor = System.Drawing.Color.Transparent
        Label607.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label607.Location = New System.Drawing.Point(8, 16)
        Label607.Name = "Label607"
        Label607.Size = New System.Drawing.Size(217, 13)
        Label607.TabIndex = 0
        Label607.Text = "892 - Erogazioni rapporti cessati ante 1974"
        Label607.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox28
        '
        UiGroupBox28.BackColor = System.Drawing.Color.Transparent
        UiGroupBox28.Controls.Add(Me.Label606)
        UiGroupBox28.Controls.Add(Me.txtDF001891)
        UiGroupBox28.Controls.Add(Me.txtDF001890)
        UiGroupBox28.Controls.Add(Me.Label605)
        UiGroupBox28.Location = New System.Drawing.Point(7, 222)
        UiGroupBox28.Name = "UiGroupBox28"
        UiGroupBox28.Size = New System.Drawing.Size(336, 55)
        UiGroupBox28.TabIndex = 2
        UiGroupBox28.Text = "ART. 4, 3° COMMA, LEGGE N. 482/1985"
        UiGroupBox28.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label606
        '
        Label606.BackColor = System.Drawing.Color.Transparent
        Label606.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label606.Location = New System.Drawing.Point(238, 17)
        Label606.Name = "Label606"
        Label606.Size = New System.Drawing.Size(80, 12)
        Label606.TabIndex = 2
        Label606.Text = "891 - Aliquota"
        Label606.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDF001891
        '
        txtDF001891.DecimalDigits = 3
        txtDF001891.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
