Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Dim UIComboBoxItem84 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem85 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem86 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem87 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem88 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem89 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem90 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem91 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UIComboBoxItem92 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.txtDB001554.DecimalDigits = 2
        Me.txtDB001554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001554.Location = New System.Drawing.Point(281, 326)
        Me.txtDB001554.Name = "txtDB001554"
        Me.txtDB001554.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001554.TabIndex = 49
        Me.txtDB001554.Text = "0,00"
        Me.txtDB001554.Value = 0.0R
        Me.txtDB001554.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001554.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.Color.Transparent
        Me.Label495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.Location = New System.Drawing.Point(281, 310)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(100, 13)
        Me.Label495.TabIndex = 48
        Me.Label495.Text = "554 - ammontare"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label496
        '
        Me.Label496.BackColor = System.Drawing.Color.Transparent
        Me.Label496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.Location = New System.Drawing.Point(203, 310)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(85, 13)
        Me.Label496.TabIndex = 46
        Me.Label496.Text = "553 - codice"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001553
        '
        Me.cmbDB001553.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem84.FormatStyle.Alpha = 0
        UIComboBoxItem84.IsSeparator = False
        UIComboBoxItem84.Text = ""
        UIComboBoxItem84.Value = 0
        UIComboBoxItem85.FormatStyle.Alpha = 0
        UIComboBoxItem85.IsSeparator = False
        UIComboBoxItem85.Text = "3"
        UIComboBoxItem85.Value = 3
        UIComboBoxItem86.FormatStyle.Alpha = 0
        UIComboBoxItem86.IsSeparator = False
        UIComboBoxItem86.Text = "4"
        UIComboBoxItem86.Value = 4
        UIComboBoxItem87.FormatStyle.Alpha = 0
        UIComboBoxItem87.IsSeparator = False
        UIComboBoxItem87.Text = "6"
        UIComboBoxItem87.Value = 6
        UIComboBoxItem88.FormatStyle.Alpha = 0
        UIComboBoxItem88.IsSeparator = False
        UIComboBoxItem88.Text = "7"
        UIComboBoxItem88.Value = 7
        UIComboBoxItem89.FormatStyle.Alpha = 0
        UIComboBoxItem89.IsSeparator = False
        UIComboBoxItem89.Text = "8"
        UIComboBoxItem89.Value = 8
        Me.cmbDB001553.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem84, UIComboBoxItem85, UIComboBoxItem86, UIComboBoxItem87, UIComboBoxItem88, UIComboBoxItem89})
        Me.cmbDB001553.Location = New System.Drawing.Point(220, 326)
        Me.cmbDB001553.Name = "cmbDB001553"
        Me.cmbDB001553.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001553.TabIndex = 47
        Me.cmbDB001553.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001552
        '
        Me.txtDB001552.DecimalDigits = 2
        Me.txtDB001552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001552.Location = New System.Drawing.Point(84, 326)
        Me.txtDB001552.Name = "txtDB001552"
        Me.txtDB001552.Size = New System.Drawing.Size(100, 20)
        Me.txtDB001552.TabIndex = 45
        Me.txtDB001552.Text = "0,00"
        Me.txtDB001552.Value = 0.0R
        Me.txtDB001552.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001552.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label497
        '
        Me.Label497.BackColor = System.Drawing.Color.Transparent
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(84, 310)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(100, 13)
        Me.Label497.TabIndex = 44
        Me.Label497.Text = "552 - ammontare"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label498
        '
        Me.Label498.BackColor = System.Drawing.Color.Transparent
        Me.Label498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(6, 310)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(85, 13)
        Me.Label498.TabIndex = 42
        Me.Label498.Text = "551 - codice"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbDB001551
        '
        Me.cmbDB001551.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UIComboBoxItem90.FormatStyle.Alpha = 0
        UIComboBoxItem90.IsSeparator = False
        UIComboBoxItem90.Text = ""
        UIComboBoxItem90.Value = 0
        UIComboBoxItem91.FormatStyle.Alpha = 0
        UIComboBoxItem91.IsSeparator = False
        UIComboBoxItem91.Text = "1"
        UIComboBoxItem91.Value = 1
        UIComboBoxItem92.FormatStyle.Alpha = 0
        UIComboBoxItem92.IsSeparator = False
        UIComboBoxItem92.Text = "2"
        UIComboBoxItem92.Value = 2
        Me.cmbDB001551.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UIComboBoxItem90, UIComboBoxItem91, UIComboBoxItem92})
        Me.cmbDB001551.Location = New System.Drawing.Point(23, 326)
        Me.cmbDB001551.Name = "cmbDB001551"
        Me.cmbDB001551.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB001551.TabIndex = 43
        Me.cmbDB001551.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001550
        '
        Me.txtDB001550.DecimalDigits = 2
        Me.txtDB001550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001550.Location = New System.Drawing.Point(474, 273)
        Me.txtDB001550.Name = "txtDB001550"
        Me.txtDB001550.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001550.TabIndex = 40
        Me.txtDB001550.Text = "0,00"
        Me.txtDB001550.Value = 0.0R
        Me.txtDB001550.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001550.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label494
        '
        Me.Label494.BackColor = System.Drawing.Color.Transparent
        Me.Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.Location = New System.Drawing.Point(471, 243)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(152, 27)
        Me.Label494.TabIndex = 39
        Me.Label494.Text = "550 - Addizionale comunale a saldo sospesa"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001549
        '
        Me.txtDB001549.DecimalDigits = 2
        Me.txtDB001549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001549.Location = New System.Drawing.Point(319, 273)
        Me.txtDB001549.Name = "txtDB001549"
        Me.txtDB001549.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001549.TabIndex = 38
        Me.txtDB001549.Text = "0,00"
        Me.txtDB001549.Value = 0.0R
        Me.txtDB001549.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001549.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label493
        '
        Me.Label493.BackColor = System.Drawing.Color.Transparent
        Me.Label493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.Location = New System.Drawing.Point(316, 243)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(152, 27)
        Me.Label493.TabIndex = 37
        Me.Label493.Text = "549 - Addizionale comunale in acconto sospesa"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001540
        '
        Me.txtDB001540.DecimalDigits = 2
        Me.txtDB001540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001540.Location = New System.Drawing.Point(9, 168)
        Me.txtDB001540.Name = "txtDB001540"
        Me.txtDB001540.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001540.TabIndex = 20
        Me.txtDB001540.Text = "0,00"
        Me.txtDB001540.Value = 0.0R
        Me.txtDB001540.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001540.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label492
        '
        Me.Label492.BackColor = System.Drawing.Color.Transparent
        Me.Label492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label492.Location = New System.Drawing.Point(6, 138)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(152, 27)
        Me.Label492.TabIndex = 19
        Me.Label492.Text = "540 - Reddito conguagliato già compreso nel punto 3"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(182, 99)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(64, 13)
        Me.Label491.TabIndex = 13
        Me.Label491.Text = "537 - Causa"
        '
        'cmbDB001537
        '
        Me.cmbDB001537.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDB001537.Location = New System.Drawing.Point(182, 115)
        Me.cmbDB001537.Name = "cmbDB001537"
        Me.cmbDB001537.Size = New System.Drawing.Size(286, 20)
        Me.cmbDB001537.TabIndex = 14
        Me.cmbDB001537.VisualStyle = Janus.Windows.UI.VisualStyle.VS2005
        '
        'txtDB001532
        '
        Me.txtDB001532.DecimalDigits = 2
        Me.txtDB001532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001532.Location = New System.Drawing.Point(164, 59)
        Me.txtDB001532.Name = "txtDB001532"
        Me.txtDB001532.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001532.TabIndex = 4
        Me.txtDB001532.Text = "0,00"
        Me.txtDB001532.Value = 0.0R
        Me.txtDB001532.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001532.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label452
        '
        Me.Label452.BackColor = System.Drawing.Color.Transparent
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(161, 29)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(159, 27)
        Me.Label452.TabIndex = 3
        Me.Label452.Text = "532 - Totale redditi conguagliati già compresi nel punto 2"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001564
        '
        Me.txtDB001564.DecimalDigits = 2
        Me.txtDB001564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001564.Location = New System.Drawing.Point(384, 394)
        Me.txtDB001564.Name = "txtDB001564"
        Me.txtDB001564.Size = New System.Drawing.Size(119, 20)
        Me.txtDB001564.TabIndex = 58
        Me.txtDB001564.Text = "0,00"
        Me.txtDB001564.Value = 0.0R
        Me.txtDB001564.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001564.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label453
        '
        Me.Label453.BackColor = System.Drawing.Color.Transparent
        Me.Label453.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(381, 364)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(122, 27)
        Me.Label453.TabIndex = 57
        Me.Label453.Text = "564 - Addizionale regionale all’Irpef"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001563
        '
        Me.txtDB001563.DecimalDigits = 2
        Me.txtDB001563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001563.Location = New System.Drawing.Point(259, 394)
        Me.txtDB001563.Name = "txtDB001563"
        Me.txtDB001563.Size = New System.Drawing.Size(119, 20)
        Me.txtDB001563.TabIndex = 56
        Me.txtDB001563.Text = "0,00"
        Me.txtDB001563.Value = 0.0R
        Me.txtDB001563.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001563.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label454
        '
        Me.Label454.BackColor = System.Drawing.Color.Transparent
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(256, 364)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(122, 27)
        Me.Label454.TabIndex = 55
        Me.Label454.Text = "563 - Ritenute Irpef"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001562
        '
        Me.txtDB001562.DecimalDigits = 2
        Me.txtDB001562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001562.Location = New System.Drawing.Point(134, 394)
        Me.txtDB001562.Name = "txtDB001562"
        Me.txtDB001562.Size = New System.Drawing.Size(119, 20)
        Me.txtDB001562.TabIndex = 54
        Me.txtDB001562.Text = "0,00"
        Me.txtDB001562.Value = 0.0R
        Me.txtDB001562.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001562.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label455
        '
        Me.Label455.BackColor = System.Drawing.Color.Transparent
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(131, 364)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(122, 27)
        Me.Label455.TabIndex = 53
        Me.Label455.Text = "562 - Quota imponibile"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001561
        '
        Me.txtDB001561.DecimalDigits = 2
        Me.txtDB001561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001561.Location = New System.Drawing.Point(9, 394)
        Me.txtDB001561.Name = "txtDB001561"
        Me.txtDB001561.Size = New System.Drawing.Size(119, 20)
        Me.txtDB001561.TabIndex = 52
        Me.txtDB001561.Text = "0,00"
        Me.txtDB001561.Value = 0.0R
        Me.txtDB001561.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001561.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.Transparent
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(6, 364)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(122, 27)
        Me.Label456.TabIndex = 51
        Me.Label456.Text = "561 - Quota esente"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(6, 348)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(797, 13)
        Me.Label457.TabIndex = 50
        Me.Label457.Text = resources.GetString("Label457.Text")
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(6, 296)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(391, 14)
        Me.Label461.TabIndex = 41
        Me.Label461.Text = "                                            REDDITI ESENTI                                                       "
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001546
        '
        Me.txtDB001546.DecimalDigits = 2
        Me.txtDB001546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001546.Location = New System.Drawing.Point(164, 220)
        Me.txtDB001546.Name = "txtDB001546"
        Me.txtDB001546.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001546.TabIndex = 32
        Me.txtDB001546.Text = "0,00"
        Me.txtDB001546.Value = 0.0R
        Me.txtDB001546.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001546.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label462
        '
        Me.Label462.BackColor = System.Drawing.Color.Transparent
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(161, 190)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(152, 27)
        Me.Label462.TabIndex = 31
        Me.Label462.Text = "546 - Addizionale comunale saldo 2015"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001545
        '
        Me.txtDB001545.DecimalDigits = 2
        Me.txtDB001545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001545.Location = New System.Drawing.Point(9, 220)
        Me.txtDB001545.Name = "txtDB001545"
        Me.txtDB001545.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001545.TabIndex = 30
        Me.txtDB001545.Text = "0,00"
        Me.txtDB001545.Value = 0.0R
        Me.txtDB001545.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001545.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label463
        '
        Me.Label463.BackColor = System.Drawing.Color.Transparent
        Me.Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(0, 190)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(152, 27)
        Me.Label463.TabIndex = 29
        Me.Label463.Text = "545 - Addizionale comunale acconto 2015"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001544
        '
        Me.txtDB001544.DecimalDigits = 2
        Me.txtDB001544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001544.Location = New System.Drawing.Point(629, 167)
        Me.txtDB001544.Name = "txtDB001544"
        Me.txtDB001544.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001544.TabIndex = 28
        Me.txtDB001544.Text = "0,00"
        Me.txtDB001544.Value = 0.0R
        Me.txtDB001544.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001544.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label464
        '
        Me.Label464.BackColor = System.Drawing.Color.Transparent
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(626, 137)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(152, 27)
        Me.Label464.TabIndex = 27
        Me.Label464.Text = "544 - Addizionale regionale"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001548
        '
        Me.txtDB001548.DecimalDigits = 2
        Me.txtDB001548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001548.Location = New System.Drawing.Point(164, 273)
        Me.txtDB001548.Name = "txtDB001548"
        Me.txtDB001548.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001548.TabIndex = 36
        Me.txtDB001548.Text = "0,00"
        Me.txtDB001548.Value = 0.0R
        Me.txtDB001548.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001548.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.Transparent
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(161, 243)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(152, 27)
        Me.Label465.TabIndex = 35
        Me.Label465.Text = "548 - Addizionale regionale sospesa"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001543
        '
        Me.txtDB001543.DecimalDigits = 2
        Me.txtDB001543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001543.Location = New System.Drawing.Point(474, 167)
        Me.txtDB001543.Name = "txtDB001543"
        Me.txtDB001543.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001543.TabIndex = 26
        Me.txtDB001543.Text = "0,00"
        Me.txtDB001543.Value = 0.0R
        Me.txtDB001543.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001543.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.Color.Transparent
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(471, 137)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(152, 27)
        Me.Label466.TabIndex = 25
        Me.Label466.Text = "543 - Ritenute"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001547
        '
        Me.txtDB001547.DecimalDigits = 2
        Me.txtDB001547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001547.Location = New System.Drawing.Point(9, 273)
        Me.txtDB001547.Name = "txtDB001547"
        Me.txtDB001547.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001547.TabIndex = 34
        Me.txtDB001547.Text = "0,00"
        Me.txtDB001547.Value = 0.0R
        Me.txtDB001547.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001547.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label467
        '
        Me.Label467.BackColor = System.Drawing.Color.Transparent
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(6, 243)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(152, 27)
        Me.Label467.TabIndex = 33
        Me.Label467.Text = "547 - Ritenute sospese"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001542
        '
        Me.txtDB001542.DecimalDigits = 2
        Me.txtDB001542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001542.Location = New System.Drawing.Point(319, 168)
        Me.txtDB001542.Name = "txtDB001542"
        Me.txtDB001542.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001542.TabIndex = 24
        Me.txtDB001542.Text = "0,00"
        Me.txtDB001542.Value = 0.0R
        Me.txtDB001542.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001542.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label468
        '
        Me.Label468.BackColor = System.Drawing.Color.Transparent
        Me.Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(316, 138)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(152, 27)
        Me.Label468.TabIndex = 23
        Me.Label468.Text = "542 - Reddito conguagliato già compreso nel punto 5"
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001541
        '
        Me.txtDB001541.DecimalDigits = 2
        Me.txtDB001541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001541.Location = New System.Drawing.Point(164, 168)
        Me.txtDB001541.Name = "txtDB001541"
        Me.txtDB001541.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001541.TabIndex = 22
        Me.txtDB001541.Text = "0,00"
        Me.txtDB001541.Value = 0.0R
        Me.txtDB001541.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001541.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.Color.Transparent
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(161, 138)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(152, 27)
        Me.Label469.TabIndex = 21
        Me.Label469.Text = "541 - Reddito conguagliato già compreso nel punto 4"
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001539
        '
        Me.txtDB001539.DecimalDigits = 2
        Me.txtDB001539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001539.Location = New System.Drawing.Point(629, 115)
        Me.txtDB001539.Name = "txtDB001539"
        Me.txtDB001539.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001539.TabIndex = 18
        Me.txtDB001539.Text = "0,00"
        Me.txtDB001539.Value = 0.0R
        Me.txtDB001539.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001539.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label470
        '
        Me.Label470.BackColor = System.Drawing.Color.Transparent
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(626, 85)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(152, 27)
        Me.Label470.TabIndex = 17
        Me.Label470.Text = "539 - Reddito conguagliato già compreso nel punto 2"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001538
        '
        Me.txtDB001538.DecimalDigits = 2
        Me.txtDB001538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001538.Location = New System.Drawing.Point(474, 115)
        Me.txtDB001538.Name = "txtDB001538"
        Me.txtDB001538.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001538.TabIndex = 16
        Me.txtDB001538.Text = "0,00"
        Me.txtDB001538.Value = 0.0R
        Me.txtDB001538.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001538.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label471
        '
        Me.Label471.BackColor = System.Drawing.Color.Transparent
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(471, 85)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(152, 27)
        Me.Label471.TabIndex = 15
        Me.Label471.Text = "538 - Reddito conguagliato già compreso nel punto 1"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(16, 99)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(100, 13)
        Me.Label472.TabIndex = 11
        Me.Label472.Text = "536 - Codice fiscale"
        '
        'txtDB001536
        '
        Me.txtDB001536.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB001536.Location = New System.Drawing.Point(9, 117)
        Me.txtDB001536.MaxLength = 16
        Me.txtDB001536.Name = "txtDB001536"
        Me.txtDB001536.Size = New System.Drawing.Size(160, 20)
        Me.txtDB001536.TabIndex = 12
        Me.txtDB001536.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB001535
        '
        Me.txtDB001535.DecimalDigits = 2
        Me.txtDB001535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001535.Location = New System.Drawing.Point(629, 59)
        Me.txtDB001535.Name = "txtDB001535"
        Me.txtDB001535.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001535.TabIndex = 10
        Me.txtDB001535.Text = "0,00"
        Me.txtDB001535.Value = 0.0R
        Me.txtDB001535.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001535.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label473
        '
        Me.Label473.BackColor = System.Drawing.Color.Transparent
        Me.Label473.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(626, 29)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(162, 27)
        Me.Label473.TabIndex = 9
        Me.Label473.Text = "535 - Totale redditi conguagliati già compresi nel punto 5"
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001534
        '
        Me.txtDB001534.DecimalDigits = 2
        Me.txtDB001534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001534.Location = New System.Drawing.Point(474, 59)
        Me.txtDB001534.Name = "txtDB001534"
        Me.txtDB001534.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001534.TabIndex = 8
        Me.txtDB001534.Text = "0,00"
        Me.txtDB001534.Value = 0.0R
        Me.txtDB001534.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001534.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label474
        '
        Me.Label474.BackColor = System.Drawing.Color.Transparent
        Me.Label474.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(471, 29)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(161, 27)
        Me.Label474.TabIndex = 7
        Me.Label474.Text = "534 - Totale redditi conguagliati già compresi nel punto 4"
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001533
        '
        Me.txtDB001533.DecimalDigits = 2
        Me.txtDB001533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001533.Location = New System.Drawing.Point(319, 59)
        Me.txtDB001533.Name = "txtDB001533"
        Me.txtDB001533.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001533.TabIndex = 6
        Me.txtDB001533.Text = "0,00"
        Me.txtDB001533.Value = 0.0R
        Me.txtDB001533.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001533.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label475
        '
        Me.Label475.BackColor = System.Drawing.Color.Transparent
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(316, 29)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(159, 27)
        Me.Label475.TabIndex = 5
        Me.Label475.Text = "533 - Totale redditi conguagliati già compresi nel punto 3"
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB001531
        '
        Me.txtDB001531.DecimalDigits = 2
        Me.txtDB001531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB001531.Location = New System.Drawing.Point(9, 59)
        Me.txtDB001531.Name = "txtDB001531"
        Me.txtDB001531.Size = New System.Drawing.Size(149, 20)
        Me.txtDB001531.TabIndex = 2
        Me.txtDB001531.Text = "0,00"
        Me.txtDB001531.Value = 0.0R
        Me.txtDB001531.ValueType = Janus.Windows.GridEX.NumericEditValueType.Decimal
        Me.txtDB001531.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.Color.Transparent
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(6, 29)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(159, 27)
        Me.Label476.TabIndex = 1
        Me.Label476.Text = "531 - Totale redditi conguagliati già compresi nel punto 1"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label477
        '
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(6, 16)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(797, 13)
        Me.Label477.TabIndex = 0
        Me.Label477.Text = resources.GetString("Label477.Text")
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG9
        '
        Me.UiTabPageG9.Controls.Add(Me.UiGroupBox33)
        Me.UiTabPageG9.Key = "UiTabPageG9"
        Me.UiTabPageG9.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG9.Name = "UiTabPageG9"
        Me.UiTabPageG9.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG9.TabStop = True
        Me.UiTabPageG9.Text = "DATI FISCALI pag.9"
        '
        'UiGroupBox33
        '
        Me.UiGroupBox33.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox33.Controls.Add(Me.txtDB610001)
        Me.UiGroupBox33.Controls.Add(Me.chkDB609B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB608B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB607B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB606B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB605B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB604B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB603B07)
        Me.UiGroupBox33.Controls.Add(Me.chkDB602B07)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB609001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB608001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB607001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB606001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB605001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB604001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB603001)
        Me.UiGroupBox33.Controls.Add(Me.cmbDB602001)
        Me.UiGroupBox33.Controls.Add(Me.chkDB609008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB608008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB607008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB606008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB605008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB604008)
        Me.UiGroupBox33.Controls.Add(Me.chkDB603008)
        Me.UiGroupBox33.Controls.Add(Me.Label237)
        Me.UiGroupBox33.Controls.Add(Me.Label236)
        Me.UiGroupBox33.Controls.Add(Me.chkDB602008)
        Me.UiGroupBox33.Controls.Add(Me.txtDB609A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB608A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB607A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB606A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB605A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB604A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB603A07)
        Me.UiGroupBox33.Controls.Add(Me.txtDB602A07)
        Me.UiGroupBox33.Controls.Add(Me.udDB609006)
        Me.UiGroupBox33.Controls.Add(Me.udDB608006)
        Me.UiGroupBox33.Controls.Add(Me.udDB607006)
        Me.UiGroupBox33.Controls.Add(Me.udDB606006)
        Me.UiGroupBox33.Controls.Add(Me.udDB605006)
        Me.UiGroupBox33.Controls.Add(Me.udDB604006)
        Me.UiGroupBox33.Controls.Add(Me.udDB602005)
        Me.UiGroupBox33.Controls.Add(Me.udDB602006)
        Me.UiGroupBox33.Controls.Add(Me.udDB603006)
        Me.UiGroupBox33.Controls.Add(Me.udDB609005)
        Me.UiGroupBox33.Controls.Add(Me.udDB608005)
        Me.UiGroupBox33.Controls.Add(Me.udDB607005)
        Me.UiGroupBox33.Controls.Add(Me.udDB606005)
        Me.UiGroupBox33.Controls.Add(Me.udDB605005)
        Me.UiGroupBox33.Controls.Add(Me.udDB604005)
        Me.UiGroupBox33.Controls.Add(Me.udDB603005)
        Me.UiGroupBox33.Controls.Add(Me.udDB601005)
        Me.UiGroupBox33.Controls.Add(Me.Label235)
        Me.UiGroupBox33.Controls.Add(Me.Label233)
        Me.UiGroupBox33.Controls.Add(Me.txtDB609004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB608004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB607004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB606004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB605004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB604004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB603004)
        Me.UiGroupBox33.Controls.Add(Me.txtDB602004)
        Me.UiGroupBox33.Controls.Add(Me.Label232)
        Me.UiGroupBox33.Controls.Add(Me.txtDB601004)
        Me.UiGroupBox33.Controls.Add(Me.Label231)
        Me.UiGroupBox33.Controls.Add(Me.chkDB601001)
        Me.UiGroupBox33.Controls.Add(Me.Label219)
        Me.UiGroupBox33.Controls.Add(Me.Label218)
        Me.UiGroupBox33.Controls.Add(Me.Label217)
        Me.UiGroupBox33.Controls.Add(Me.Label216)
        Me.UiGroupBox33.Controls.Add(Me.Label215)
        Me.UiGroupBox33.Controls.Add(Me.Label214)
        Me.UiGroupBox33.Controls.Add(Me.Label213)
        Me.UiGroupBox33.Controls.Add(Me.Label212)
        Me.UiGroupBox33.Controls.Add(Me.Label211)
        Me.UiGroupBox33.Controls.Add(Me.Label210)
        Me.UiGroupBox33.Controls.Add(Me.Label209)
    End Sub
End Class
