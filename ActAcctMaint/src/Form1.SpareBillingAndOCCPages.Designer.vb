Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSpareBillingAndOCCPages()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TextBox32)
        Me.Panel19.Controls.Add(Me.Label200)
        Me.Panel19.Controls.Add(Me.DataGridView6)
        Me.Panel19.Controls.Add(Me.TextBox33)
        Me.Panel19.Controls.Add(Me.TextBox34)
        Me.Panel19.Controls.Add(Me.Label201)
        Me.Panel19.Controls.Add(Me.TextBox35)
        Me.Panel19.Controls.Add(Me.TextBox36)
        Me.Panel19.Controls.Add(Me.Label202)
        Me.Panel19.Controls.Add(Me.Label203)
        Me.Panel19.Controls.Add(Me.Label204)
        Me.Panel19.Controls.Add(Me.Label205)
        Me.Panel19.Controls.Add(Me.Label206)
        Me.Panel19.Location = New System.Drawing.Point(168, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1008, 290)
        Me.Panel19.TabIndex = 2
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox32.Location = New System.Drawing.Point(196, 226)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(44, 23)
        Me.TextBox32.TabIndex = 12
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(950, 4)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(50, 13)
        Me.Label200.TabIndex = 0
        Me.Label200.Text = "Cur Chgs"
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AllowUserToOrderColumns = True
        Me.DataGridView6.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView6.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView6.BackgroundColor = System.Drawing.SystemColors.Info
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.DataGridView6.Location = New System.Drawing.Point(275, 67)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(701, 191)
        Me.DataGridView6.TabIndex = 0
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn41.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 85
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn42.HeaderText = "City Tax"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 65
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn43.HeaderText = "State Tax"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 72
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewCellStyle74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewTextBoxColumn44.HeaderText = "Fed Tax"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 50
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridViewTextBoxColumn45.HeaderText = "Charge       (Including Tax)"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 124
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(196, 186)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(44, 23)
        Me.TextBox33.TabIndex = 11
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox34.Location = New System.Drawing.Point(196, 67)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(44, 23)
        Me.TextBox34.TabIndex = 8
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(22, 236)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(51, 13)
        Me.Label201.TabIndex = 7
        Me.Label201.Text = "Label201"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(196, 105)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(44, 23)
        Me.TextBox35.TabIndex = 9
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox36.Location = New System.Drawing.Point(196, 145)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(44, 23)
        Me.TextBox36.TabIndex = 10
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(25, 196)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(51, 13)
        Me.Label202.TabIndex = 6
        Me.Label202.Text = "Label202"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(22, 26)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(168, 17)
        Me.Label203.TabIndex = 2
        Me.Label203.Text = "Customer Tax Indicators :"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label204.Location = New System.Drawing.Point(25, 77)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(51, 13)
        Me.Label204.TabIndex = 3
        Me.Label204.Text = "Label204"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(25, 155)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(51, 13)
        Me.Label205.TabIndex = 5
        Me.Label205.Text = "Label205"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(25, 115)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(51, 13)
        Me.Label206.TabIndex = 4
        Me.Label206.Text = "Label206"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.Panel20)
        Me.TabPage5.Controls.Add(Me.Panel21)
        Me.TabPage5.Controls.Add(Me.Panel22)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1177, 292)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "OC&C"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Button12)
        Me.Panel20.Controls.Add(Me.Button13)
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(168, 290)
        Me.Panel20.TabIndex = 0
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(0, 25)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(165, 25)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "OC&C Descriptions"
        Me.Button12.UseMnemonic = False
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(0, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(165, 25)
        Me.Button13.TabIndex = 4
        Me.Button13.Text = "History / Entry"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.GroupBox11)
        Me.Panel21.Controls.Add(Me.DataGridView7)
        Me.Panel21.Location = New System.Drawing.Point(168, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1008, 290)
        Me.Panel21.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox37)
        Me.GroupBox11.Controls.Add(Me.TextBox38)
        Me.GroupBox11.Controls.Add(Me.TextBox39)
        Me.GroupBox11.Controls.Add(Me.TextBox40)
        Me.GroupBox11.Controls.Add(Me.TextBox41)
        Me.GroupBox11.Controls.Add(Me.Label207)
        Me.GroupBox11.Controls.Add(Me.Label208)
        Me.GroupBox11.Controls.Add(Me.Label209)
        Me.GroupBox11.Controls.Add(Me.Label210)
        Me.GroupBox11.Controls.Add(Me.Label211)
        Me.GroupBox11.Controls.Add(Me.Label212)
        Me.GroupBox11.Controls.Add(Me.TextBox42)
        Me.GroupBox11.Controls.Add(Me.Label213)
        Me.GroupBox11.Controls.Add(Me.TextBox43)
        Me.GroupBox11.Controls.Add(Me.Label214)
        Me.GroupBox11.Controls.Add(Me.TextBox44)
        Me.GroupBox11.Controls.Add(Me.Label215)
        Me.GroupBox11.Controls.Add(Me.TextBox45)
        Me.GroupBox11.Controls.Add(Me.Label216)
        Me.GroupBox11.Location = New System.Drawing.Point(38, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(954, 94)
        Me.GroupBox11.TabIndex = 20
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "OC&C Entry"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(812, 63)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(63, 23)
        Me.TextBox37.TabIndex = 19
        Me.TextBox37.Text = "TextBox37"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(660, 63)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(63, 23)
        Me.TextBox38.TabIndex = 18
        Me.TextBox38.Text = "TextBox38"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(483, 63)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(63, 23)
        Me.TextBox39.TabIndex = 17
        Me.TextBox39.Text = "CtyTaxInd"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(326, 63)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(63, 23)
        Me.TextBox40.TabIndex = 16
        Me.TextBox40.Text = "TextBox40"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(198, 63)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(63, 23)
        Me.TextBox41.TabIndex = 15
        Me.TextBox41.Text = "TextBox41"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(735, 66)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(75, 17)
        Me.Label207.TabIndex = 14
        Me.Label207.Text = "Municipal :"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(562, 66)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(96, 17)
        Me.Label208.TabIndex = 13
        Me.Label208.Text = "Local Option :"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(404, 66)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(77, 17)
        Me.Label209.TabIndex = 12
        Me.Label209.Text = "City Local :"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(275, 66)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(49, 17)
        Me.Label210.TabIndex = 11
        Me.Label210.Text = "State :"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(132, 66)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(64, 17)
        Me.Label211.TabIndex = 10
        Me.Label211.Text = "Federal :"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(64, 45)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(131, 17)
        Me.Label212.TabIndex = 9
        Me.Label212.Text = "Taxable Indicators :"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(855, 12)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(90, 23)
        Me.TextBox42.TabIndex = 8
        Me.TextBox42.Text = "TextBox42"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(758, 15)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(94, 17)
        Me.Label213.TabIndex = 7
        Me.Label213.Text = "P O Number :"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(653, 12)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(90, 23)
        Me.TextBox43.TabIndex = 6
        Me.TextBox43.Text = "TextBox43"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(550, 15)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(102, 17)
        Me.Label214.TabIndex = 5
        Me.Label214.Text = "Loop Number :"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(446, 12)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(90, 23)
        Me.TextBox44.TabIndex = 4
        Me.TextBox44.Text = "TextBox44"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(275, 15)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(169, 17)
        Me.Label215.TabIndex = 3
        Me.Label215.Text = "Charge/Credit (less Tax) :"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(174, 12)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(90, 23)
        Me.TextBox45.TabIndex = 2
        Me.TextBox45.Text = "TextBox45"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(82, 15)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(90, 17)
        Me.Label216.TabIndex = 1
        Me.Label216.Text = "OC&C Type :"
        Me.Label216.UseMnemonic = False
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.AllowUserToOrderColumns = True
        Me.DataGridView7.BackgroundColor = System.Drawing.SystemColors.Info
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50})
        Me.DataGridView7.Location = New System.Drawing.Point(38, 111)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        Me.DataGridView7.Size = New System.Drawing.Size(955, 169)
        Me.DataGridView7.TabIndex = 0
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridViewTextBoxColumn46.HeaderText = "OC&C Description"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 106
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle77.NullValue = Nothing
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridViewTextBoxColumn47.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 55
        '
        'DataGridViewTextBoxColumn48
        '
        DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn48.DefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridViewTextBoxColumn48.HeaderText = "Worked #"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        DataGridViewCellStyle79.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn49.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridViewTextBoxColumn49.HeaderText = "Service Rep"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle80.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle80.Format = "C2"
        DataGridViewCellStyle80.NullValue = Nothing
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridViewTextBoxColumn50.HeaderText = "Billed Amount (Including Tax)"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 135
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel22.Controls.Add(Me.DataGridView8)
        Me.Panel22.Controls.Add(Me.Label217)
        Me.Panel22.Location = New System.Drawing.Point(168, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1008, 290)
        Me.Panel22.TabIndex = 2
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.AllowUserToOrderColumns = True
        Me.DataGridView8.BackgroundColor = System.Drawing.SystemColors.Info
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53})
        Me.DataGridView8.Location = New System.Drawing.Point(65, 40)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        Me.DataGridView8.Size = New System.Drawing.Size(784, 215)
        Me.DataGridView8.TabIndex = 1
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle81.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn51.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridViewTextBoxColumn51.HeaderText = "OC&C Type"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Width = 80
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle82.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn52.DefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridViewTextBoxColumn52.HeaderText = "OC&C Account Code"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 120
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn53.DefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridViewTextBoxColumn53.HeaderText = "OC&C Description"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Width = 106
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(944, 4)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(57, 13)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "OCC Desc"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.Panel23)
        Me.TabPage6.Controls.Add(Me.Panel24)
        Me.TabPage6.Controls.Add(Me.Panel25)
        Me.TabPage6.Controls.Add(Me.Panel26)
        Me.TabPage6.Controls.Add(Me.Panel27)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1177, 292)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "General"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Button14)
        Me.Panel23.Controls.Add(Me.Button15)
        Me.Panel23.Controls.Add(Me.Button16)
        Me.Panel23.Controls.Add(Me.Button17)
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(168, 290)
        Me.Panel23.TabIndex = 0
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(0, 75)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(165, 25)
        Me.Button14.TabIndex = 10
        Me.Button14.Text = "EBPP Validation"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(0, 50)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(165, 25)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "Location Information"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(0, 25)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(165, 25)
        Me.Button16.TabIndex = 6
        Me.Button16.Text = "Employment"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(0, 0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(165, 25)
        Me.Button17.TabIndex = 5
        Me.Button17.Text = "Directory"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Label218)
        Me.Panel24.Controls.Add(Me.Label219)
        Me.Panel24.Controls.Add(Me.TextBox46)
        Me.Panel24.Controls.Add(Me.TextBox47)
        Me.Panel24.Controls.Add(Me.TextBox48)
        Me.Panel24.Controls.Add(Me.TextBox49)
        Me.Panel24.Controls.Add(Me.TextBox50)
        Me.Panel24.Controls.Add(Me.Label220)
        Me.Panel24.Controls.Add(Me.Label221)
        Me.Panel24.Controls.Add(Me.Label222)
        Me.Panel24.Controls.Add(Me.Label223)
        Me.Panel24.Controls.Add(Me.Label224)
        Me.Panel24.Controls.Add(Me.Label225)
        Me.Panel24.Controls.Add(Me.Label226)
        Me.Panel24.Location = New System.Drawing.Point(168, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1008, 290)
        Me.Panel24.TabIndex = 1
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(180, 167)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(360, 17)
        Me.Label218.TabIndex = 13
        Me.Label218.Text = "         1          2          3          4          5          6          7     "
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(173, 180)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(372, 17)
        Me.Label219.TabIndex = 12
        Me.Label219.Text = "1...5....0....5....0....5....0....5....0....5....0....5....0....5....0....5"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(175, 200)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(370, 23)
        Me.TextBox46.TabIndex = 11
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(175, 125)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(90, 23)
        Me.TextBox47.TabIndex = 10
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(175, 100)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(239, 23)
        Me.TextBox48.TabIndex = 9
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(175, 75)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(90, 23)
        Me.TextBox49.TabIndex = 8
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(175, 25)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(239, 23)
        Me.TextBox50.TabIndex = 7
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(15, 125)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(157, 17)
        Me.Label220.TabIndex = 6
        Me.Label220.Text = "Directory Telephone # :"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(15, 200)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(121, 17)
        Me.Label221.TabIndex = 5
        Me.Label221.Text = "Directory Format :"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(60, 100)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(95, 17)
        Me.Label222.TabIndex = 4
        Me.Label222.Text = "Street Name :"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(60, 75)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(108, 17)
        Me.Label223.TabIndex = 3
        Me.Label223.Text = "Street Number :"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(15, 50)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(129, 17)
        Me.Label224.TabIndex = 2
        Me.Label224.Text = "Directory Address :"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(15, 25)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(114, 17)
        Me.Label225.TabIndex = 1
        Me.Label225.Text = "Directory Name :"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(949, 7)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(49, 13)
        Me.Label226.TabIndex = 0
        Me.Label226.Text = "Directory"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel25.Controls.Add(Me.TextBox51)
        Me.Panel25.Controls.Add(Me.TextBox52)
        Me.Panel25.Controls.Add(Me.TextBox53)
        Me.Panel25.Controls.Add(Me.TextBox54)
        Me.Panel25.Controls.Add(Me.TextBox55)
        Me.Panel25.Controls.Add(Me.TextBox56)
        Me.Panel25.Controls.Add(Me.TextBox57)
        Me.Panel25.Controls.Add(Me.TextBox58)
        Me.Panel25.Controls.Add(Me.TextBox59)
        Me.Panel25.Controls.Add(Me.Label227)
        Me.Panel25.Controls.Add(Me.Label228)
        Me.Panel25.Controls.Add(Me.Label229)
        Me.Panel25.Controls.Add(Me.Label230)
        Me.Panel25.Controls.Add(Me.Label231)
        Me.Panel25.Controls.Add(Me.Label232)
        Me.Panel25.Controls.Add(Me.Label233)
        Me.Panel25.Controls.Add(Me.Label234)
        Me.Panel25.Controls.Add(Me.Label235)
        Me.Panel25.Controls.Add(Me.Label236)
        Me.Panel25.Controls.Add(Me.Label237)
        Me.Panel25.Controls.Add(Me.Label238)
        Me.Panel25.Location = New System.Drawing.Point(168, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1008, 290)
        Me.Panel25.TabIndex = 3
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(249, 260)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(186, 23)
        Me.TextBox51.TabIndex = 20
        Me.TextBox51.Text = "TextBox51"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(249, 235)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(186, 23)
        Me.TextBox52.TabIndex = 19
        Me.TextBox52.Text = "TextBox52"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(249, 205)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(186, 23)
        Me.TextBox53.TabIndex = 18
        Me.TextBox53.Text = "TextBox53"
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(249, 180)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(186, 23)
        Me.TextBox54.TabIndex = 17
        Me.TextBox54.Text = "TextBox54"
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(249, 130)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(186, 23)
        Me.TextBox55.TabIndex = 16
        Me.TextBox55.Text = "TextBox55"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(249, 105)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(186, 23)
        Me.TextBox56.TabIndex = 15
        Me.TextBox56.Text = "TextBox56"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(249, 80)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(186, 23)
        Me.TextBox57.TabIndex = 14
        Me.TextBox57.Text = "TextBox57"
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(249, 55)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(186, 23)
        Me.TextBox58.TabIndex = 13
        Me.TextBox58.Text = "TextBox58"
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(249, 11)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(186, 23)
        Me.TextBox59.TabIndex = 12
        Me.TextBox59.Text = "TextBox59"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(47, 260)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(138, 17)
        Me.Label227.TabIndex = 11
        Me.Label227.Text = "SecondaryLocation :"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(47, 235)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(122, 17)
        Me.Label228.TabIndex = 10
        Me.Label228.Text = "Primary Location :"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(81, 205)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(53, 17)
        Me.Label229.TabIndex = 9
        Me.Label229.Text = "Name :"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(81, 180)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(66, 17)
        Me.Label230.TabIndex = 8
        Me.Label230.Text = "Number :"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(47, 160)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(323, 17)
        Me.Label231.TabIndex = 7
        Me.Label231.Text = "Apartment/Complex/Mobile Home Park Information"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(81, 130)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(126, 17)
        Me.Label232.TabIndex = 6
        Me.Label232.Text = "Community Name :"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(81, 105)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(95, 17)
        Me.Label233.TabIndex = 5
        Me.Label233.Text = "Street Name :"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
