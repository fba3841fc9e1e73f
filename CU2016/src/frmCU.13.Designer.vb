Partial Class frmCU
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim UiComboBoxItem117 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem118 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem119 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem120 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem121 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem122 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem123 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem124 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem125 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem126 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem127 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem128 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem129 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem130 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem131 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem132 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem133 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem134 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem135 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem136 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem137 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem138 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem139 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem140 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem141 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem142 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem143 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem144 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem145 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem146 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        Dim UiComboBoxItem147 As Janus.Windows.EditControls.UIComboBoxItem = New Janus.Windows.EditControls.UIComboBoxItem()
        '
        'UiGroupBox33
        '
        UiGroupBox33.Location = New System.Drawing.Point(3, 7)
        UiGroupBox33.Name = "UiGroupBox33"
        UiGroupBox33.Size = New System.Drawing.Size(848, 341)
        UiGroupBox33.TabIndex = 0
        UiGroupBox33.Text = "DATI RELATIVI AL CONIUGE E AI FAMILIARI A CARICO"
        UiGroupBox33.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDB610001
        '
        Me.txtDB610001.DecimalDigits = 3
        Me.txtDB610001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB610001.Location = New System.Drawing.Point(463, 282)
        Me.txtDB610001.Name = "txtDB610001"
        Me.txtDB610001.Size = New System.Drawing.Size(48, 20)
        Me.txtDB610001.TabIndex = 76
        Me.txtDB610001.Text = "0,000"
        Me.txtDB610001.Value = 0.0R
        Me.txtDB610001.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB610001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'chkDB609B07
        '
        Me.chkDB609B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB609B07.Location = New System.Drawing.Point(517, 252)
        Me.chkDB609B07.Name = "chkDB609B07"
        Me.chkDB609B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB609B07.TabIndex = 73
        Me.chkDB609B07.Text = "Coniuge mancante"
        Me.chkDB609B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB608B07
        '
        Me.chkDB608B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB608B07.Location = New System.Drawing.Point(517, 226)
        Me.chkDB608B07.Name = "chkDB608B07"
        Me.chkDB608B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB608B07.TabIndex = 65
        Me.chkDB608B07.Text = "Coniuge mancante"
        Me.chkDB608B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB607B07
        '
        Me.chkDB607B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB607B07.Location = New System.Drawing.Point(517, 200)
        Me.chkDB607B07.Name = "chkDB607B07"
        Me.chkDB607B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB607B07.TabIndex = 57
        Me.chkDB607B07.Text = "Coniuge mancante"
        Me.chkDB607B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB606B07
        '
        Me.chkDB606B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB606B07.Location = New System.Drawing.Point(517, 174)
        Me.chkDB606B07.Name = "chkDB606B07"
        Me.chkDB606B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB606B07.TabIndex = 49
        Me.chkDB606B07.Text = "Coniuge mancante"
        Me.chkDB606B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB605B07
        '
        Me.chkDB605B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB605B07.Location = New System.Drawing.Point(517, 150)
        Me.chkDB605B07.Name = "chkDB605B07"
        Me.chkDB605B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB605B07.TabIndex = 41
        Me.chkDB605B07.Text = "Coniuge mancante"
        Me.chkDB605B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB604B07
        '
        Me.chkDB604B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB604B07.Location = New System.Drawing.Point(517, 124)
        Me.chkDB604B07.Name = "chkDB604B07"
        Me.chkDB604B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB604B07.TabIndex = 33
        Me.chkDB604B07.Text = "Coniuge mancante"
        Me.chkDB604B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB603B07
        '
        Me.chkDB603B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB603B07.Location = New System.Drawing.Point(517, 96)
        Me.chkDB603B07.Name = "chkDB603B07"
        Me.chkDB603B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB603B07.TabIndex = 25
        Me.chkDB603B07.Text = "Coniuge mancante"
        Me.chkDB603B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB602B07
        '
        Me.chkDB602B07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB602B07.Location = New System.Drawing.Point(517, 70)
        Me.chkDB602B07.Name = "chkDB602B07"
        Me.chkDB602B07.Size = New System.Drawing.Size(113, 20)
        Me.chkDB602B07.TabIndex = 17
        Me.chkDB602B07.Text = "Coniuge mancante"
        Me.chkDB602B07.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB609001
        '
        Me.cmbDB609001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem117.FormatStyle.Alpha = 0
        UiComboBoxItem117.IsSeparator = False
        UiComboBoxItem117.Text = ""
        UiComboBoxItem118.FormatStyle.Alpha = 0
        UiComboBoxItem118.IsSeparator = False
        UiComboBoxItem118.Text = "F"
        UiComboBoxItem118.Value = "F"
        UiComboBoxItem119.FormatStyle.Alpha = 0
        UiComboBoxItem119.IsSeparator = False
        UiComboBoxItem119.Text = "D"
        UiComboBoxItem119.Value = "D"
        UiComboBoxItem120.FormatStyle.Alpha = 0
        UiComboBoxItem120.IsSeparator = False
        UiComboBoxItem120.Text = "A"
        UiComboBoxItem120.Value = "A"
        Me.cmbDB609001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem117, UiComboBoxItem118, UiComboBoxItem119, UiComboBoxItem120})
        Me.cmbDB609001.Location = New System.Drawing.Point(48, 252)
        Me.cmbDB609001.Name = "cmbDB609001"
        Me.cmbDB609001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB609001.TabIndex = 67
        Me.cmbDB609001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB608001
        '
        Me.cmbDB608001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem121.FormatStyle.Alpha = 0
        UiComboBoxItem121.IsSeparator = False
        UiComboBoxItem121.Text = ""
        UiComboBoxItem122.FormatStyle.Alpha = 0
        UiComboBoxItem122.IsSeparator = False
        UiComboBoxItem122.Text = "F"
        UiComboBoxItem122.Value = "F"
        UiComboBoxItem123.FormatStyle.Alpha = 0
        UiComboBoxItem123.IsSeparator = False
        UiComboBoxItem123.Text = "D"
        UiComboBoxItem123.Value = "D"
        UiComboBoxItem124.FormatStyle.Alpha = 0
        UiComboBoxItem124.IsSeparator = False
        UiComboBoxItem124.Text = "A"
        UiComboBoxItem124.Value = "A"
        Me.cmbDB608001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem121, UiComboBoxItem122, UiComboBoxItem123, UiComboBoxItem124})
        Me.cmbDB608001.Location = New System.Drawing.Point(47, 226)
        Me.cmbDB608001.Name = "cmbDB608001"
        Me.cmbDB608001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB608001.TabIndex = 59
        Me.cmbDB608001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB607001
        '
        Me.cmbDB607001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem125.FormatStyle.Alpha = 0
        UiComboBoxItem125.IsSeparator = False
        UiComboBoxItem125.Text = ""
        UiComboBoxItem126.FormatStyle.Alpha = 0
        UiComboBoxItem126.IsSeparator = False
        UiComboBoxItem126.Text = "F"
        UiComboBoxItem126.Value = "F"
        UiComboBoxItem127.FormatStyle.Alpha = 0
        UiComboBoxItem127.IsSeparator = False
        UiComboBoxItem127.Text = "D"
        UiComboBoxItem127.Value = "D"
        UiComboBoxItem128.FormatStyle.Alpha = 0
        UiComboBoxItem128.IsSeparator = False
        UiComboBoxItem128.Text = "A"
        UiComboBoxItem128.Value = "A"
        Me.cmbDB607001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem125, UiComboBoxItem126, UiComboBoxItem127, UiComboBoxItem128})
        Me.cmbDB607001.Location = New System.Drawing.Point(48, 200)
        Me.cmbDB607001.Name = "cmbDB607001"
        Me.cmbDB607001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB607001.TabIndex = 51
        Me.cmbDB607001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB606001
        '
        Me.cmbDB606001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem129.FormatStyle.Alpha = 0
        UiComboBoxItem129.IsSeparator = False
        UiComboBoxItem129.Text = ""
        UiComboBoxItem130.FormatStyle.Alpha = 0
        UiComboBoxItem130.IsSeparator = False
        UiComboBoxItem130.Text = "F"
        UiComboBoxItem130.Value = "F"
        UiComboBoxItem131.FormatStyle.Alpha = 0
        UiComboBoxItem131.IsSeparator = False
        UiComboBoxItem131.Text = "D"
        UiComboBoxItem131.Value = "D"
        UiComboBoxItem132.FormatStyle.Alpha = 0
        UiComboBoxItem132.IsSeparator = False
        UiComboBoxItem132.Text = "A"
        UiComboBoxItem132.Value = "A"
        Me.cmbDB606001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem129, UiComboBoxItem130, UiComboBoxItem131, UiComboBoxItem132})
        Me.cmbDB606001.Location = New System.Drawing.Point(48, 174)
        Me.cmbDB606001.Name = "cmbDB606001"
        Me.cmbDB606001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB606001.TabIndex = 43
        Me.cmbDB606001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB605001
        '
        Me.cmbDB605001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem133.FormatStyle.Alpha = 0
        UiComboBoxItem133.IsSeparator = False
        UiComboBoxItem133.Text = ""
        UiComboBoxItem134.FormatStyle.Alpha = 0
        UiComboBoxItem134.IsSeparator = False
        UiComboBoxItem134.Text = "F"
        UiComboBoxItem134.Value = "F"
        UiComboBoxItem135.FormatStyle.Alpha = 0
        UiComboBoxItem135.IsSeparator = False
        UiComboBoxItem135.Text = "D"
        UiComboBoxItem135.Value = "D"
        UiComboBoxItem136.FormatStyle.Alpha = 0
        UiComboBoxItem136.IsSeparator = False
        UiComboBoxItem136.Text = "A"
        UiComboBoxItem136.Value = "A"
        Me.cmbDB605001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem133, UiComboBoxItem134, UiComboBoxItem135, UiComboBoxItem136})
        Me.cmbDB605001.Location = New System.Drawing.Point(48, 148)
        Me.cmbDB605001.Name = "cmbDB605001"
        Me.cmbDB605001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB605001.TabIndex = 35
        Me.cmbDB605001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB604001
        '
        Me.cmbDB604001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem137.FormatStyle.Alpha = 0
        UiComboBoxItem137.IsSeparator = False
        UiComboBoxItem137.Text = ""
        UiComboBoxItem138.FormatStyle.Alpha = 0
        UiComboBoxItem138.IsSeparator = False
        UiComboBoxItem138.Text = "F"
        UiComboBoxItem138.Value = "F"
        UiComboBoxItem139.FormatStyle.Alpha = 0
        UiComboBoxItem139.IsSeparator = False
        UiComboBoxItem139.Text = "D"
        UiComboBoxItem139.Value = "D"
        UiComboBoxItem140.FormatStyle.Alpha = 0
        UiComboBoxItem140.IsSeparator = False
        UiComboBoxItem140.Text = "A"
        UiComboBoxItem140.Value = "A"
        Me.cmbDB604001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem137, UiComboBoxItem138, UiComboBoxItem139, UiComboBoxItem140})
        Me.cmbDB604001.Location = New System.Drawing.Point(48, 122)
        Me.cmbDB604001.Name = "cmbDB604001"
        Me.cmbDB604001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB604001.TabIndex = 27
        Me.cmbDB604001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB603001
        '
        Me.cmbDB603001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem141.FormatStyle.Alpha = 0
        UiComboBoxItem141.IsSeparator = False
        UiComboBoxItem141.Text = ""
        UiComboBoxItem142.FormatStyle.Alpha = 0
        UiComboBoxItem142.IsSeparator = False
        UiComboBoxItem142.Text = "F"
        UiComboBoxItem142.Value = "F"
        UiComboBoxItem143.FormatStyle.Alpha = 0
        UiComboBoxItem143.IsSeparator = False
        UiComboBoxItem143.Text = "D"
        UiComboBoxItem143.Value = "D"
        UiComboBoxItem144.FormatStyle.Alpha = 0
        UiComboBoxItem144.IsSeparator = False
        UiComboBoxItem144.Text = "A"
        UiComboBoxItem144.Value = "A"
        Me.cmbDB603001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem141, UiComboBoxItem142, UiComboBoxItem143, UiComboBoxItem144})
        Me.cmbDB603001.Location = New System.Drawing.Point(48, 96)
        Me.cmbDB603001.Name = "cmbDB603001"
        Me.cmbDB603001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB603001.TabIndex = 19
        Me.cmbDB603001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbDB602001
        '
        Me.cmbDB602001.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        UiComboBoxItem145.FormatStyle.Alpha = 0
        UiComboBoxItem145.IsSeparator = False
        UiComboBoxItem145.Text = ""
        UiComboBoxItem146.FormatStyle.Alpha = 0
        UiComboBoxItem146.IsSeparator = False
        UiComboBoxItem146.Text = "F"
        UiComboBoxItem146.Value = "F"
        UiComboBoxItem147.FormatStyle.Alpha = 0
        UiComboBoxItem147.IsSeparator = False
        UiComboBoxItem147.Text = "D"
        UiComboBoxItem147.Value = "D"
        Me.cmbDB602001.Items.AddRange(New Janus.Windows.EditControls.UIComboBoxItem() {UiComboBoxItem145, UiComboBoxItem146, UiComboBoxItem147})
        Me.cmbDB602001.Location = New System.Drawing.Point(48, 70)
        Me.cmbDB602001.Name = "cmbDB602001"
        Me.cmbDB602001.Size = New System.Drawing.Size(45, 20)
        Me.cmbDB602001.TabIndex = 10
        Me.cmbDB602001.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB609008
        '
        Me.chkDB609008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB609008.Location = New System.Drawing.Point(676, 252)
        Me.chkDB609008.Name = "chkDB609008"
        Me.chkDB609008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB609008.TabIndex = 74
        Me.chkDB609008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB608008
        '
        Me.chkDB608008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB608008.Location = New System.Drawing.Point(676, 226)
        Me.chkDB608008.Name = "chkDB608008"
        Me.chkDB608008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB608008.TabIndex = 66
        Me.chkDB608008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB607008
        '
        Me.chkDB607008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB607008.Location = New System.Drawing.Point(676, 200)
        Me.chkDB607008.Name = "chkDB607008"
        Me.chkDB607008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB607008.TabIndex = 58
        Me.chkDB607008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB606008
        '
        Me.chkDB606008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB606008.Location = New System.Drawing.Point(676, 174)
        Me.chkDB606008.Name = "chkDB606008"
        Me.chkDB606008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB606008.TabIndex = 50
        Me.chkDB606008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB605008
        '
        Me.chkDB605008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB605008.Location = New System.Drawing.Point(676, 148)
        Me.chkDB605008.Name = "chkDB605008"
        Me.chkDB605008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB605008.TabIndex = 42
        Me.chkDB605008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB604008
        '
        Me.chkDB604008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB604008.Location = New System.Drawing.Point(676, 122)
        Me.chkDB604008.Name = "chkDB604008"
        Me.chkDB604008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB604008.TabIndex = 34
        Me.chkDB604008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'chkDB603008
        '
        Me.chkDB603008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB603008.Location = New System.Drawing.Point(676, 96)
        Me.chkDB603008.Name = "chkDB603008"
        Me.chkDB603008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB603008.TabIndex = 26
        Me.chkDB603008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(633, 15)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(92, 27)
        Me.Label237.TabIndex = 4
        Me.Label237.Text = "Detrazione 100% affidamento figli"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(434, 14)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(107, 27)
        Me.Label236.TabIndex = 3
        Me.Label236.Text = "Percentuale di detrazione spettante"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDB602008
        '
        Me.chkDB602008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDB602008.Location = New System.Drawing.Point(676, 70)
        Me.chkDB602008.Name = "chkDB602008"
        Me.chkDB602008.Size = New System.Drawing.Size(15, 20)
        Me.chkDB602008.TabIndex = 18
        Me.chkDB602008.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'txtDB609A07
        '
        Me.txtDB609A07.DecimalDigits = 3
        Me.txtDB609A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB609A07.Location = New System.Drawing.Point(463, 252)
        Me.txtDB609A07.Name = "txtDB609A07"
        Me.txtDB609A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB609A07.TabIndex = 72
        Me.txtDB609A07.Text = "0,000"
        Me.txtDB609A07.Value = 0.0R
        Me.txtDB609A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB609A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB608A07
        '
        Me.txtDB608A07.DecimalDigits = 3
        Me.txtDB608A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB608A07.Location = New System.Drawing.Point(463, 226)
        Me.txtDB608A07.Name = "txtDB608A07"
        Me.txtDB608A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB608A07.TabIndex = 64
        Me.txtDB608A07.Text = "0,000"
        Me.txtDB608A07.Value = 0.0R
        Me.txtDB608A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB608A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB607A07
        '
        Me.txtDB607A07.DecimalDigits = 3
        Me.txtDB607A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB607A07.Location = New System.Drawing.Point(463, 200)
        Me.txtDB607A07.Name = "txtDB607A07"
        Me.txtDB607A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB607A07.TabIndex = 56
        Me.txtDB607A07.Text = "0,000"
        Me.txtDB607A07.Value = 0.0R
        Me.txtDB607A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB607A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB606A07
        '
        Me.txtDB606A07.DecimalDigits = 3
        Me.txtDB606A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB606A07.Location = New System.Drawing.Point(463, 174)
        Me.txtDB606A07.Name = "txtDB606A07"
        Me.txtDB606A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB606A07.TabIndex = 48
        Me.txtDB606A07.Text = "0,000"
        Me.txtDB606A07.Value = 0.0R
        Me.txtDB606A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB606A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB605A07
        '
        Me.txtDB605A07.DecimalDigits = 3
        Me.txtDB605A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB605A07.Location = New System.Drawing.Point(463, 148)
        Me.txtDB605A07.Name = "txtDB605A07"
        Me.txtDB605A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB605A07.TabIndex = 40
        Me.txtDB605A07.Text = "0,000"
        Me.txtDB605A07.Value = 0.0R
        Me.txtDB605A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB605A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB604A07
        '
        Me.txtDB604A07.DecimalDigits = 3
        Me.txtDB604A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB604A07.Location = New System.Drawing.Point(463, 122)
        Me.txtDB604A07.Name = "txtDB604A07"
        Me.txtDB604A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB604A07.TabIndex = 32
        Me.txtDB604A07.Text = "0,000"
        Me.txtDB604A07.Value = 0.0R
        Me.txtDB604A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB604A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB603A07
        '
        Me.txtDB603A07.DecimalDigits = 3
        Me.txtDB603A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB603A07.Location = New System.Drawing.Point(463, 96)
        Me.txtDB603A07.Name = "txtDB603A07"
        Me.txtDB603A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB603A07.TabIndex = 24
        Me.txtDB603A07.Text = "0,000"
        Me.txtDB603A07.Value = 0.0R
        Me.txtDB603A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB603A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB602A07
        '
        Me.txtDB602A07.DecimalDigits = 3
        Me.txtDB602A07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDB602A07.Location = New System.Drawing.Point(463, 70)
        Me.txtDB602A07.Name = "txtDB602A07"
        Me.txtDB602A07.Size = New System.Drawing.Size(48, 20)
        Me.txtDB602A07.TabIndex = 16
        Me.txtDB602A07.Text = "0,000"
        Me.txtDB602A07.Value = 0.0R
        Me.txtDB602A07.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDB602A07.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB609006
        '
        Me.udDB609006.Location = New System.Drawing.Point(384, 252)
        Me.udDB609006.Maximum = 12
        Me.udDB609006.Name = "udDB609006"
        Me.udDB609006.Size = New System.Drawing.Size(36, 20)
        Me.udDB609006.TabIndex = 71
        Me.udDB609006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB608006
        '
        Me.udDB608006.Location = New System.Drawing.Point(384, 226)
        Me.udDB608006.Maximum = 12
        Me.udDB608006.Name = "udDB608006"
        Me.udDB608006.Size = New System.Drawing.Size(36, 20)
        Me.udDB608006.TabIndex = 63
        Me.udDB608006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB607006
        '
        Me.udDB607006.Location = New System.Drawing.Point(384, 200)
        Me.udDB607006.Maximum = 12
        Me.udDB607006.Name = "udDB607006"
        Me.udDB607006.Size = New System.Drawing.Size(36, 20)
        Me.udDB607006.TabIndex = 55
        Me.udDB607006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB606006
        '
        Me.udDB606006.Location = New System.Drawing.Point(384, 174)
        Me.udDB606006.Maximum = 12
        Me.udDB606006.Name = "udDB606006"
        Me.udDB606006.Size = New System.Drawing.Size(36, 20)
        Me.udDB606006.TabIndex = 47
        Me.udDB606006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB605006
        '
        Me.udDB605006.Location = New System.Drawing.Point(384, 148)
        Me.udDB605006.Maximum = 12
        Me.udDB605006.Name = "udDB605006"
        Me.udDB605006.Size = New System.Drawing.Size(36, 20)
        Me.udDB605006.TabIndex = 39
        Me.udDB605006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB604006
        '
        Me.udDB604006.Location = New System.Drawing.Point(384, 122)
        Me.udDB604006.Maximum = 12
        Me.udDB604006.Name = "udDB604006"
        Me.udDB604006.Size = New System.Drawing.Size(36, 20)
        Me.udDB604006.TabIndex = 31
        Me.udDB604006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB602005
        '
        Me.udDB602005.Location = New System.Drawing.Point(328, 70)
        Me.udDB602005.Maximum = 12
        Me.udDB602005.Name = "udDB602005"
        Me.udDB602005.Size = New System.Drawing.Size(36, 20)
        Me.udDB602005.TabIndex = 14
        Me.udDB602005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB602006
        '
        Me.udDB602006.Location = New System.Drawing.Point(384, 70)
        Me.udDB602006.Maximum = 12
        Me.udDB602006.Name = "udDB602006"
        Me.udDB602006.Size = New System.Drawing.Size(36, 20)
        Me.udDB602006.TabIndex = 15
        Me.udDB602006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB603006
        '
        Me.udDB603006.Location = New System.Drawing.Point(384, 96)
        Me.udDB603006.Maximum = 12
        Me.udDB603006.Name = "udDB603006"
        Me.udDB603006.Size = New System.Drawing.Size(36, 20)
        Me.udDB603006.TabIndex = 23
        Me.udDB603006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB609005
        '
        Me.udDB609005.Location = New System.Drawing.Point(328, 252)
        Me.udDB609005.Maximum = 12
        Me.udDB609005.Name = "udDB609005"
        Me.udDB609005.Size = New System.Drawing.Size(36, 20)
        Me.udDB609005.TabIndex = 70
        Me.udDB609005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB608005
        '
        Me.udDB608005.Location = New System.Drawing.Point(328, 226)
        Me.udDB608005.Maximum = 12
        Me.udDB608005.Name = "udDB608005"
        Me.udDB608005.Size = New System.Drawing.Size(36, 20)
        Me.udDB608005.TabIndex = 62
        Me.udDB608005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB607005
        '
        Me.udDB607005.Location = New System.Drawing.Point(328, 200)
        Me.udDB607005.Maximum = 12
        Me.udDB607005.Name = "udDB607005"
        Me.udDB607005.Size = New System.Drawing.Size(36, 20)
        Me.udDB607005.TabIndex = 54
        Me.udDB607005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB606005
        '
        Me.udDB606005.Location = New System.Drawing.Point(328, 174)
        Me.udDB606005.Maximum = 12
        Me.udDB606005.Name = "udDB606005"
        Me.udDB606005.Size = New System.Drawing.Size(36, 20)
        Me.udDB606005.TabIndex = 46
        Me.udDB606005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB605005
        '
        Me.udDB605005.Location = New System.Drawing.Point(328, 148)
        Me.udDB605005.Maximum = 12
        Me.udDB605005.Name = "udDB605005"
        Me.udDB605005.Size = New System.Drawing.Size(36, 20)
        Me.udDB605005.TabIndex = 38
        Me.udDB605005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB604005
        '
        Me.udDB604005.Location = New System.Drawing.Point(328, 122)
        Me.udDB604005.Maximum = 12
        Me.udDB604005.Name = "udDB604005"
        Me.udDB604005.Size = New System.Drawing.Size(36, 20)
        Me.udDB604005.TabIndex = 30
        Me.udDB604005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB603005
        '
        Me.udDB603005.Location = New System.Drawing.Point(328, 96)
        Me.udDB603005.Maximum = 12
        Me.udDB603005.Name = "udDB603005"
        Me.udDB603005.Size = New System.Drawing.Size(36, 20)
        Me.udDB603005.TabIndex = 22
        Me.udDB603005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'udDB601005
        '
        Me.udDB601005.Location = New System.Drawing.Point(328, 44)
        Me.udDB601005.Maximum = 12
        Me.udDB601005.Name = "udDB601005"
        Me.udDB601005.Size = New System.Drawing.Size(36, 20)
        Me.udDB601005.TabIndex = 9
        Me.udDB601005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(381, 16)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(47, 27)
        Me.Label235.TabIndex = 2
        Me.Label235.Text = "Minore di 3 anni"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(99, 74)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(57, 13)
        Me.Label233.TabIndex = 12
        Me.Label233.Text = "Primo figlio"
        '
        'txtDB609004
        '
        Me.txtDB609004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB609004.Location = New System.Drawing.Point(162, 252)
        Me.txtDB609004.MaxLength = 16
        Me.txtDB609004.Name = "txtDB609004"
        Me.txtDB609004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB609004.TabIndex = 69
        Me.txtDB609004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB608004
        '
        Me.txtDB608004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB608004.Location = New System.Drawing.Point(162, 226)
        Me.txtDB608004.MaxLength = 16
        Me.txtDB608004.Name = "txtDB608004"
        Me.txtDB608004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB608004.TabIndex = 61
        Me.txtDB608004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB607004
        '
        Me.txtDB607004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB607004.Location = New System.Drawing.Point(162, 200)
        Me.txtDB607004.MaxLength = 16
        Me.txtDB607004.Name = "txtDB607004"
        Me.txtDB607004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB607004.TabIndex = 53
        Me.txtDB607004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB606004
        '
        Me.txtDB606004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB606004.Location = New System.Drawing.Point(162, 174)
        Me.txtDB606004.MaxLength = 16
        Me.txtDB606004.Name = "txtDB606004"
        Me.txtDB606004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB606004.TabIndex = 45
        Me.txtDB606004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB605004
        '
        Me.txtDB605004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB605004.Location = New System.Drawing.Point(162, 148)
        Me.txtDB605004.MaxLength = 16
        Me.txtDB605004.Name = "txtDB605004"
        Me.txtDB605004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB605004.TabIndex = 37
        Me.txtDB605004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB604004
        '
        Me.txtDB604004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB604004.Location = New System.Drawing.Point(162, 122)
        Me.txtDB604004.MaxLength = 16
        Me.txtDB604004.Name = "txtDB604004"
        Me.txtDB604004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB604004.TabIndex = 29
        Me.txtDB604004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB603004
        '
        Me.txtDB603004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB603004.Location = New System.Drawing.Point(162, 96)
        Me.txtDB603004.MaxLength = 16
        Me.txtDB603004.Name = "txtDB603004"
        Me.txtDB603004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB603004.TabIndex = 21
        Me.txtDB603004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDB602004
        '
        Me.txtDB602004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB602004.Location = New System.Drawing.Point(162, 70)
        Me.txtDB602004.MaxLength = 16
        Me.txtDB602004.Name = "txtDB602004"
        Me.txtDB602004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB602004.TabIndex = 13
        Me.txtDB602004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(328, 16)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(47, 27)
        Me.Label232.TabIndex = 1
        Me.Label232.Text = "N. Mesi carico"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDB601004
        '
        Me.txtDB601004.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDB601004.Location = New System.Drawing.Point(162, 44)
        Me.txtDB601004.MaxLength = 16
        Me.txtDB601004.Name = "txtDB601004"
        Me.txtDB601004.Size = New System.Drawing.Size(160, 20)
        Me.txtDB601004.TabIndex = 8
        Me.txtDB601004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(159, 28)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(73, 13)
        Me.Label231.TabIndex = 7
    End Sub

End Class
