Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSpareGeneralAndBillOnPages()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Label234.Location = New System.Drawing.Point(81, 80)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(146, 17)
        Label234.TabIndex = 4
        Label234.Text = "Street Number Suffix :"
        '
        'Label235
        '
        Label235.AutoSize = True
        Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label235.Location = New System.Drawing.Point(81, 55)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(108, 17)
        Label235.TabIndex = 3
        Label235.Text = "Street Number :"
        '
        'Label236
        '
        Label236.AutoSize = True
        Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.Location = New System.Drawing.Point(47, 35)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(111, 17)
        Label236.TabIndex = 2
        Label236.Text = "Service Address"
        '
        'Label237
        '
        Label237.AutoSize = True
        Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.Location = New System.Drawing.Point(47, 10)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(104, 17)
        Label237.TabIndex = 1
        Label237.Text = "Service Name :"
        '
        'Label238
        '
        Label238.AutoSize = True
        Label238.Location = New System.Drawing.Point(952, 6)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(48, 13)
        Label238.TabIndex = 0
        Label238.Text = "Location"
        '
        'Panel26
        '
        Panel26.BackColor = System.Drawing.Color.LightSteelBlue
        Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel26.Controls.Add(Button18)
        Panel26.Controls.Add(TextBox60)
        Panel26.Controls.Add(Label239)
        Panel26.Controls.Add(TextBox61)
        Panel26.Controls.Add(Label240)
        Panel26.Controls.Add(TextBox62)
        Panel26.Controls.Add(Label241)
        Panel26.Controls.Add(GroupBox12)
        Panel26.Controls.Add(TextBox71)
        Panel26.Controls.Add(Label250)
        Panel26.Controls.Add(TextBox72)
        Panel26.Controls.Add(Label251)
        Panel26.Controls.Add(TextBox73)
        Panel26.Controls.Add(Label252)
        Panel26.Controls.Add(Label253)
        Panel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel26.Location = New System.Drawing.Point(168, 0)
        Panel26.Name = "Panel26"
        Panel26.Size = New System.Drawing.Size(1008, 290)
        Panel26.TabIndex = 5
        '
        'Button18
        '
        Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button18.Location = New System.Drawing.Point(282, 21)
        Button18.Name = "Button18"
        Button18.Size = New System.Drawing.Size(44, 23)
        Button18.TabIndex = 14
        Button18.Text = "Show"
        Button18.UseVisualStyleBackColor = True
        '
        'TextBox60
        '
        TextBox60.BackColor = System.Drawing.SystemColors.Info
        TextBox60.Location = New System.Drawing.Point(535, 70)
        TextBox60.Name = "TextBox60"
        TextBox60.Size = New System.Drawing.Size(286, 23)
        TextBox60.TabIndex = 13
        TextBox60.Text = "TextBox60"
        '
        'Label239
        '
        Label239.AutoSize = True
        Label239.Location = New System.Drawing.Point(365, 70)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(72, 17)
        Label239.TabIndex = 12
        Label239.Text = "Login ID  :"
        '
        'TextBox61
        '
        TextBox61.BackColor = System.Drawing.SystemColors.Info
        TextBox61.Location = New System.Drawing.Point(535, 45)
        TextBox61.Name = "TextBox61"
        TextBox61.Size = New System.Drawing.Size(100, 23)
        TextBox61.TabIndex = 11
        TextBox61.Text = "TextBox61"
        '
        'Label240
        '
        Label240.AutoSize = True
        Label240.Location = New System.Drawing.Point(365, 45)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(112, 17)
        Label240.TabIndex = 10
        Label240.Text = "Account Name  :"
        '
        'TextBox62
        '
        TextBox62.BackColor = System.Drawing.SystemColors.Info
        TextBox62.Location = New System.Drawing.Point(535, 20)
        TextBox62.Name = "TextBox62"
        TextBox62.Size = New System.Drawing.Size(100, 23)
        TextBox62.TabIndex = 9
        TextBox62.Text = "TextBox62"
        '
        'Label241
        '
        Label241.AutoSize = True
        Label241.Location = New System.Drawing.Point(365, 20)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(161, 17)
        Label241.TabIndex = 8
        Label241.Text = "Mother's Maiden Name :"
        '
        'GroupBox12
        '
        GroupBox12.Controls.Add(TextBox63)
        GroupBox12.Controls.Add(TextBox64)
        GroupBox12.Controls.Add(TextBox65)
        GroupBox12.Controls.Add(Label242)
        GroupBox12.Controls.Add(Label243)
        GroupBox12.Controls.Add(Label244)
        GroupBox12.Controls.Add(TextBox66)
        GroupBox12.Controls.Add(Label245)
        GroupBox12.Controls.Add(TextBox67)
        GroupBox12.Controls.Add(TextBox68)
        GroupBox12.Controls.Add(TextBox69)
        GroupBox12.Controls.Add(Label246)
        GroupBox12.Controls.Add(Label247)
        GroupBox12.Controls.Add(Label248)
        GroupBox12.Controls.Add(TextBox70)
        GroupBox12.Controls.Add(Label249)
        GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox12.Location = New System.Drawing.Point(37, 109)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(414, 171)
        GroupBox12.TabIndex = 7
        GroupBox12.TabStop = False
        GroupBox12.Text = "Indicators"
        '
        'TextBox63
        '
        TextBox63.BackColor = System.Drawing.SystemColors.Info
        TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox63.Location = New System.Drawing.Point(287, 110)
        TextBox63.Name = "TextBox63"
        TextBox63.Size = New System.Drawing.Size(22, 23)
        TextBox63.TabIndex = 21
        TextBox63.Text = "TextBox63"
        TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        TextBox64.BackColor = System.Drawing.SystemColors.Info
        TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox64.Location = New System.Drawing.Point(287, 80)
        TextBox64.Name = "TextBox64"
        TextBox64.Size = New System.Drawing.Size(22, 23)
        TextBox64.TabIndex = 20
        TextBox64.Text = "TextBox64"
        TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        TextBox65.BackColor = System.Drawing.SystemColors.Info
        TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox65.Location = New System.Drawing.Point(287, 50)
        TextBox65.Name = "TextBox65"
        TextBox65.Size = New System.Drawing.Size(22, 23)
        TextBox65.TabIndex = 19
        TextBox65.Text = "TextBox65"
        TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label242
        '
        Label242.AutoSize = True
        Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label242.Location = New System.Drawing.Point(200, 110)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(82, 17)
        Label242.TabIndex = 18
        Label242.Text = "Indicator 4 :"
        '
        'Label243
        '
        Label243.AutoSize = True
        Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label243.Location = New System.Drawing.Point(200, 80)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(82, 17)
        Label243.TabIndex = 17
        Label243.Text = "Indicator 3 :"
        '
        'Label244
        '
        Label244.AutoSize = True
        Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label244.Location = New System.Drawing.Point(200, 50)
        Label244.Name = "Label244"
        Label244.Size = New System.Drawing.Size(82, 17)
        Label244.TabIndex = 16
        Label244.Text = "Indicator 2 :"
        '
        'TextBox66
        '
        TextBox66.BackColor = System.Drawing.SystemColors.Info
        TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox66.Location = New System.Drawing.Point(287, 20)
        TextBox66.Name = "TextBox66"
        TextBox66.Size = New System.Drawing.Size(22, 23)
        TextBox66.TabIndex = 15
        TextBox66.Text = "TextBox66"
        TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label245
        '
        Label245.AutoSize = True
        Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label245.Location = New System.Drawing.Point(200, 20)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(82, 17)
        Label245.TabIndex = 14
        Label245.Text = "Indicator 1 :"
        '
        'TextBox67
        '
        TextBox67.BackColor = System.Drawing.SystemColors.Info
        TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox67.Location = New System.Drawing.Point(287, 140)
        TextBox67.Name = "TextBox67"
        TextBox67.Size = New System.Drawing.Size(22, 23)
        TextBox67.TabIndex = 13
        TextBox67.Text = "TextBox67"
        TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        TextBox68.BackColor = System.Drawing.SystemColors.Info
        TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox68.Location = New System.Drawing.Point(146, 80)
        TextBox68.Name = "TextBox68"
        TextBox68.Size = New System.Drawing.Size(22, 23)
        TextBox68.TabIndex = 12
        TextBox68.Text = "TextBox68"
        TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        TextBox69.BackColor = System.Drawing.SystemColors.Info
        TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox69.Location = New System.Drawing.Point(146, 50)
        TextBox69.Name = "TextBox69"
        TextBox69.Size = New System.Drawing.Size(22, 23)
        TextBox69.TabIndex = 11
        TextBox69.Text = "TextBox69"
        TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label246
        '
        Label246.AutoSize = True
        Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label246.Location = New System.Drawing.Point(200, 140)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(82, 17)
        Label246.TabIndex = 10
        Label246.Text = "Indicator 5 :"
        '
        'Label247
        '
        Label247.AutoSize = True
        Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label247.Location = New System.Drawing.Point(30, 80)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(113, 17)
        Label247.TabIndex = 9
        Label247.Text = "Site Agreement :"
        '
        'Label248
        '
        Label248.AutoSize = True
        Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label248.Location = New System.Drawing.Point(30, 50)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(112, 17)
        Label248.TabIndex = 8
        Label248.Text = "Customer Type :"
        '
        'TextBox70
        '
        TextBox70.BackColor = System.Drawing.SystemColors.Info
        TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox70.Location = New System.Drawing.Point(146, 20)
        TextBox70.Name = "TextBox70"
        TextBox70.Size = New System.Drawing.Size(22, 23)
        TextBox70.TabIndex = 7
        TextBox70.Text = "BillReady"
        TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label249
        '
        Label249.AutoSize = True
        Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label249.Location = New System.Drawing.Point(30, 20)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(79, 17)
        Label249.TabIndex = 2
        Label249.Text = "Bill Ready :"
        '
        'TextBox71
        '
        TextBox71.BackColor = System.Drawing.SystemColors.Info
        TextBox71.Location = New System.Drawing.Point(169, 71)
        TextBox71.Name = "TextBox71"
        TextBox71.Size = New System.Drawing.Size(100, 23)
        TextBox71.TabIndex = 6
        TextBox71.Text = "TextBox71"
        '
        'Label250
        '
        Label250.AutoSize = True
        Label250.Location = New System.Drawing.Point(66, 71)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(100, 17)
        Label250.TabIndex = 5
        Label250.Text = "Sign Up Date :"
        '
        'TextBox72
        '
        TextBox72.BackColor = System.Drawing.SystemColors.Info
        TextBox72.Location = New System.Drawing.Point(169, 46)
        TextBox72.Name = "TextBox72"
        TextBox72.Size = New System.Drawing.Size(100, 23)
        TextBox72.TabIndex = 4
        TextBox72.Text = "TextBox72"
        '
        'Label251
        '
        Label251.AutoSize = True
        Label251.Location = New System.Drawing.Point(66, 46)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(88, 17)
        Label251.TabIndex = 3
        Label251.Text = "Birth Month :"
        '
        'TextBox73
        '
        TextBox73.BackColor = System.Drawing.SystemColors.Info
        TextBox73.Location = New System.Drawing.Point(170, 21)
        TextBox73.Name = "TextBox73"
        TextBox73.Size = New System.Drawing.Size(100, 23)
        TextBox73.TabIndex = 2
        TextBox73.Text = "TextBox73"
        TextBox73.UseSystemPasswordChar = True
        '
        'Label252
        '
        Label252.AutoSize = True
        Label252.Location = New System.Drawing.Point(66, 21)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(77, 17)
        Label252.TabIndex = 1
        Label252.Text = "Password :"
        '
        'Label253
        '
        Label253.AutoSize = True
        Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label253.Location = New System.Drawing.Point(963, 6)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(35, 13)
        Label253.TabIndex = 0
        Label253.Text = "EBPP"
        '
        'Panel27
        '
        Panel27.BackColor = System.Drawing.Color.LightSteelBlue
        Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel27.Controls.Add(DateTimePicker3)
        Panel27.Controls.Add(DateTimePicker4)
        Panel27.Controls.Add(TextBox74)
        Panel27.Controls.Add(Label254)
        Panel27.Controls.Add(TextBox75)
        Panel27.Controls.Add(Label255)
        Panel27.Controls.Add(TextBox76)
        Panel27.Controls.Add(Label256)
        Panel27.Controls.Add(TextBox77)
        Panel27.Controls.Add(Label257)
        Panel27.Controls.Add(ComboBox1)
        Panel27.Controls.Add(Label258)
        Panel27.Controls.Add(TextBox78)
        Panel27.Controls.Add(Label259)
        Panel27.Controls.Add(TextBox79)
        Panel27.Controls.Add(Label260)
        Panel27.Controls.Add(Label261)
        Panel27.Controls.Add(TextBox80)
        Panel27.Controls.Add(Label262)
        Panel27.Controls.Add(Label263)
        Panel27.Controls.Add(TextBox81)
        Panel27.Controls.Add(Label264)
        Panel27.Controls.Add(TextBox82)
        Panel27.Controls.Add(Label265)
        Panel27.Controls.Add(TextBox83)
        Panel27.Controls.Add(Label266)
        Panel27.Controls.Add(TextBox84)
        Panel27.Controls.Add(Label267)
        Panel27.Controls.Add(TextBox85)
        Panel27.Controls.Add(Label268)
        Panel27.Controls.Add(Label269)
        Panel27.Location = New System.Drawing.Point(168, 0)
        Panel27.Name = "Panel27"
        Panel27.Size = New System.Drawing.Size(1008, 290)
        Panel27.TabIndex = 2
        '
        'DateTimePicker3
        '
        DateTimePicker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker3.Location = New System.Drawing.Point(175, 200)
        DateTimePicker3.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        DateTimePicker3.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        DateTimePicker3.Name = "DateTimePicker3"
        DateTimePicker3.Size = New System.Drawing.Size(160, 23)
        DateTimePicker3.TabIndex = 32
        '
        'DateTimePicker4
        '
        DateTimePicker4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker4.Location = New System.Drawing.Point(175, 150)
        DateTimePicker4.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        DateTimePicker4.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        DateTimePicker4.Name = "DateTimePicker4"
        DateTimePicker4.Size = New System.Drawing.Size(160, 23)
        DateTimePicker4.TabIndex = 31
        '
        'TextBox74
        '
        TextBox74.BackColor = System.Drawing.SystemColors.Info
        TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox74.Location = New System.Drawing.Point(685, 125)
        TextBox74.Name = "TextBox74"
        TextBox74.Size = New System.Drawing.Size(160, 23)
        TextBox74.TabIndex = 30
        '
        'Label254
        '
        Label254.AutoSize = True
        Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label254.Location = New System.Drawing.Point(500, 125)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(183, 17)
        Label254.TabIndex = 29
        Label254.Text = "Spouse's Social Security # :"
        '
        'TextBox75
        '
        TextBox75.BackColor = System.Drawing.SystemColors.Info
        TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox75.Location = New System.Drawing.Point(685, 100)
        TextBox75.Name = "TextBox75"
        TextBox75.Size = New System.Drawing.Size(160, 23)
        TextBox75.TabIndex = 28
        '
        'Label255
        '
        Label255.AutoSize = True
        Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label255.Location = New System.Drawing.Point(500, 100)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(180, 17)
        Label255.TabIndex = 27
        Label255.Text = "Spouse's Business Phone :"
        '
        'TextBox76
        '
        TextBox76.BackColor = System.Drawing.SystemColors.Info
        TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox76.Location = New System.Drawing.Point(685, 75)
        TextBox76.Name = "TextBox76"
        TextBox76.Size = New System.Drawing.Size(300, 23)
        TextBox76.TabIndex = 26
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label256.Location = New System.Drawing.Point(500, 75)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(137, 17)
        Label256.TabIndex = 25
        Label256.Text = "Spouse's Employer :"
        '
        'TextBox77
        '
        TextBox77.BackColor = System.Drawing.SystemColors.Info
        TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox77.Location = New System.Drawing.Point(685, 50)
        TextBox77.Name = "TextBox77"
        TextBox77.Size = New System.Drawing.Size(160, 23)
        TextBox77.TabIndex = 24
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label257.Location = New System.Drawing.Point(500, 50)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(115, 17)
        Label257.TabIndex = 23
        Label257.Text = "Spouse's Name :"
        '
        'ComboBox1
        '
        ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"Married", "Single", "Divorced", "Widow", "Separated"})
        ComboBox1.BackColor = System.Drawing.SystemColors.Info
        ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        ComboBox1.FormattingEnabled = True
        ComboBox1.Location = New System.Drawing.Point(685, 25)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(101, 21)
        ComboBox1.TabIndex = 22
        '
        'Label258
        '
        Label258.AutoSize = True
        Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label258.Location = New System.Drawing.Point(500, 25)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(102, 17)
        Label258.TabIndex = 21
        Label258.Text = "Marital Status :"
        '
        'TextBox78
        '
        TextBox78.BackColor = System.Drawing.SystemColors.Info
        TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox78.Location = New System.Drawing.Point(175, 250)
        TextBox78.Name = "TextBox78"
        TextBox78.Size = New System.Drawing.Size(160, 23)
        TextBox78.TabIndex = 20
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label259.Location = New System.Drawing.Point(15, 250)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(101, 17)
        Label259.TabIndex = 19
        Label259.Text = "Tax Exempt # :"
        '
        'TextBox79
        '
        TextBox79.BackColor = System.Drawing.SystemColors.Info
        TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox79.Location = New System.Drawing.Point(175, 225)
        TextBox79.Name = "TextBox79"
        TextBox79.Size = New System.Drawing.Size(160, 23)
        TextBox79.TabIndex = 18
        '
        'Label260
        '
        Label260.AutoSize = True
        Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label260.Location = New System.Drawing.Point(15, 225)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(68, 17)
        Label260.TabIndex = 17
        Label260.Text = "Tax ID # :"
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label261.Location = New System.Drawing.Point(15, 200)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(134, 17)
        Label261.TabIndex = 15
        Label261.Text = "DL Expiration Date :"
        '
        'TextBox80
        '
        TextBox80.BackColor = System.Drawing.SystemColors.Info
        TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox80.Location = New System.Drawing.Point(175, 175)
        TextBox80.Name = "TextBox80"
        TextBox80.Size = New System.Drawing.Size(160, 23)
        TextBox80.TabIndex = 14
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label262.Location = New System.Drawing.Point(15, 175)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(129, 17)
        Label262.TabIndex = 13
        Label262.Text = "Driver's License # :"
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label263.Location = New System.Drawing.Point(15, 150)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(95, 17)
        Label263.TabIndex = 11
        Label263.Text = "Date of Birth :"
        '
        'TextBox81
        '
        TextBox81.BackColor = System.Drawing.SystemColors.Info
        TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox81.Location = New System.Drawing.Point(175, 125)
        TextBox81.Name = "TextBox81"
        TextBox81.Size = New System.Drawing.Size(160, 23)
        TextBox81.TabIndex = 10
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label264.Location = New System.Drawing.Point(15, 125)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(121, 17)
        Label264.TabIndex = 9
        Label264.Text = "Social Security # :"
        '
        'TextBox82
        '
        TextBox82.BackColor = System.Drawing.SystemColors.Info
        TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox82.Location = New System.Drawing.Point(175, 100)
        TextBox82.Name = "TextBox82"
        TextBox82.Size = New System.Drawing.Size(160, 23)
        TextBox82.TabIndex = 8
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label265.Location = New System.Drawing.Point(15, 100)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(157, 17)
        Label265.TabIndex = 7
        Label265.Text = "Business Telephone # :"
        '
        'TextBox83
        '
        TextBox83.BackColor = System.Drawing.SystemColors.Info
        TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox83.Location = New System.Drawing.Point(175, 75)
        TextBox83.Name = "TextBox83"
        TextBox83.Size = New System.Drawing.Size(160, 23)
        TextBox83.TabIndex = 6
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label266.Location = New System.Drawing.Point(15, 75)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(66, 17)
        Label266.TabIndex = 5
        Label266.Text = "Position :"
        '
        'TextBox84
        '
        TextBox84.BackColor = System.Drawing.SystemColors.Info
        TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox84.Location = New System.Drawing.Point(175, 50)
        TextBox84.Name = "TextBox84"
        TextBox84.Size = New System.Drawing.Size(160, 23)
        TextBox84.TabIndex = 4
        '
        'Label267
        '
        Label267.AutoSize = True
        Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label267.Location = New System.Drawing.Point(15, 50)
        Label267.Name = "Label267"
        Label267.Size = New System.Drawing.Size(127, 17)
        Label267.TabIndex = 3
        Label267.Text = "Employment Date :"
        '
        'TextBox85
        '
        TextBox85.BackColor = System.Drawing.SystemColors.Info
        TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox85.Location = New System.Drawing.Point(175, 25)
        TextBox85.Name = "TextBox85"
        TextBox85.Size = New System.Drawing.Size(300, 23)
        TextBox85.TabIndex = 2
        '
        'Label268
        '
        Label268.AutoSize = True
        Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label268.Location = New System.Drawing.Point(15, 25)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(75, 17)
        Label268.TabIndex = 1
        Label268.Text = "Employer :"
        '
        'Label269
        '
        Label269.AutoSize = True
        Label269.Location = New System.Drawing.Point(935, 5)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(64, 13)
        Label269.TabIndex = 0
        Label269.Text = "Employment"
        '
        'TabPage7
        '
        TabPage7.BackColor = System.Drawing.Color.LightSteelBlue
        TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage7.Controls.Add(Panel28)
        TabPage7.Controls.Add(Panel29)
        TabPage7.Controls.Add(Panel30)
        TabPage7.Controls.Add(Panel31)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(1177, 292)
        TabPage7.TabIndex = 6
        TabPage7.Text = "Bill-On"
        TabPage7.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Panel28.BackColor = System.Drawing.Color.LightSteelBlue
        Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel28.Controls.Add(Button19)
        Panel28.Controls.Add(Button20)
        Panel28.Controls.Add(Button21)
        Panel28.Location = New System.Drawing.Point(0, 0)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(168, 290)
        Panel28.TabIndex = 1
        '
        'Button19
        '
        Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button19.Location = New System.Drawing.Point(0, 50)
        Button19.Name = "Button19"
        Button19.Size = New System.Drawing.Size(165, 25)
        Button19.TabIndex = 7
        Button19.Text = "Location Information"
        Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button20.Location = New System.Drawing.Point(0, 25)
        Button20.Name = "Button20"
        Button20.Size = New System.Drawing.Size(165, 25)
        Button20.TabIndex = 6
        Button20.Text = "OC&C History"
        Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Button21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button21.Location = New System.Drawing.Point(0, 0)
        Button21.Name = "Button21"
        Button21.Size = New System.Drawing.Size(165, 25)
        Button21.TabIndex = 5
        Button21.Text = "USECs"
        Button21.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Panel29.BackColor = System.Drawing.Color.LightSteelBlue
        Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel29.Controls.Add(Label270)
        Panel29.Controls.Add(Label271)
        Panel29.Controls.Add(TextBox86)
        Panel29.Controls.Add(DataGridView9)
        Panel29.Controls.Add(Label272)
        Panel29.Location = New System.Drawing.Point(168, 0)
        Panel29.Name = "Panel29"
        Panel29.Size = New System.Drawing.Size(1008, 290)
        Panel29.TabIndex = 4
        '
        'Label270
        '
        Label270.AutoSize = True
        Label270.BackColor = System.Drawing.Color.Red
        Label270.Location = New System.Drawing.Point(317, 12)
        Label270.Name = "Label270"
        Label270.Size = New System.Drawing.Size(97, 13)
        Label270.TabIndex = 32
        Label270.Text = "Missing Information"
        Label270.Visible = False
        '
        'Label271
        '
        Label271.AutoSize = True
        Label271.Location = New System.Drawing.Point(33, 9)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(137, 13)
        Label271.TabIndex = 10
        Label271.Text = "Bill-On Telephone Number :"
        '
        'TextBox86
        '
        TextBox86.BackColor = System.Drawing.SystemColors.Menu
        TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox86.Location = New System.Drawing.Point(176, 7)
        TextBox86.MaxLength = 10
        TextBox86.Name = "TextBox86"
        TextBox86.Size = New System.Drawing.Size(120, 20)
        TextBox86.TabIndex = 3
        '
        'DataGridView9
        '
        DataGridView9.AllowUserToAddRows = False
        DataGridView9.AllowUserToDeleteRows = False
        DataGridView9.AllowUserToOrderColumns = True
        DataGridView9.BackgroundColor = System.Drawing.SystemColors.Info
        DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn54, DataGridViewTextBoxColumn55, DataGridViewTextBoxColumn56, DataGridViewTextBoxColumn57})
        DataGridView9.Location = New System.Drawing.Point(36, 42)
        DataGridView9.Name = "DataGridView9"
        DataGridView9.ReadOnly = True
        DataGridView9.Size = New System.Drawing.Size(661, 207)
        DataGridView9.TabIndex = 2
        '
        'DataGridViewTextBoxColumn54
        '
        DataGridViewTextBoxColumn54.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn54.DefaultCellStyle = DataGridViewCellStyle27
        DataGridViewTextBoxColumn54.HeaderText = "Usec Code"
        DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        DataGridViewTextBoxColumn54.ReadOnly = True
        DataGridViewTextBoxColumn54.Width = 85
        '
        'DataGridViewTextBoxColumn55
        '
        DataGridViewTextBoxColumn55.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle28
        DataGridViewTextBoxColumn55.HeaderText = "Qty"
        DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        DataGridViewTextBoxColumn55.ReadOnly = True
        DataGridViewTextBoxColumn55.Width = 48
        '
        'DataGridViewTextBoxColumn56
        '
        DataGridViewTextBoxColumn56.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn56.DefaultCellStyle = DataGridViewCellStyle29
        DataGridViewTextBoxColumn56.HeaderText = "Description"
        DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        DataGridViewTextBoxColumn56.ReadOnly = True
        DataGridViewTextBoxColumn56.Width = 85
        '
        'DataGridViewTextBoxColumn57
        '
        DataGridViewTextBoxColumn57.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle30
        DataGridViewTextBoxColumn57.HeaderText = "Rate Table"
        DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        DataGridViewTextBoxColumn57.ReadOnly = True
        DataGridViewTextBoxColumn57.Width = 85
        '
        'Label272
        '
        Label272.AutoSize = True
        Label272.Location = New System.Drawing.Point(934, 3)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(70, 13)
        Label272.TabIndex = 0
        Label272.Text = "Bill-On Usecs"
        '
        'Panel30
        '
        Panel30.BackColor = System.Drawing.Color.LightSteelBlue
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel30.Controls.Add(DataGridView10)
        Panel30.Controls.Add(Label273)
        Panel30.Location = New System.Drawing.Point(168, 0)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(1008, 290)
        Panel30.TabIndex = 3
        '
        'DataGridView10
        '
        DataGridView10.AllowUserToAddRows = False
        DataGridView10.AllowUserToDeleteRows = False
        DataGridView10.AllowUserToOrderColumns = True
        DataGridView10.BackgroundColor = System.Drawing.SystemColors.Info
        DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn58, DataGridViewTextBoxColumn59, DataGridViewTextBoxColumn60, DataGridViewTextBoxColumn61, DataGridViewTextBoxColumn62})
        DataGridView10.Location = New System.Drawing.Point(38, 59)
        DataGridView10.Name = "DataGridView10"
        DataGridView10.ReadOnly = True
        DataGridView10.Size = New System.Drawing.Size(955, 199)
        DataGridView10.TabIndex = 1
        '
        'DataGridViewTextBoxColumn58
        '
        DataGridViewTextBoxColumn58.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Info
        DataGridViewTextBoxColumn58.DefaultCellStyle = DataGridViewCellStyle31
        DataGridViewTextBoxColumn58.HeaderText = "OC&C Description"
        DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        DataGridViewTextBoxColumn58.ReadOnly = True
        DataGridViewTextBoxColumn58.Width = 106
        '
        'DataGridViewTextBoxColumn59
        '
        DataGridViewTextBoxColumn59.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle32.NullValue = Nothing
        DataGridViewTextBoxColumn59.DefaultCellStyle = DataGridViewCellStyle32
        DataGridViewTextBoxColumn59.HeaderText = "Date"
        DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        DataGridViewTextBoxColumn59.ReadOnly = True
        DataGridViewTextBoxColumn59.Width = 55
        '
        'DataGridViewTextBoxColumn60
        '
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Info
        DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle19
        DataGridViewTextBoxColumn60.HeaderText = "Worked #"
        DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Info
        DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle20
        DataGridViewTextBoxColumn61.HeaderText = "Service Rep"
        DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        DataGridViewTextBoxColumn62.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle21.Format = "C2"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle21
        DataGridViewTextBoxColumn62.HeaderText = "Billed Amount (Including Tax)"
        DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        DataGridViewTextBoxColumn62.ReadOnly = True
        DataGridViewTextBoxColumn62.Width = 135
        '
        'Label273
        '
        Label273.AutoSize = True
        Label273.Location = New System.Drawing.Point(919, 3)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(80, 13)
        Label273.TabIndex = 0
        Label273.Text = "BillOn OCC Hist"
        '
        'Panel31
        '
        Panel31.BackColor = System.Drawing.Color.LightSteelBlue
        Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel31.Controls.Add(TextBox87)
        Panel31.Controls.Add(TextBox88)
        Panel31.Controls.Add(TextBox89)
        Panel31.Controls.Add(TextBox90)
        Panel31.Controls.Add(TextBox91)
        Panel31.Controls.Add(TextBox92)
        Panel31.Controls.Add(TextBox93)
        Panel31.Controls.Add(TextBox94)
        Panel31.Controls.Add(TextBox95)
        Panel31.Controls.Add(Label274)
        Panel31.Controls.Add(Label275)
        Panel31.Controls.Add(Label276)
        Panel31.Controls.Add(Label277)
        Panel31.Controls.Add(Label278)
        Panel31.Controls.Add(Label279)
        Panel31.Controls.Add(Label280)
        Panel31.Controls.Add(Label281)
        Panel31.Controls.Add(Label282)
        Panel31.Controls.Add(Label283)
        Panel31.Controls.Add(Label284)
        Panel31.Controls.Add(Label285)
        Panel31.Location = New System.Drawing.Point(168, 0)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(1008, 290)
    End Sub

End Class
