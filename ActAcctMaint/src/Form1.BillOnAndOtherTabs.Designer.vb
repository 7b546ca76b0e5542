Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBillOnAndOtherTabs()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'EmpPhone
        Me.EmpPhone.Name = "EmpPhone"
        Me.EmpPhone.Size = New System.Drawing.Size(160, 23)
        Me.EmpPhone.TabIndex = 8
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(15, 100)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(157, 17)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "Business Telephone # :"
        'EmpPos
        Me.EmpPos.BackColor = System.Drawing.SystemColors.Info
        Me.EmpPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpPos.Location = New System.Drawing.Point(175, 75)
        Me.EmpPos.Name = "EmpPos"
        Me.EmpPos.Size = New System.Drawing.Size(160, 23)
        Me.EmpPos.TabIndex = 6
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(15, 75)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(66, 17)
        Me.Label71.TabIndex = 5
        Me.Label71.Text = "Position :"
        'EmployDate
        Me.EmployDate.BackColor = System.Drawing.SystemColors.Info
        Me.EmployDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmployDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployDate.Location = New System.Drawing.Point(175, 50)
        Me.EmployDate.Name = "EmployDate"
        Me.EmployDate.Size = New System.Drawing.Size(160, 23)
        Me.EmployDate.TabIndex = 4
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(15, 50)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(127, 17)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "Employment Date :"
        'Employer
        Me.Employer.BackColor = System.Drawing.SystemColors.Info
        Me.Employer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Employer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Employer.Location = New System.Drawing.Point(175, 25)
        Me.Employer.Name = "Employer"
        Me.Employer.Size = New System.Drawing.Size(300, 23)
        Me.Employer.TabIndex = 2
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(15, 25)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(75, 17)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Employer :"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(935, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(64, 13)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Employment"
        'BillOnTab
        Me.BillOnTab.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BillOnTab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BillOnTab.Controls.Add(Me.Panel12)
        Me.BillOnTab.Controls.Add(Me.BUsecPnl)
        Me.BillOnTab.Controls.Add(Me.BOCCHistPnl)
        Me.BillOnTab.Controls.Add(Me.BLocPnl)
        Me.BillOnTab.Location = New System.Drawing.Point(4, 22)
        Me.BillOnTab.Name = "BillOnTab"
        Me.BillOnTab.Padding = New System.Windows.Forms.Padding(3)
        Me.BillOnTab.Size = New System.Drawing.Size(1177, 292)
        Me.BillOnTab.TabIndex = 6
        Me.BillOnTab.Text = "Bill-On"
        Me.BillOnTab.UseVisualStyleBackColor = True
        'Panel12
        Me.Panel12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.BLocBtn)
        Me.Panel12.Controls.Add(Me.BOCCHistBtn)
        Me.Panel12.Controls.Add(Me.BUsecBtn)
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(168, 290)
        Me.Panel12.TabIndex = 1
        'BLocBtn
        Me.BLocBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocBtn.Location = New System.Drawing.Point(0, 50)
        Me.BLocBtn.Name = "BLocBtn"
        Me.BLocBtn.Size = New System.Drawing.Size(165, 25)
        Me.BLocBtn.TabIndex = 7
        Me.BLocBtn.Text = "Location Information"
        Me.BLocBtn.UseVisualStyleBackColor = True
        'BOCCHistBtn
        Me.BOCCHistBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BOCCHistBtn.Location = New System.Drawing.Point(0, 25)
        Me.BOCCHistBtn.Name = "BOCCHistBtn"
        Me.BOCCHistBtn.Size = New System.Drawing.Size(165, 25)
        Me.BOCCHistBtn.TabIndex = 6
        Me.BOCCHistBtn.Text = "OC&C History"
        Me.BOCCHistBtn.UseVisualStyleBackColor = True
        'BUsecBtn
        Me.BUsecBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BUsecBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BUsecBtn.Location = New System.Drawing.Point(0, 0)
        Me.BUsecBtn.Name = "BUsecBtn"
        Me.BUsecBtn.Size = New System.Drawing.Size(165, 25)
        Me.BUsecBtn.TabIndex = 5
        Me.BUsecBtn.Text = "USECs"
        Me.BUsecBtn.UseVisualStyleBackColor = True
        'BUsecPnl
        Me.BUsecPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BUsecPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BUsecPnl.Controls.Add(Me.BadNbrSw1)
        Me.BUsecPnl.Controls.Add(Me.Label156)
        Me.BUsecPnl.Controls.Add(Me.BTelNbr)
        Me.BUsecPnl.Controls.Add(Me.BUsecDGV)
        Me.BUsecPnl.Controls.Add(Me.Label144)
        Me.BUsecPnl.Location = New System.Drawing.Point(168, 0)
        Me.BUsecPnl.Name = "BUsecPnl"
        Me.BUsecPnl.Size = New System.Drawing.Size(1008, 290)
        Me.BUsecPnl.TabIndex = 4
        'BadNbrSw1
        Me.BadNbrSw1.AutoSize = True
        Me.BadNbrSw1.BackColor = System.Drawing.Color.Red
        Me.BadNbrSw1.Location = New System.Drawing.Point(317, 12)
        Me.BadNbrSw1.Name = "BadNbrSw1"
        Me.BadNbrSw1.Size = New System.Drawing.Size(97, 13)
        Me.BadNbrSw1.TabIndex = 32
        Me.BadNbrSw1.Text = "Missing Information"
        Me.BadNbrSw1.Visible = False
        'Label156
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(33, 9)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(137, 13)
        Me.Label156.TabIndex = 10
        Me.Label156.Text = "Bill-On Telephone Number :"
        'BTelNbr
        Me.BTelNbr.BackColor = System.Drawing.SystemColors.Menu
        Me.BTelNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTelNbr.Location = New System.Drawing.Point(176, 7)
        Me.BTelNbr.MaxLength = 10
        Me.BTelNbr.Name = "BTelNbr"
        Me.BTelNbr.Size = New System.Drawing.Size(120, 20)
        Me.BTelNbr.TabIndex = 3
        'BUsecDGV
        Me.BUsecDGV.AllowUserToAddRows = False
        Me.BUsecDGV.AllowUserToDeleteRows = False
        Me.BUsecDGV.AllowUserToOrderColumns = True
        Me.BUsecDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.BUsecDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BUsecDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.BUsecDGV.Location = New System.Drawing.Point(36, 42)
        Me.BUsecDGV.Name = "BUsecDGV"
        Me.BUsecDGV.ReadOnly = True
        Me.BUsecDGV.Size = New System.Drawing.Size(661, 207)
        Me.BUsecDGV.TabIndex = 2
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = "Usec Code"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 85
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 48
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn7.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 85
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.HeaderText = "Rate Table"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 85
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(934, 3)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(70, 13)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Bill-On Usecs"
        'BOCCHistPnl
        Me.BOCCHistPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BOCCHistPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BOCCHistPnl.Controls.Add(Me.BOCCHistDGV)
        Me.BOCCHistPnl.Controls.Add(Me.Label143)
        Me.BOCCHistPnl.Location = New System.Drawing.Point(168, 0)
        Me.BOCCHistPnl.Name = "BOCCHistPnl"
        Me.BOCCHistPnl.Size = New System.Drawing.Size(1008, 290)
        Me.BOCCHistPnl.TabIndex = 3
        'BOCCHistDGV
        Me.BOCCHistDGV.AllowUserToAddRows = False
        Me.BOCCHistDGV.AllowUserToDeleteRows = False
        Me.BOCCHistDGV.AllowUserToOrderColumns = True
        Me.BOCCHistDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.BOCCHistDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BOCCHistDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.BOCCHistDGV.Location = New System.Drawing.Point(38, 59)
        Me.BOCCHistDGV.Name = "BOCCHistDGV"
        Me.BOCCHistDGV.ReadOnly = True
        Me.BOCCHistDGV.Size = New System.Drawing.Size(955, 199)
        Me.BOCCHistDGV.TabIndex = 1
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn9.HeaderText = "OC&C Description"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 106
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn10.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 55
        'DataGridViewTextBoxColumn11
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn11.HeaderText = "Worked #"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        'DataGridViewTextBoxColumn12
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn12.HeaderText = "Service Rep"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn13.HeaderText = "Billed Amount (Including Tax)"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 135
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(919, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(80, 13)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "BillOn OCC Hist"
        'BLocPnl
        Me.BLocPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BLocPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BLocPnl.Controls.Add(Me.BLocSec)
        Me.BLocPnl.Controls.Add(Me.BLocPrim)
        Me.BLocPnl.Controls.Add(Me.BLocAptNm)
        Me.BLocPnl.Controls.Add(Me.BLocAptNbr)
        Me.BLocPnl.Controls.Add(Me.BLocCommNm)
        Me.BLocPnl.Controls.Add(Me.BLocStNm)
        Me.BLocPnl.Controls.Add(Me.BLocStNoSuf)
        Me.BLocPnl.Controls.Add(Me.BLocStNo)
        Me.BLocPnl.Controls.Add(Me.BLocName)
        Me.BLocPnl.Controls.Add(Me.Label142)
        Me.BLocPnl.Controls.Add(Me.Label146)
        Me.BLocPnl.Controls.Add(Me.Label147)
        Me.BLocPnl.Controls.Add(Me.Label148)
        Me.BLocPnl.Controls.Add(Me.Label149)
        Me.BLocPnl.Controls.Add(Me.Label150)
        Me.BLocPnl.Controls.Add(Me.Label151)
        Me.BLocPnl.Controls.Add(Me.Label152)
        Me.BLocPnl.Controls.Add(Me.Label153)
        Me.BLocPnl.Controls.Add(Me.Label154)
        Me.BLocPnl.Controls.Add(Me.Label155)
        Me.BLocPnl.Controls.Add(Me.Label145)
        Me.BLocPnl.Location = New System.Drawing.Point(168, 0)
        Me.BLocPnl.Name = "BLocPnl"
        Me.BLocPnl.Size = New System.Drawing.Size(1008, 290)
        Me.BLocPnl.TabIndex = 5
        'BLocSec
        Me.BLocSec.BackColor = System.Drawing.SystemColors.Info
        Me.BLocSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocSec.Location = New System.Drawing.Point(249, 260)
        Me.BLocSec.Name = "BLocSec"
        Me.BLocSec.Size = New System.Drawing.Size(186, 23)
        Me.BLocSec.TabIndex = 40
        Me.BLocSec.Text = "BLocSec"
        'BLocPrim
        Me.BLocPrim.BackColor = System.Drawing.SystemColors.Info
        Me.BLocPrim.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocPrim.Location = New System.Drawing.Point(249, 235)
        Me.BLocPrim.Name = "BLocPrim"
        Me.BLocPrim.Size = New System.Drawing.Size(186, 23)
        Me.BLocPrim.TabIndex = 39
        Me.BLocPrim.Text = "BLocPrim"
        'BLocAptNm
        Me.BLocAptNm.BackColor = System.Drawing.SystemColors.Info
        Me.BLocAptNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocAptNm.Location = New System.Drawing.Point(249, 205)
        Me.BLocAptNm.Name = "BLocAptNm"
        Me.BLocAptNm.Size = New System.Drawing.Size(186, 23)
        Me.BLocAptNm.TabIndex = 38
        Me.BLocAptNm.Text = "BLocAptNm"
        'BLocAptNbr
        Me.BLocAptNbr.BackColor = System.Drawing.SystemColors.Info
        Me.BLocAptNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocAptNbr.Location = New System.Drawing.Point(249, 180)
        Me.BLocAptNbr.Name = "BLocAptNbr"
        Me.BLocAptNbr.Size = New System.Drawing.Size(186, 23)
        Me.BLocAptNbr.TabIndex = 37
        Me.BLocAptNbr.Text = "BLocAptNbr"
        'BLocCommNm
        Me.BLocCommNm.BackColor = System.Drawing.SystemColors.Info
        Me.BLocCommNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocCommNm.Location = New System.Drawing.Point(249, 130)
        Me.BLocCommNm.Name = "BLocCommNm"
        Me.BLocCommNm.Size = New System.Drawing.Size(186, 23)
        Me.BLocCommNm.TabIndex = 36
        Me.BLocCommNm.Text = "BLocCommNm"
        'BLocStNm
        Me.BLocStNm.BackColor = System.Drawing.SystemColors.Info
        Me.BLocStNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocStNm.Location = New System.Drawing.Point(249, 105)
        Me.BLocStNm.Name = "BLocStNm"
        Me.BLocStNm.Size = New System.Drawing.Size(186, 23)
        Me.BLocStNm.TabIndex = 35
        Me.BLocStNm.Text = "BLocStNm"
        'BLocStNoSuf
        Me.BLocStNoSuf.BackColor = System.Drawing.SystemColors.Info
        Me.BLocStNoSuf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocStNoSuf.Location = New System.Drawing.Point(249, 80)
        Me.BLocStNoSuf.Name = "BLocStNoSuf"
        Me.BLocStNoSuf.Size = New System.Drawing.Size(186, 23)
        Me.BLocStNoSuf.TabIndex = 34
        Me.BLocStNoSuf.Text = "BLocStNoSuf"
        'BLocStNo
        Me.BLocStNo.BackColor = System.Drawing.SystemColors.Info
        Me.BLocStNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocStNo.Location = New System.Drawing.Point(249, 55)
        Me.BLocStNo.Name = "BLocStNo"
        Me.BLocStNo.Size = New System.Drawing.Size(186, 23)
        Me.BLocStNo.TabIndex = 33
        Me.BLocStNo.Text = "BLocStNo"
        'BLocName
        Me.BLocName.BackColor = System.Drawing.SystemColors.Info
        Me.BLocName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLocName.Location = New System.Drawing.Point(249, 11)
        Me.BLocName.Name = "BLocName"
        Me.BLocName.Size = New System.Drawing.Size(186, 23)
        Me.BLocName.TabIndex = 32
        Me.BLocName.Text = "BLocName"
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(47, 260)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(138, 17)
        Me.Label142.TabIndex = 31
        Me.Label142.Text = "SecondaryLocation :"
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(47, 235)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(122, 17)
        Me.Label146.TabIndex = 30
        Me.Label146.Text = "Primary Location :"
        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(81, 205)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(53, 17)
        Me.Label147.TabIndex = 29
        Me.Label147.Text = "Name :"
        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(81, 180)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(66, 17)
        Me.Label148.TabIndex = 28
        Me.Label148.Text = "Number :"
        'Label149
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(47, 160)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(323, 17)
        Me.Label149.TabIndex = 27
        Me.Label149.Text = "Apartment/Complex/Mobile Home Park Information"
        'Label150
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(81, 130)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(126, 17)
        Me.Label150.TabIndex = 26
        Me.Label150.Text = "Community Name :"
        'Label151
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(81, 105)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(95, 17)
        Me.Label151.TabIndex = 25
        Me.Label151.Text = "Street Name :"
        'Label152
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(81, 80)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(146, 17)
        Me.Label152.TabIndex = 24
        Me.Label152.Text = "Street Number Suffix :"
        'Label153
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(81, 55)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(108, 17)
        Me.Label153.TabIndex = 23
        Me.Label153.Text = "Street Number :"
        'Label154
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(47, 35)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(111, 17)
        Me.Label154.TabIndex = 22
        Me.Label154.Text = "Service Address"
        'Label155
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(47, 10)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(104, 17)
        Me.Label155.TabIndex = 21
        Me.Label155.Text = "Service Name :"
        'Label145
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(946, 3)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(55, 13)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "BillOn Loc"
        'Other
        Me.Other.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Other.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Other.Controls.Add(Me.Panel11)
        Me.Other.Controls.Add(Me.Panel7)
        Me.Other.Location = New System.Drawing.Point(4, 22)
        Me.Other.Name = "Other"
        Me.Other.Size = New System.Drawing.Size(1177, 292)
        Me.Other.TabIndex = 3
        Me.Other.Text = "Other"
        Me.Other.UseVisualStyleBackColor = True
        'Panel11
        Me.Panel11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Location = New System.Drawing.Point(168, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1008, 290)
        Me.Panel11.TabIndex = 1
        'Panel7
        Me.Panel7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(168, 290)
        Me.Panel7.TabIndex = 0
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(501, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(244, 20)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Subscriber Account Maintenance"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 17)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Previous Bill .................."
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 107)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 17)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Payments ...................... +"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(9, 132)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(173, 17)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Adjustments .................. +"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(9, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(174, 17)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Balance Forward ........... ="
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(9, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(176, 17)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Current Charges ............ +"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(9, 207)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(174, 17)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Total Amount Due ......... ="
        'GroupBox5
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox5.Controls.Add(Me.BillCycle1)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.Label103)
        Me.GroupBox5.Controls.Add(Me.Label100)
        Me.GroupBox5.Controls.Add(Me.Label104)
        Me.GroupBox5.Controls.Add(Me.Label102)
        Me.GroupBox5.Controls.Add(Me.Label101)
        Me.GroupBox5.Controls.Add(Me.Label99)
        Me.GroupBox5.Controls.Add(Me.Label98)
        Me.GroupBox5.Controls.Add(Me.Label97)
        Me.GroupBox5.Controls.Add(Me.Label96)
        Me.GroupBox5.Controls.Add(Me.DueDate)
        Me.GroupBox5.Controls.Add(Me.BillDate)
        Me.GroupBox5.Controls.Add(Me.NetAmtDue)
        Me.GroupBox5.Controls.Add(Me.PrevBill)
        Me.GroupBox5.Controls.Add(Me.Payments)
        Me.GroupBox5.Controls.Add(Me.Adjustments)
        Me.GroupBox5.Controls.Add(Me.BalForward)
        Me.GroupBox5.Controls.Add(Me.CurCharges)
        Me.GroupBox5.Controls.Add(Me.TotAmtDue)
        Me.GroupBox5.Controls.Add(Me.PaidToDate)
        Me.GroupBox5.Controls.Add(Me.CurAmtDue)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(940, 114)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(313, 356)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Current Billing Information"
        'BillCycle1
        Me.BillCycle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BillCycle1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BillCycle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillCycle1.Location = New System.Drawing.Point(103, 28)
        Me.BillCycle1.Name = "BillCycle1"
        Me.BillCycle1.Size = New System.Drawing.Size(39, 16)
        Me.BillCycle1.TabIndex = 0
        Me.BillCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label158
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(10, 28)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(72, 17)
        Me.Label158.TabIndex = 52
        Me.Label158.Text = "Bill Cycle :"
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(273, 257)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(67, 17)
        Me.Label103.TabIndex = 51
        Me.Label103.Text = "Label103"
        'Label100
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(273, 182)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(67, 17)
        Me.Label100.TabIndex = 50
        Me.Label100.Text = "Label100"
        'Label104
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(273, 297)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(67, 17)
        Me.Label104.TabIndex = 49
        Me.Label104.Text = "Label104"
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(273, 232)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(67, 17)
        Me.Label102.TabIndex = 48
        Me.Label102.Text = "Label102"
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.ForeColor = System.Drawing.Color.Red
        Me.Label101.Location = New System.Drawing.Point(273, 207)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(67, 17)
        Me.Label101.TabIndex = 47
        Me.Label101.Text = "Label101"
        'Label99
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(273, 157)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(59, 17)
        Me.Label99.TabIndex = 46
        Me.Label99.Text = "Label99"
        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(273, 132)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(59, 17)
        Me.Label98.TabIndex = 45
        Me.Label98.Text = "Label98"
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(273, 107)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(59, 17)
        Me.Label97.TabIndex = 44
        Me.Label97.Text = "Label97"
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(273, 82)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(59, 17)
        Me.Label96.TabIndex = 43
        Me.Label96.Text = "Label96"
        'DueDate
        Me.DueDate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DueDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DueDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueDate.ForeColor = System.Drawing.Color.Red
        Me.DueDate.Location = New System.Drawing.Point(87, 334)
        Me.DueDate.Name = "DueDate"
        Me.DueDate.Size = New System.Drawing.Size(79, 13)
        Me.DueDate.TabIndex = 42
        Me.DueDate.Text = "DueDate"
        'BillDate
        Me.BillDate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BillDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BillDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillDate.Location = New System.Drawing.Point(77, 56)
        Me.BillDate.Name = "BillDate"
        Me.BillDate.Size = New System.Drawing.Size(79, 13)
        Me.BillDate.TabIndex = 41
        Me.BillDate.Text = "BillDate"
        'NetAmtDue
        Me.NetAmtDue.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.NetAmtDue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NetAmtDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetAmtDue.Location = New System.Drawing.Point(191, 297)
        Me.NetAmtDue.Name = "NetAmtDue"
        Me.NetAmtDue.Size = New System.Drawing.Size(79, 16)
        Me.NetAmtDue.TabIndex = 40
        Me.NetAmtDue.Text = "NetAmtDue"
        Me.NetAmtDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'PrevBill
        Me.PrevBill.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PrevBill.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PrevBill.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrevBill.Location = New System.Drawing.Point(191, 82)
        Me.PrevBill.Name = "PrevBill"
        Me.PrevBill.Size = New System.Drawing.Size(79, 16)
        Me.PrevBill.TabIndex = 39
        Me.PrevBill.Text = "PrevBill"
        Me.PrevBill.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Payments
        Me.Payments.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Payments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Payments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Payments.Location = New System.Drawing.Point(191, 107)
        Me.Payments.Name = "Payments"
        Me.Payments.Size = New System.Drawing.Size(79, 16)
        Me.Payments.TabIndex = 38
        Me.Payments.Text = "Payments"
        Me.Payments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Adjustments
        Me.Adjustments.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Adjustments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Adjustments.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adjustments.Location = New System.Drawing.Point(191, 132)
        Me.Adjustments.Name = "Adjustments"
        Me.Adjustments.Size = New System.Drawing.Size(79, 16)
        Me.Adjustments.TabIndex = 37
        Me.Adjustments.Text = "Adjustments"
        Me.Adjustments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'BalForward
        Me.BalForward.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BalForward.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BalForward.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalForward.Location = New System.Drawing.Point(191, 157)
        Me.BalForward.Name = "BalForward"
        Me.BalForward.Size = New System.Drawing.Size(79, 16)
        Me.BalForward.TabIndex = 36
        Me.BalForward.Text = "BalForward"
        Me.BalForward.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'CurCharges
        Me.CurCharges.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CurCharges.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurCharges.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurCharges.Location = New System.Drawing.Point(191, 182)
        Me.CurCharges.Name = "CurCharges"
        Me.CurCharges.Size = New System.Drawing.Size(79, 16)
        Me.CurCharges.TabIndex = 35
        Me.CurCharges.Text = "CurCharges"
        Me.CurCharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TotAmtDue
        Me.TotAmtDue.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TotAmtDue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotAmtDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotAmtDue.ForeColor = System.Drawing.Color.Red
        Me.TotAmtDue.Location = New System.Drawing.Point(191, 207)
        Me.TotAmtDue.Name = "TotAmtDue"
        Me.TotAmtDue.Size = New System.Drawing.Size(79, 16)
        Me.TotAmtDue.TabIndex = 34
        Me.TotAmtDue.Text = "TotAmtDue"
        Me.TotAmtDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'PaidToDate
        Me.PaidToDate.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PaidToDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PaidToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaidToDate.Location = New System.Drawing.Point(191, 232)
        Me.PaidToDate.Name = "PaidToDate"
        Me.PaidToDate.Size = New System.Drawing.Size(79, 16)
        Me.PaidToDate.TabIndex = 33
        Me.PaidToDate.Text = "PaidToDate"
        Me.PaidToDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'CurAmtDue
        Me.CurAmtDue.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CurAmtDue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurAmtDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurAmtDue.Location = New System.Drawing.Point(191, 257)
        Me.CurAmtDue.Name = "CurAmtDue"
        Me.CurAmtDue.Size = New System.Drawing.Size(79, 16)
        Me.CurAmtDue.TabIndex = 32
        Me.CurAmtDue.Text = "CurAmtDue"
        Me.CurAmtDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 297)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 17)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "Net after Adjustments ..."
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(10, 331)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 17)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "Due Date : "
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 53)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 17)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Bill Date : "
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(9, 257)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 17)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Current Amount Due ..... ="
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(9, 232)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(174, 17)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Paid to Date .................. +"
        'TodaysDate
        Me.TodaysDate.AutoSize = True
        Me.TodaysDate.BackColor = System.Drawing.Color.Transparent
        Me.TodaysDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodaysDate.Location = New System.Drawing.Point(186, 55)
        Me.TodaysDate.Name = "TodaysDate"
        Me.TodaysDate.Size = New System.Drawing.Size(85, 17)
        Me.TodaysDate.TabIndex = 24
        Me.TodaysDate.Text = "TodaysDate"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(26, 55)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(104, 17)
        Me.Label52.TabIndex = 25
        Me.Label52.Text = "Today's Date : "
        'TelNbr
        Me.TelNbr.BackColor = System.Drawing.SystemColors.Menu
        Me.TelNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelNbr.Location = New System.Drawing.Point(124, 16)
        Me.TelNbr.MaxLength = 10
        Me.TelNbr.Name = "TelNbr"
        Me.TelNbr.Size = New System.Drawing.Size(120, 20)
        Me.TelNbr.TabIndex = 1
        'CustName
        Me.CustName.BackColor = System.Drawing.SystemColors.Menu
        Me.CustName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustName.Location = New System.Drawing.Point(124, 64)
        Me.CustName.Name = "CustName"
        Me.CustName.Size = New System.Drawing.Size(250, 20)
        Me.CustName.TabIndex = 3
        'CustStNo
        Me.CustStNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustStNo.Location = New System.Drawing.Point(124, 107)
        Me.CustStNo.Name = "CustStNo"
        Me.CustStNo.Size = New System.Drawing.Size(84, 20)
        Me.CustStNo.TabIndex = 4
        'CustStNm
        Me.CustStNm.BackColor = System.Drawing.SystemColors.Menu
        Me.CustStNm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustStNm.Location = New System.Drawing.Point(207, 107)
    End Sub
#End Region
End Class
