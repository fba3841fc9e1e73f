Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata  in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(471, 16)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(152, 27)
        Me.Label239.TabIndex = 6
        Me.Label239.Text = "12 - Contributi versati"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001011
        '
        Me.txtDC001011.DecimalDigits = 2
        Me.txtDC001011.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001011.Location = New System.Drawing.Point(319, 46)
        Me.txtDC001011.Name = "txtDC001011"
        Me.txtDC001011.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001011.TabIndex = 5
        Me.txtDC001011.Text = "0,00"
        Me.txtDC001011.Value = CType(0.0R, Object)
        Me.txtDC001011.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001011.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(316, 16)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(152, 27)
        Me.Label230.TabIndex = 4
        Me.Label230.Text = "11 - Contributi a carico del collaboratore trattenuti"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001010
        '
        Me.txtDC001010.DecimalDigits = 2
        Me.txtDC001010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001010.Location = New System.Drawing.Point(164, 46)
        Me.txtDC001010.Name = "txtDC001010"
        Me.txtDC001010.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001010.TabIndex = 3
        Me.txtDC001010.Text = "0,00"
        Me.txtDC001010.Value = CType(0.0R, Object)
        Me.txtDC001010.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001010.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(161, 16)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(152, 27)
        Me.Label234.TabIndex = 2
        Me.Label234.Text = "10 - Contributi dovuti"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001009
        '
        Me.txtDC001009.DecimalDigits = 2
        Me.txtDC001009.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001009.Location = New System.Drawing.Point(9, 46)
        Me.txtDC001009.Name = "txtDC001009"
        Me.txtDC001009.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001009.TabIndex = 1
        Me.txtDC001009.Text = "0,00"
        Me.txtDC001009.Value = CType(0.0R, Object)
        Me.txtDC001009.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001009.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(6, 16)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(152, 27)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "9 - Compensi corrisposti al collaboratore"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001014_12
        '
        Me.chkDC001014_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_12.Location = New System.Drawing.Point(791, 101)
        Me.chkDC001014_12.Name = "chkDC001014_12"
        Me.chkDC001014_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_12.TabIndex = 23
        Me.chkDC001014_12.Text = "D"
        Me.chkDC001014_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_11
        '
        Me.chkDC001014_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_11.Location = New System.Drawing.Point(751, 101)
        Me.chkDC001014_11.Name = "chkDC001014_11"
        Me.chkDC001014_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_11.TabIndex = 22
        Me.chkDC001014_11.Text = "N"
        Me.chkDC001014_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_10
        '
        Me.chkDC001014_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_10.Location = New System.Drawing.Point(711, 101)
        Me.chkDC001014_10.Name = "chkDC001014_10"
        Me.chkDC001014_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_10.TabIndex = 21
        Me.chkDC001014_10.Text = "O"
        Me.chkDC001014_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_9
        '
        Me.chkDC001014_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_9.Location = New System.Drawing.Point(675, 101)
        Me.chkDC001014_9.Name = "chkDC001014_9"
        Me.chkDC001014_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_9.TabIndex = 20
        Me.chkDC001014_9.Text = "S"
        Me.chkDC001014_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_8
        '
        Me.chkDC001014_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_8.Location = New System.Drawing.Point(635, 101)
        Me.chkDC001014_8.Name = "chkDC001014_8"
        Me.chkDC001014_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_8.TabIndex = 19
        Me.chkDC001014_8.Text = "A"
        Me.chkDC001014_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_7
        '
        Me.chkDC001014_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_7.Location = New System.Drawing.Point(595, 101)
        Me.chkDC001014_7.Name = "chkDC001014_7"
        Me.chkDC001014_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_7.TabIndex = 18
        Me.chkDC001014_7.Text = "L"
        Me.chkDC001014_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_6
        '
        Me.chkDC001014_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_6.Location = New System.Drawing.Point(555, 101)
        Me.chkDC001014_6.Name = "chkDC001014_6"
        Me.chkDC001014_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_6.TabIndex = 17
        Me.chkDC001014_6.Text = "G"
        Me.chkDC001014_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_5
        '
        Me.chkDC001014_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_5.Location = New System.Drawing.Point(515, 101)
        Me.chkDC001014_5.Name = "chkDC001014_5"
        Me.chkDC001014_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_5.TabIndex = 16
        Me.chkDC001014_5.Text = "M"
        Me.chkDC001014_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_4
        '
        Me.chkDC001014_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_4.Location = New System.Drawing.Point(475, 101)
        Me.chkDC001014_4.Name = "chkDC001014_4"
        Me.chkDC001014_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_4.TabIndex = 15
        Me.chkDC001014_4.Text = "A"
        Me.chkDC001014_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_3
        '
        Me.chkDC001014_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_3.Location = New System.Drawing.Point(435, 101)
        Me.chkDC001014_3.Name = "chkDC001014_3"
        Me.chkDC001014_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_3.TabIndex = 14
        Me.chkDC001014_3.Text = "M"
        Me.chkDC001014_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_2
        '
        Me.chkDC001014_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_2.Location = New System.Drawing.Point(395, 101)
        Me.chkDC001014_2.Name = "chkDC001014_2"
        Me.chkDC001014_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_2.TabIndex = 13
        Me.chkDC001014_2.Text = "F"
        Me.chkDC001014_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001014_1
        '
        Me.chkDC001014_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001014_1.Location = New System.Drawing.Point(355, 101)
        Me.chkDC001014_1.Name = "chkDC001014_1"
        Me.chkDC001014_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001014_1.TabIndex = 12
        Me.chkDC001014_1.Text = "G"
        Me.chkDC001014_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(280, 82)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(51, 16)
        Me.Label227.TabIndex = 9
        Me.Label227.Text = "13 - Tutti"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(517, 82)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(152, 16)
        Me.Label228.TabIndex = 11
        Me.Label228.Text = "14 - Tutti con l’esclusione di"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001013
        '
        Me.chkDC001013.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001013.Location = New System.Drawing.Point(297, 101)
        Me.chkDC001013.Name = "chkDC001013"
        Me.chkDC001013.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001013.TabIndex = 10
        Me.chkDC001013.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(280, 69)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(545, 13)
        Me.Label229.TabIndex = 8
        Me.Label229.Text = "                                        MESI PER I QUALI È STATA PRESE" &
    "NTATA LA DENUNCIA Uniemens                                        "
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox35
        '
        Me.UiGroupBox35.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_12)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_11)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_10)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_9)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_8)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_7)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_6)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_5)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_4)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_3)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_2)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001008_1)
        Me.UiGroupBox35.Controls.Add(Me.Label226)
        Me.UiGroupBox35.Controls.Add(Me.Label225)
        Me.UiGroupBox35.Controls.Add(Me.chkDC001007)
        Me.UiGroupBox35.Controls.Add(Me.Label224)
        Me.UiGroupBox35.Location = New System.Drawing.Point(9, 19)
        Me.UiGroupBox35.Name = "UiGroupBox35"
        Me.UiGroupBox35.Size = New System.Drawing.Size(831, 76)
        Me.UiGroupBox35.TabIndex = 0
        Me.UiGroupBox35.Text = "SEZIONE 1 LAVORATORI SUBORDINATI"
        Me.UiGroupBox35.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'chkDC001008_12
        '
        Me.chkDC001008_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_12.Location = New System.Drawing.Point(791, 48)
        Me.chkDC001008_12.Name = "chkDC001008_12"
        Me.chkDC001008_12.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_12.TabIndex = 15
        Me.chkDC001008_12.Text = "D"
        Me.chkDC001008_12.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_11
        '
        Me.chkDC001008_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_11.Location = New System.Drawing.Point(751, 48)
        Me.chkDC001008_11.Name = "chkDC001008_11"
        Me.chkDC001008_11.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_11.TabIndex = 14
        Me.chkDC001008_11.Text = "N"
        Me.chkDC001008_11.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_10
        '
        Me.chkDC001008_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_10.Location = New System.Drawing.Point(711, 48)
        Me.chkDC001008_10.Name = "chkDC001008_10"
        Me.chkDC001008_10.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_10.TabIndex = 13
        Me.chkDC001008_10.Text = "O"
        Me.chkDC001008_10.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_9
        '
        Me.chkDC001008_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_9.Location = New System.Drawing.Point(675, 48)
        Me.chkDC001008_9.Name = "chkDC001008_9"
        Me.chkDC001008_9.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_9.TabIndex = 12
        Me.chkDC001008_9.Text = "S"
        Me.chkDC001008_9.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_8
        '
        Me.chkDC001008_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_8.Location = New System.Drawing.Point(635, 48)
        Me.chkDC001008_8.Name = "chkDC001008_8"
        Me.chkDC001008_8.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_8.TabIndex = 11
        Me.chkDC001008_8.Text = "A"
        Me.chkDC001008_8.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_7
        '
        Me.chkDC001008_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_7.Location = New System.Drawing.Point(595, 48)
        Me.chkDC001008_7.Name = "chkDC001008_7"
        Me.chkDC001008_7.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_7.TabIndex = 10
        Me.chkDC001008_7.Text = "L"
        Me.chkDC001008_7.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_6
        '
        Me.chkDC001008_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_6.Location = New System.Drawing.Point(555, 48)
        Me.chkDC001008_6.Name = "chkDC001008_6"
        Me.chkDC001008_6.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_6.TabIndex = 9
        Me.chkDC001008_6.Text = "G"
        Me.chkDC001008_6.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_5
        '
        Me.chkDC001008_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_5.Location = New System.Drawing.Point(515, 48)
        Me.chkDC001008_5.Name = "chkDC001008_5"
        Me.chkDC001008_5.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_5.TabIndex = 8
        Me.chkDC001008_5.Text = "M"
        Me.chkDC001008_5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_4
        '
        Me.chkDC001008_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_4.Location = New System.Drawing.Point(475, 48)
        Me.chkDC001008_4.Name = "chkDC001008_4"
        Me.chkDC001008_4.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_4.TabIndex = 7
        Me.chkDC001008_4.Text = "A"
        Me.chkDC001008_4.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_3
        '
        Me.chkDC001008_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_3.Location = New System.Drawing.Point(435, 48)
        Me.chkDC001008_3.Name = "chkDC001008_3"
        Me.chkDC001008_3.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_3.TabIndex = 6
        Me.chkDC001008_3.Text = "M"
        Me.chkDC001008_3.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_2
        '
        Me.chkDC001008_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_2.Location = New System.Drawing.Point(395, 48)
        Me.chkDC001008_2.Name = "chkDC001008_2"
        Me.chkDC001008_2.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_2.TabIndex = 5
        Me.chkDC001008_2.Text = "F"
        Me.chkDC001008_2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001008_1
        '
        Me.chkDC001008_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001008_1.Location = New System.Drawing.Point(355, 48)
        Me.chkDC001008_1.Name = "chkDC001008_1"
        Me.chkDC001008_1.Size = New System.Drawing.Size(34, 20)
        Me.chkDC001008_1.TabIndex = 4
        Me.chkDC001008_1.Text = "G"
        Me.chkDC001008_1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(280, 29)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(51, 16)
        Me.Label226.TabIndex = 1
        Me.Label226.Text = "7 - Tutti"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(517, 29)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(152, 16)
        Me.Label225.TabIndex = 3
        Me.Label225.Text = "8 - Tutti con l’esclusione di"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001007
        '
        Me.chkDC001007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001007.Location = New System.Drawing.Point(297, 48)
        Me.chkDC001007.Name = "chkDC001007"
        Me.chkDC001007.Size = New System.Drawing.Size(20, 20)
        Me.chkDC001007.TabIndex = 2
        Me.chkDC001007.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(280, 16)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(545, 13)
        Me.Label224.TabIndex = 0
        Me.Label224.Text = "                                        MESI PER I QUALI È STATA PRESE" &
    "NTATA LA DENUNCIA Uniemens                                        "
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox26
        '
        Me.UiGroupBox26.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox26.Controls.Add(Me.txtDC001006)
        Me.UiGroupBox26.Controls.Add(Me.Label223)
        Me.UiGroupBox26.Controls.Add(Me.txtDC001005)
        Me.UiGroupBox26.Controls.Add(Me.Label222)
        Me.UiGroupBox26.Controls.Add(Me.txtDC001004)
        Me.UiGroupBox26.Controls.Add(Me.Label221)
        Me.UiGroupBox26.Controls.Add(Me.chkDC001003)
        Me.UiGroupBox26.Controls.Add(Me.chkDC001002)
        Me.UiGroupBox26.Controls.Add(Me.txtDC001001)
        Me.UiGroupBox26.Controls.Add(Me.Label220)
        Me.UiGroupBox26.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox26.Name = "UiGroupBox26"
        Me.UiGroupBox26.Size = New System.Drawing.Size(846, 51)
        Me.UiGroupBox26.TabIndex = 0
        Me.UiGroupBox26.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'txtDC001006
        '
        Me.txtDC001006.DecimalDigits = 2
        Me.txtDC001006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001006.Location = New System.Drawing.Point(653, 26)
        Me.txtDC001006.Name = "txtDC001006"
        Me.txtDC001006.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001006.TabIndex = 9
        Me.txtDC001006.Text = "0,00"
        Me.txtDC001006.Value = CType(0.0R, Object)
        Me.txtDC001006.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001006.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(611, 8)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(229, 15)
        Me.Label223.TabIndex = 8
        Me.Label223.Text = "6 - Contributi a carico del lavoratore trattenuti  "
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001005
        '
        Me.txtDC001005.DecimalDigits = 2
        Me.txtDC001005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001005.Location = New System.Drawing.Point(456, 26)
        Me.txtDC001005.Name = "txtDC001005"
        Me.txtDC001005.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001005.TabIndex = 7
        Me.txtDC001005.Text = "0,00"
        Me.txtDC001005.Value = CType(0.0R, Object)
        Me.txtDC001005.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001005.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(453, 8)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(152, 15)
        Me.Label222.TabIndex = 6
        Me.Label222.Text = "5 - Imponibile ai fini IVS"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001004
        '
        Me.txtDC001004.DecimalDigits = 2
        Me.txtDC001004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001004.Location = New System.Drawing.Point(301, 26)
        Me.txtDC001004.Name = "txtDC001004"
        Me.txtDC001004.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001004.TabIndex = 5
        Me.txtDC001004.Text = "0,00"
        Me.txtDC001004.Value = CType(0.0R, Object)
        Me.txtDC001004.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001004.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(298, 8)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(152, 15)
        Me.Label221.TabIndex = 4
        Me.Label221.Text = "4 - Imponibile previdenziale"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'chkDC001003
        '
        Me.chkDC001003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001003.Location = New System.Drawing.Point(195, 26)
        Me.chkDC001003.Name = "chkDC001003"
        Me.chkDC001003.Size = New System.Drawing.Size(53, 20)
        Me.chkDC001003.TabIndex = 3
        Me.chkDC001003.Text = "3 - Altro"
        Me.chkDC001003.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'chkDC001002
        '
        Me.chkDC001002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDC001002.Location = New System.Drawing.Point(119, 26)
        Me.chkDC001002.Name = "chkDC001002"
        Me.chkDC001002.Size = New System.Drawing.Size(70, 20)
        Me.chkDC001002.TabIndex = 2
        Me.chkDC001002.Text = "2 - INPS"
        Me.chkDC001002.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'txtDC001001
        '
        Me.txtDC001001.DecimalDigits = 0
        Me.txtDC001001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001001.FormatString = "0000000000"
        Me.txtDC001001.Location = New System.Drawing.Point(18, 26)
        Me.txtDC001001.MaxLength = 10
        Me.txtDC001001.Name = "txtDC001001"
        Me.txtDC001001.Size = New System.Drawing.Size(95, 20)
        Me.txtDC001001.TabIndex = 1
        Me.txtDC001001.Text = "0000000000"
        Me.txtDC001001.TextAlignment = Janus.Windows.GridEX.TextAlignment.Far
        Me.txtDC001001.Value = CType(0L, Object)
        Me.txtDC001001.ValueType = Janus.Windows.GridEX.NumericEditValueType.Int64
        Me.txtDC001001.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(6, 8)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(124, 15)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "1 -Matricola azienda"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiTabPageG11
        '
        Me.UiTabPageG11.Controls.Add(Me.UiGroupBox17)
        Me.UiTabPageG11.Controls.Add(Me.UiGroupBox39)
        Me.UiTabPageG11.Key = "UiTabPageG11"
        Me.UiTabPageG11.Location = New System.Drawing.Point(1, 57)
        Me.UiTabPageG11.Name = "UiTabPageG11"
        Me.UiTabPageG11.Size = New System.Drawing.Size(861, 525)
        Me.UiTabPageG11.TabStop = True
        Me.UiTabPageG11.Text = "DATI PREVIDENZIALI - DATI ASSICURATIVI INAIL pag.11"
        '
        'UiGroupBox17
        '
        Me.UiGroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox17.Controls.Add(Me.Label519)
        Me.UiGroupBox17.Controls.Add(Me.cmbDC001053)
        Me.UiGroupBox17.Controls.Add(Me.Label518)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001052)
        Me.UiGroupBox17.Controls.Add(Me.Label517)
        Me.UiGroupBox17.Controls.Add(Me.cmbDC001051)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001059)
        Me.UiGroupBox17.Controls.Add(Me.Label504)
        Me.UiGroupBox17.Controls.Add(Me.Label508)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001050)
        Me.UiGroupBox17.Controls.Add(Me.Label509)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001049)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001057)
        Me.UiGroupBox17.Controls.Add(Me.Label510)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001056)
        Me.UiGroupBox17.Controls.Add(Me.Label511)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001055)
        Me.UiGroupBox17.Controls.Add(Me.Label512)
        Me.UiGroupBox17.Controls.Add(Me.txtDC001054)
        Me.UiGroupBox17.Controls.Add(Me.Label513)
        Me.UiGroupBox17.Controls.Add(Me.chkDC001058)
        Me.UiGroupBox17.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox17.Name = "UiGroupBox17"
        Me.UiGroupBox17.Size = New System.Drawing.Size(844, 157)
        Me.UiGroupBox17.TabIndex = 0
        Me.UiGroupBox17.Text = "SEZIONE 4 ALTRI ENTI"
        Me.UiGroupBox17.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(338, 60)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(73, 13)
        Me.Label519.TabIndex = 8
        Me.Label519.Text = "53 - Categoria"
        '
        'cmbDC001053
        '
        Me.cmbDC001053.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDC001053.Location = New System.Drawing.Point(338, 76)
        Me.cmbDC001053.Name = "cmbDC001053"
        Me.cmbDC001053.Size = New System.Drawing.Size(160, 20)
        Me.cmbDC001053.TabIndex = 9
        Me.cmbDC001053.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(172, 60)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(101, 13)
        Me.Label518.TabIndex = 6
        Me.Label518.Text = "52 - Codice azienda"
        '
        'txtDC001052
        '
        Me.txtDC001052.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001052.Location = New System.Drawing.Point(172, 76)
        Me.txtDC001052.MaxLength = 16
        Me.txtDC001052.Name = "txtDC001052"
        Me.txtDC001052.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001052.TabIndex = 7
        Me.txtDC001052.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(6, 60)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(86, 13)
        Me.Label517.TabIndex = 4
        Me.Label517.Text = "51 - Codice Ente"
        '
        'cmbDC001051
        '
        Me.cmbDC001051.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbDC001051.Location = New System.Drawing.Point(6, 76)
        Me.cmbDC001051.Name = "cmbDC001051"
        Me.cmbDC001051.Size = New System.Drawing.Size(160, 20)
        Me.cmbDC001051.TabIndex = 5
        Me.cmbDC001051.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'txtDC001059
        '
        Me.txtDC001059.DecimalDigits = 2
        Me.txtDC001059.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001059.Location = New System.Drawing.Point(448, 131)
        Me.txtDC001059.Name = "txtDC001059"
        Me.txtDC001059.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001059.TabIndex = 20
        Me.txtDC001059.Text = "0,00"
        Me.txtDC001059.Value = CType(0.0R, Object)
        Me.txtDC001059.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001059.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label504
        '
        Me.Label504.BackColor = System.Drawing.Color.Transparent
        Me.Label504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.Location = New System.Drawing.Point(445, 101)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(152, 27)
        Me.Label504.TabIndex = 19
        Me.Label504.Text = "59 - Importo altri contributi"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(196, 21)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(191, 13)
        Me.Label508.TabIndex = 2
        Me.Label508.Text = "50 - Denominazione Ente previdenziale"
        '
        'txtDC001050
        '
        Me.txtDC001050.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001050.Location = New System.Drawing.Point(196, 37)
        Me.txtDC001050.MaxLength = 50
        Me.txtDC001050.Name = "txtDC001050"
        Me.txtDC001050.Size = New System.Drawing.Size(500, 20)
        Me.txtDC001050.TabIndex = 3
        Me.txtDC001050.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(6, 21)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(184, 13)
        Me.Label509.TabIndex = 0
        Me.Label509.Text = "49 - Codice fiscale Ente previdenziale"
        '
        'txtDC001049
        '
        Me.txtDC001049.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDC001049.Location = New System.Drawing.Point(6, 37)
        Me.txtDC001049.MaxLength = 16
        Me.txtDC001049.Name = "txtDC001049"
        Me.txtDC001049.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001049.TabIndex = 1
        Me.txtDC001049.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'txtDC001057
        '
        Me.txtDC001057.DecimalDigits = 2
        Me.txtDC001057.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001057.Location = New System.Drawing.Point(172, 131)
        Me.txtDC001057.Name = "txtDC001057"
        Me.txtDC001057.Size = New System.Drawing.Size(149, 20)
        Me.txtDC001057.TabIndex = 17
        Me.txtDC001057.Text = "0,00"
        Me.txtDC001057.Value = CType(0.0R, Object)
        Me.txtDC001057.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001057.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.Transparent
        Me.Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.Location = New System.Drawing.Point(169, 101)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(152, 27)
        Me.Label510.TabIndex = 16
        Me.Label510.Text = "57 - Contributi versati"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtDC001056
        '
        Me.txtDC001056.DecimalDigits = 2
        Me.txtDC001056.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDC001056.Location = New System.Drawing.Point(6, 131)
        Me.txtDC001056.Name = "txtDC001056"
        Me.txtDC001056.Size = New System.Drawing.Size(160, 20)
        Me.txtDC001056.TabIndex = 15
        Me.txtDC001056.Text = "0,00"
        Me.txtDC001056.Value = CType(0.0R, Object)
        Me.txtDC001056.ValueType = Janus.Windows.GridEX.NumericEditValueType.[Double]
        Me.txtDC001056.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.Transparent
        Me.Label511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.Location = New System.Drawing.Point(14, 101)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(152, 27)
        Me.Label511.TabIndex = 14
        Me.Label511.Text = "56 - Contributi a carico del lavoratore trattenuti"
    End Sub

End Class
