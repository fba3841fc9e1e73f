Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mai nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim UiComboBoxItem37 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem38 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem39 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem40 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem41 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem42 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem43 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem44 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem45 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem46 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem47 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem48 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem49 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem50 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem51 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem52 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem53 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem54 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem55 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        '
        'UiComboBoxItem37
        '
        UiComboBoxItem37.FormatStyle.Alpha = 0
        UiComboBoxItem37.IsSeparator = False
        UiComboBoxItem37.Text = ""
        UiComboBoxItem37.Value = 0
        '
        'UiComboBoxItem38
        '
        UiComboBoxItem38.FormatStyle.Alpha = 0
        UiComboBoxItem38.IsSeparator = False
        UiComboBoxItem38.Text = "3"
        UiComboBoxItem38.Value = 3
        '
        'UiComboBoxItem39
        '
        UiComboBoxItem39.FormatStyle.Alpha = 0
        UiComboBoxItem39.IsSeparator = False
        UiComboBoxItem39.Text = "4"
        UiComboBoxItem39.Value = 4
        '
        'UiComboBoxItem40
        '
        UiComboBoxItem40.FormatStyle.Alpha = 0
        UiComboBoxItem40.IsSeparator = False
        UiComboBoxItem40.Text = "6"
        UiComboBoxItem40.Value = 6
        '
        'UiComboBoxItem41
        '
        UiComboBoxItem41.FormatStyle.Alpha = 0
        UiComboBoxItem41.IsSeparator = False
        UiComboBoxItem41.Text = "7"
        UiComboBoxItem41.Value = 7
        '
        'UiComboBoxItem42
        '
        UiComboBoxItem42.FormatStyle.Alpha = 0
        UiComboBoxItem42.IsSeparator = False
        UiComboBoxItem42.Text = "8"
        UiComboBoxItem42.Value = 8
        '
        'cmbDB001468
        '
        Me.cmbDB001468.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem37, UiComboBoxItem38, UiComboBoxItem39, UiComboBoxItem40, UiComboBoxItem41, UiComboBoxItem42})
        Me.cmbDB001468.Location = New System.Drawing.Point(349, 179)
        Me.cmbDB001468.Name = "cmbDB001468"
        Me.cmbDB001468.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001468.TabIndex = 39
        Me.cmbDB001468.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtDB001467
        '
        Me.txtDB001467.DecimalDigits = 2
        Me.txtDB001467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001467.Location = New System.Drawing.Point(213, 179)
        Me.txtDB001467.Name = "txtDB001467"
        Me.txtDB001467.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001467.TabIndex = 37
        Me.txtDB001467.Text = "0,00"
        Me.txtDB001467.Value = 0R
        Me.txtDB001467.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001467.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.Transparent
        Me.Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(213, 163)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(100, 13)
        Me.Label424.TabIndex = 36
        Me.Label424.Text = "467 - ammontare"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(135, 163)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(85, 13)
        Me.Label143.TabIndex = 34
        Me.Label143.Text = "466 - codice"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001466
        '
        Me.cmbDB001466.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem43.FormatStyle.Alpha = 0
        UiComboBoxItem43.IsSeparator = False
        UiComboBoxItem43.Text = ""
        UiComboBoxItem43.Value = 0
        UiComboBoxItem44.FormatStyle.Alpha = 0
        UiComboBoxItem44.IsSeparator = False
        UiComboBoxItem44.Text = "1"
        UiComboBoxItem44.Value = 1
        UiComboBoxItem45.FormatStyle.Alpha = 0
        UiComboBoxItem45.IsSeparator = False
        UiComboBoxItem45.Text = "2"
        UiComboBoxItem45.Value = 2
        Me.cmbDB001466.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem43, UiComboBoxItem44, UiComboBoxItem45})
        Me.cmbDB001466.Location = New System.Drawing.Point(152, 179)
        Me.cmbDB001466.Name = "cmbDB001466"
        Me.cmbDB001466.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001466.TabIndex = 35
        Me.cmbDB001466.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(129, 150)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(412, 13)
        Me.Label423.TabIndex = 33
        Me.Label423.Text = "                                                 REDDITI ESENTI                                                 "
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001465
        '
        Me.txtDB001465.DecimalDigits = 0
        Me.txtDB001465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001465.FormatString = "000"
        Me.txtDB001465.Location = New System.Drawing.Point(29, 179)
        Me.txtDB001465.Name = "txtDB001465"
        Me.txtDB001465.Size = New System.Drawing.Size(67, 20)
        Me.txtDB001465.TabIndex = 32
        Me.txtDB001465.Text = "000"
        Me.txtDB001465.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001465.Value = 0
        Me.txtDB001465.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001465.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.Transparent
        Me.Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(6, 150)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(117, 26)
        Me.Label422.TabIndex = 31
        Me.Label422.Text = "465 - Periodo di pensione"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001462
        '
        Me.txtDB001462.DecimalDigits = 2
        Me.txtDB001462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001462.Location = New System.Drawing.Point(682, 127)
        Me.txtDB001462.Name = "txtDB001462"
        Me.txtDB001462.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001462.TabIndex = 30
        Me.txtDB001462.Text = "0,00"
        Me.txtDB001462.Value = 0R
        Me.txtDB001462.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001462.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.Transparent
        Me.Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(682, 98)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(100, 26)
        Me.Label421.TabIndex = 29
        Me.Label421.Text = "462 - Abitazione principale"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001461
        '
        Me.txtDB001461.DecimalDigits = 2
        Me.txtDB001461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001461.Location = New System.Drawing.Point(576, 127)
        Me.txtDB001461.Name = "txtDB001461"
        Me.txtDB001461.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001461.TabIndex = 28
        Me.txtDB001461.Text = "0,00"
        Me.txtDB001461.Value = 0R
        Me.txtDB001461.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001461.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.Transparent
        Me.Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(576, 98)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(100, 26)
        Me.Label420.TabIndex = 27
        Me.Label420.Text = "461 - Altri redditi"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001460
        '
        Me.txtDB001460.DecimalDigits = 0
        Me.txtDB001460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001460.FormatString = "000"
        Me.txtDB001460.Location = New System.Drawing.Point(476, 127)
        Me.txtDB001460.Name = "txtDB001460"
        Me.txtDB001460.Size = New System.Drawing.Size(67, 20)
        Me.txtDB001460.TabIndex = 26
        Me.txtDB001460.Text = "000"
        Me.txtDB001460.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001460.Value = 0
        Me.txtDB001460.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001460.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.Transparent
        Me.Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(453, 98)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(117, 26)
        Me.Label419.TabIndex = 25
        Me.Label419.Text = "460 - Numero giorni marittimi"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001459
        '
        Me.txtDB001459.DecimalDigits = 2
        Me.txtDB001459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001459.Location = New System.Drawing.Point(333, 127)
        Me.txtDB001459.Name = "txtDB001459"
        Me.txtDB001459.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001459.TabIndex = 24
        Me.txtDB001459.Text = "0,00"
        Me.txtDB001459.Value = 0R
        Me.txtDB001459.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001459.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(333, 98)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(100, 26)
        Me.Label155.TabIndex = 23
        Me.Label155.Text = "459 - Pensione"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001458
        '
        Me.txtDB001458.DecimalDigits = 2
        Me.txtDB001458.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001458.Location = New System.Drawing.Point(188, 127)
        Me.txtDB001458.Name = "txtDB001458"
        Me.txtDB001458.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001458.TabIndex = 22
        Me.txtDB001458.Text = "0,00"
        Me.txtDB001458.Value = 0R
        Me.txtDB001458.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001458.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(174, 98)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(139, 26)
        Me.Label152.TabIndex = 21
        Me.Label152.Text = "458 - Lavoro dipendente contratto tempo determinato"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001457
        '
        Me.txtDB001457.DecimalDigits = 2
        Me.txtDB001457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001457.Location = New System.Drawing.Point(43, 127)
        Me.txtDB001457.Name = "txtDB001457"
        Me.txtDB001457.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001457.TabIndex = 20
        Me.txtDB001457.Text = "0,00"
        Me.txtDB001457.Value = 0R
        Me.txtDB001457.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001457.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(18, 98)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(150, 26)
        Me.Label153.TabIndex = 19
        Me.Label153.Text = "457 - Lavoro dipendente contratto tempo indeterminato"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(21, 85)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(412, 13)
        Me.Label154.TabIndex = 18
        Me.Label154.Text = "                                                 CAMPIONE D’ITALIA                                                 "
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001456
        '
        Me.txtDB001456.DecimalDigits = 2
        Me.txtDB001456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001456.Location = New System.Drawing.Point(618, 60)
        Me.txtDB001456.Name = "txtDB001456"
        Me.txtDB001456.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001456.TabIndex = 17
        Me.txtDB001456.Text = "0,00"
        Me.txtDB001456.Value = 0R
        Me.txtDB001456.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001456.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.Transparent
        Me.Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(615, 31)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(107, 26)
        Me.Label416.TabIndex = 16
        Me.Label416.Text = "456 - Con contratto a tempo determinato"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001455
        '
        Me.txtDB001455.DecimalDigits = 2
        Me.txtDB001455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001455.Location = New System.Drawing.Point(499, 60)
        Me.txtDB001455.Name = "txtDB001455"
        Me.txtDB001455.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001455.TabIndex = 15
        Me.txtDB001455.Text = "0,00"
        Me.txtDB001455.Value = 0R
        Me.txtDB001455.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001455.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.Transparent
        Me.Label417.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(496, 31)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(107, 26)
        Me.Label417.TabIndex = 14
        Me.Label417.Text = "455 - Con contratto a tempo indeterminato"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(484, 16)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(244, 13)
        Me.Label418.TabIndex = 13
        Me.Label418.Text = "          REDDITO FRONTALIERI          "
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(679, 211)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(65, 26)
        Me.Label151.TabIndex = 55
        Me.Label151.Text = "476 - Casi particolari"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001476
        '
        Me.cmbDB001476.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem46.FormatStyle.Alpha = 0
        UiComboBoxItem46.IsSeparator = False
        UiComboBoxItem46.Text = ""
        UiComboBoxItem47.FormatStyle.Alpha = 0
        UiComboBoxItem47.IsSeparator = False
        UiComboBoxItem47.Text = "A"
        UiComboBoxItem47.Value = "A"
        UiComboBoxItem48.FormatStyle.Alpha = 0
        UiComboBoxItem48.IsSeparator = False
        UiComboBoxItem48.Text = "B"
        UiComboBoxItem48.Value = "B"
        Me.cmbDB001476.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem46, UiComboBoxItem47, UiComboBoxItem48})
        Me.cmbDB001476.Location = New System.Drawing.Point(687, 243)
        Me.cmbDB001476.Name = "cmbDB001476"
        Me.cmbDB001476.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001476.TabIndex = 1
        Me.cmbDB001476.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'chkDB001475
        '
        Me.chkDB001475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB001475.Location = New System.Drawing.Point(563, 231)
        Me.chkDB001475.Name = "chkDB001475"
        Me.chkDB001475.Size = New System.Drawing.Size(113, 31)
        Me.chkDB001475.TabIndex = 54
        Me.chkDB001475.Text = "475 - Applicazione maggiore ritenuta"
        Me.chkDB001475.VisualStyle = Janus.Windows.UI.VisualStyle.OfficeXP
        '
        'txtDB001474
        '
        Me.txtDB001474.DecimalDigits = 2
        Me.txtDB001474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001474.Location = New System.Drawing.Point(424, 252)
        Me.txtDB001474.Name = "txtDB001474"
        Me.txtDB001474.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001474.TabIndex = 53
        Me.txtDB001474.Text = "0,00"
        Me.txtDB001474.Value = 0R
        Me.txtDB001474.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001474.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(395, 215)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(165, 34)
        Me.Label148.TabIndex = 52
        Me.Label148.Text = "474 - Irpef da versare all’erario da parte del dipendente"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001472
        '
        Me.txtDB001472.DecimalDigits = 2
        Me.txtDB001472.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001472.Location = New System.Drawing.Point(43, 252)
        Me.txtDB001472.Name = "txtDB001472"
        Me.txtDB001472.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001472.TabIndex = 49
        Me.txtDB001472.Text = "0,00"
        Me.txtDB001472.Value = 0R
        Me.txtDB001472.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001472.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(11, 215)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(177, 34)
        Me.Label149.TabIndex = 48
        Me.Label149.Text = "472 - Irpef da trattenere dal sostituto successivamente al 28 febbraio"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(17, 202)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(553, 13)
        Me.Label150.TabIndex = 47
        Me.Label150.Text = "                                                          INCAPIENZA IN SEDE DI CONGUAGLIO                                                          "
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001454
        '
        Me.txtDB001454.DecimalDigits = 2
        Me.txtDB001454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001454.Location = New System.Drawing.Point(358, 60)
        Me.txtDB001454.Name = "txtDB001454"
        Me.txtDB001454.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001454.TabIndex = 12
        Me.txtDB001454.Text = "0,00"
        Me.txtDB001454.Value = 0R
        Me.txtDB001454.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001454.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(355, 31)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(107, 26)
        Me.Label144.TabIndex = 11
        Me.Label144.Text = "454 - Trattenuto"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001453
        '
        Me.txtDB001453.DecimalDigits = 2
        Me.txtDB001453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001453.Location = New System.Drawing.Point(239, 60)
        Me.txtDB001453.Name = "txtDB001453"
        Me.txtDB001453.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001453.TabIndex = 9
        Me.txtDB001453.Text = "0,00"
        Me.txtDB001453.Value = 0R
        Me.txtDB001453.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001453.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(236, 31)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(107, 26)
        Me.Label145.TabIndex = 8
        Me.Label145.Text = "453 - Reddito netto"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001452
        '
        Me.txtDB001452.DecimalDigits = 2
        Me.txtDB001452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001452.Location = New System.Drawing.Point(116, 60)
        Me.txtDB001452.Name = "txtDB001452"
        Me.txtDB001452.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001452.TabIndex = 6
        Me.txtDB001452.Text = "0,00"
        Me.txtDB001452.Value = 0R
        Me.txtDB001452.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001452.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(113, 31)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(107, 26)
        Me.Label146.TabIndex = 5
        Me.Label146.Text = "452 - Sospeso"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001451
        '
        Me.txtDB001451.DecimalDigits = 2
        Me.txtDB001451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001451.Location = New System.Drawing.Point(9, 60)
        Me.txtDB001451.Name = "txtDB001451"
        Me.txtDB001451.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001451.TabIndex = 3
        Me.txtDB001451.Text = "0,00"
        Me.txtDB001451.Value = 0R
        Me.txtDB001451.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001451.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(6, 31)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(107, 26)
        Me.Label147.TabIndex = 2
        Me.Label147.Text = "451 - Trattenuto"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(224, 16)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(244, 13)
        Me.Label142.TabIndex = 10
        Me.Label142.Text = "CONTRIBUTO TRATTAMENTI PENSIONISTICI"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(6, 16)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(210, 13)
        Me.Label141.TabIndex = 4
        Me.Label141.Text = "     CONTRIBUTO DI SOLIDARIETÀ     "
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox29
        '
        Me.UiGroupBox29.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox29.Controls.Add(Me.Label442)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001492)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001491)
        Me.UiGroupBox29.Controls.Add(Me.Label441)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001490)
        Me.UiGroupBox29.Controls.Add(Me.Label440)
        Me.UiGroupBox29.Controls.Add(Me.Label439)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001B89)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001A89)
        Me.UiGroupBox29.Controls.Add(Me.Label438)
        Me.UiGroupBox29.Controls.Add(Me.Label437)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001488)
        Me.UiGroupBox29.Controls.Add(Me.Label436)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001487)
        Me.UiGroupBox29.Controls.Add(Me.Label435)
        Me.UiGroupBox29.Controls.Add(Me.Label434)
        Me.UiGroupBox29.Controls.Add(Me.cmbDB001486)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001485)
        Me.UiGroupBox29.Controls.Add(Me.Label433)
        Me.UiGroupBox29.Controls.Add(Me.Label432)
        Me.UiGroupBox29.Controls.Add(Me.cmbDB001484)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001501)
        Me.UiGroupBox29.Controls.Add(Me.Label166)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001500)
        Me.UiGroupBox29.Controls.Add(Me.Label165)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001499)
        Me.UiGroupBox29.Controls.Add(Me.Label164)
        Me.UiGroupBox29.Controls.Add(Me.Label160)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001498)
        Me.UiGroupBox29.Controls.Add(Me.Label161)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001497)
        Me.UiGroupBox29.Controls.Add(Me.Label162)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001496)
        Me.UiGroupBox29.Controls.Add(Me.Label163)
        Me.UiGroupBox29.Controls.Add(Me.Label156)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001483)
        Me.UiGroupBox29.Controls.Add(Me.Label157)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001482)
        Me.UiGroupBox29.Controls.Add(Me.Label158)
        Me.UiGroupBox29.Controls.Add(Me.txtDB001481)
        Me.UiGroupBox29.Controls.Add(Me.Label159)
        Me.UiGroupBox29.Location = New System.Drawing.Point(7, 282)
        Me.UiGroupBox29.Name = "UiGroupBox29"
        Me.UiGroupBox29.Size = New System.Drawing.Size(844, 220)
        Me.UiGroupBox29.TabIndex = 1
        Me.UiGroupBox29.Text = "REDDITI ASSOGGETTATI A RITENUTA A TITOLO DI IMPOSTA"
        Me.UiGroupBox29.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(257, 107)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(159, 13)
        Me.Label442.TabIndex = 26
        Me.Label442.Text = "492 - Codice fiscale del sostituto"
        '
        'txtDB001492
        '
        Me.txtDB001492.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001492.Location = New System.Drawing.Point(260, 123)
        Me.txtDB001492.MaxLength = 16
        Me.txtDB001492.Name = "txtDB001492"
        Me.txtDB001492.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001492.TabIndex = 27
        Me.txtDB001492.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDB001491
        '
        Me.txtDB001491.DecimalDigits = 2
        Me.txtDB001491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001491.Location = New System.Drawing.Point(100, 123)
        Me.txtDB001491.Name = "txtDB001491"
        Me.txtDB001491.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001491.TabIndex = 25
        Me.txtDB001491.Text = "0,00"
        Me.txtDB001491.Value = 0R
        Me.txtDB001491.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001491.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label441
        '
        Me.Label441.BackColor = System.Drawing.Color.Transparent
        Me.Label441.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(99, 108)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(155, 14)
        Me.Label441.TabIndex = 24
        Me.Label441.Text = "491 - Anticipazioni reintegrate"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001490
        '
        Me.txtDB001490.DecimalDigits = 2
        Me.txtDB001490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001490.Location = New System.Drawing.Point(24, 123)
        Me.txtDB001490.Name = "txtDB001490"
        Me.txtDB001490.Size = New System.Drawing.Size(47, 20)
        Me.txtDB001490.TabIndex = 23
        Me.txtDB001490.Text = "0,00"
        Me.txtDB001490.Value = 0R
        Me.txtDB001490.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001490.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label440
        '
        Me.Label440.BackColor = System.Drawing.Color.Transparent
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(6, 106)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(85, 14)
        Me.Label440.TabIndex = 22
        Me.Label440.Text = "490 - Aliquote"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label439
        '
        Me.Label439.BackColor = System.Drawing.Color.Transparent
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(638, 68)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(41, 14)
        Me.Label439.TabIndex = 20
        Me.Label439.Text = "mesi"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001B89
        '
        Me.txtDB001B89.DecimalDigits = 0
        Me.txtDB001B89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001B89.FormatString = "0"
        Me.txtDB001B89.Location = New System.Drawing.Point(638, 83)
        Me.txtDB001B89.Name = "txtDB001B89"
        Me.txtDB001B89.Size = New System.Drawing.Size(41, 20)
        Me.txtDB001B89.TabIndex = 21
        Me.txtDB001B89.Text = "0"
        Me.txtDB001B89.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001B89.Value = 0
        Me.txtDB001B89.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001B89.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'txtDB001A89
        '
        Me.txtDB001A89.DecimalDigits = 0
        Me.txtDB001A89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001A89.FormatString = "0"
        Me.txtDB001A89.Location = New System.Drawing.Point(591, 83)
        Me.txtDB001A89.Name = "txtDB001A89"
        Me.txtDB001A89.Size = New System.Drawing.Size(41, 20)
        Me.txtDB001A89.TabIndex = 19
        Me.txtDB001A89.Text = "0"
        Me.txtDB001A89.TextAlignment = Janus.Windows.GridEX.TextAlignment.Center
        Me.txtDB001A89.Value = 0
        Me.txtDB001A89.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Integer]
        Me.txtDB001A89.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.Color.Transparent
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(591, 68)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(41, 14)
        Me.Label438.TabIndex = 18
        Me.Label438.Text = "anni"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label437
        '
        Me.Label437.BackColor = System.Drawing.Color.Transparent
        Me.Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(588, 32)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(91, 36)
        Me.Label437.TabIndex = 7
        Me.Label437.Text = "489 - Periodo di partecipazione"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001488
        '
        Me.txtDB001488.DecimalDigits = 2
        Me.txtDB001488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001488.Location = New System.Drawing.Point(436, 83)
        Me.txtDB001488.Name = "txtDB001488"
        Me.txtDB001488.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001488.TabIndex = 17
        Me.txtDB001488.Text = "0,00"
        Me.txtDB001488.Value = 0R
        Me.txtDB001488.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001488.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.Color.Transparent
        Me.Label436.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(439, 68)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(146, 14)
        Me.Label436.TabIndex = 16
        Me.Label436.Text = "488 - Ritenute Irpef sospese"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001487
        '
        Me.txtDB001487.DecimalDigits = 2
        Me.txtDB001487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001487.Location = New System.Drawing.Point(281, 83)
        Me.txtDB001487.Name = "txtDB001487"
        Me.txtDB001487.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001487.TabIndex = 15
        Me.txtDB001487.Text = "0,00"
        Me.txtDB001487.Value = 0R
        Me.txtDB001487.ValueType = Janus.Windows.GridEX.NumericEditValueType.Currency
        Me.txtDB001487.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2003
        '
        'Label435
        '
        Me.Label435.BackColor = System.Drawing.Color.Transparent
        Me.Label435.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(284, 68)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(146, 14)
        Me.Label435.TabIndex = 14
        Me.Label435.Text = "487 - Ritenute Irpef"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.Transparent
        Me.Label434.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.Location = New System.Drawing.Point(224, 68)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(66, 14)
        Me.Label434.TabIndex = 12
        Me.Label434.Text = "486 - Titolo"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001486
        '
        Me.cmbDB001486.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem49.FormatStyle.Alpha = 0
        UiComboBoxItem49.IsSeparator = False
        UiComboBoxItem49.Text = ""
        UiComboBoxItem50.FormatStyle.Alpha = 0
        UiComboBoxItem50.IsSeparator = False
        UiComboBoxItem50.Text = "A"
        UiComboBoxItem50.Value = "A"
        UiComboBoxItem51.FormatStyle.Alpha = 0
        UiComboBoxItem51.IsSeparator = False
        UiComboBoxItem51.Text = "B"
        UiComboBoxItem51.Value = "B"
        UiComboBoxItem52.FormatStyle.Alpha = 0
        UiComboBoxItem52.IsSeparator = False
        UiComboBoxItem52.Text = "C"
        UiComboBoxItem52.Value = "C"
        UiComboBoxItem53.FormatStyle.Alpha = 0
        UiComboBoxItem53.IsSeparator = False
        UiComboBoxItem53.Text = "D"
        UiComboBoxItem53.Value = "D"
        UiComboBoxItem54.FormatStyle.Alpha = 0
        UiComboBoxItem54.IsSeparator = False
        UiComboBoxItem54.Text = "I"
        UiComboBoxItem54.Value = "I"
        UiComboBoxItem55.FormatStyle.Alpha = 0
        UiComboBoxItem55.IsSeparator = False
        UiComboBoxItem55.Text = "M"
        UiComboBoxItem55.Value = "M"
        Me.cmbDB001486.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem49, UiComboBoxItem50, UiComboBoxItem51, UiComboBoxItem52, UiComboBoxItem53, UiComboBoxItem54, UiComboBoxItem55})
        Me.cmbDB001486.Location = New System.Drawing.Point(230, 83)
        Me.cmbDB001486.Name = "cmbDB001486"
    End Sub

End Class
