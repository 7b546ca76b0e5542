Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBillingAndOCCTabs()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle128 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BRmkDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BRmkDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.BRmkDGV.Location = New System.Drawing.Point(35, 35)
        Me.BRmkDGV.Name = "BRmkDGV"
        Me.BRmkDGV.ReadOnly = True
        Me.BRmkDGV.Size = New System.Drawing.Size(939, 233)
        Me.BRmkDGV.TabIndex = 2
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridViewTextBoxColumn22.HeaderText = "Sequence #"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 91
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle84.NullValue = Nothing
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridViewTextBoxColumn23.HeaderText = "Posted Date"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 91
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridViewTextBoxColumn24.HeaderText = "Entered By"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 84
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridViewTextBoxColumn25.HeaderText = "Remarks"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 74
        '
        'Billing
        '
        Me.Billing.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Billing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Billing.Controls.Add(Me.Panel1)
        Me.Billing.Controls.Add(Me.MUsecPnl)
        Me.Billing.Controls.Add(Me.MHoldRelPnl)
        Me.Billing.Controls.Add(Me.MDraftPnl)
        Me.Billing.Controls.Add(Me.MBillPayPnl)
        Me.Billing.Controls.Add(Me.MCurChgsPnl)
        Me.Billing.Location = New System.Drawing.Point(4, 22)
        Me.Billing.Name = "Billing"
        Me.Billing.Padding = New System.Windows.Forms.Padding(3)
        Me.Billing.Size = New System.Drawing.Size(1177, 292)
        Me.Billing.TabIndex = 0
        Me.Billing.Text = "Billing"
        Me.Billing.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.MUsecsBtn)
        Me.Panel1.Controls.Add(Me.DraftsBtn)
        Me.Panel1.Controls.Add(Me.CurChrgsBtn)
        Me.Panel1.Controls.Add(Me.HoldRelBtn)
        Me.Panel1.Controls.Add(Me.HistPartPayBtn)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(168, 290)
        Me.Panel1.TabIndex = 0
        '
        'MUsecsBtn
        '
        Me.MUsecsBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MUsecsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MUsecsBtn.Location = New System.Drawing.Point(0, 0)
        Me.MUsecsBtn.Name = "MUsecsBtn"
        Me.MUsecsBtn.Size = New System.Drawing.Size(165, 25)
        Me.MUsecsBtn.TabIndex = 10
        Me.MUsecsBtn.Text = "USECs"
        Me.MUsecsBtn.UseVisualStyleBackColor = True
        '
        'DraftsBtn
        '
        Me.DraftsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DraftsBtn.Location = New System.Drawing.Point(0, 100)
        Me.DraftsBtn.Name = "DraftsBtn"
        Me.DraftsBtn.Size = New System.Drawing.Size(165, 25)
        Me.DraftsBtn.TabIndex = 9
        Me.DraftsBtn.Text = "Drafts"
        Me.DraftsBtn.UseMnemonic = False
        Me.DraftsBtn.UseVisualStyleBackColor = True
        '
        'CurChrgsBtn
        '
        Me.CurChrgsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurChrgsBtn.Location = New System.Drawing.Point(0, 50)
        Me.CurChrgsBtn.Name = "CurChrgsBtn"
        Me.CurChrgsBtn.Size = New System.Drawing.Size(165, 25)
        Me.CurChrgsBtn.TabIndex = 8
        Me.CurChrgsBtn.Text = "Current Charges"
        Me.CurChrgsBtn.UseMnemonic = False
        Me.CurChrgsBtn.UseVisualStyleBackColor = True
        '
        'HoldRelBtn
        '
        Me.HoldRelBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoldRelBtn.Location = New System.Drawing.Point(0, 75)
        Me.HoldRelBtn.Name = "HoldRelBtn"
        Me.HoldRelBtn.Size = New System.Drawing.Size(165, 25)
        Me.HoldRelBtn.TabIndex = 7
        Me.HoldRelBtn.Text = "Hold/Release"
        Me.HoldRelBtn.UseMnemonic = False
        Me.HoldRelBtn.UseVisualStyleBackColor = True
        '
        'HistPartPayBtn
        '
        Me.HistPartPayBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HistPartPayBtn.Location = New System.Drawing.Point(0, 25)
        Me.HistPartPayBtn.Name = "HistPartPayBtn"
        Me.HistPartPayBtn.Size = New System.Drawing.Size(165, 25)
        Me.HistPartPayBtn.TabIndex = 6
        Me.HistPartPayBtn.Text = "History/Part Pay/Rev/Print"
        Me.HistPartPayBtn.UseMnemonic = False
        Me.HistPartPayBtn.UseVisualStyleBackColor = True
        '
        'MUsecPnl
        '
        Me.MUsecPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MUsecPnl.Controls.Add(Me.MUsecDGV)
        Me.MUsecPnl.Controls.Add(Me.Label138)
        Me.MUsecPnl.Location = New System.Drawing.Point(168, 0)
        Me.MUsecPnl.Name = "MUsecPnl"
        Me.MUsecPnl.Size = New System.Drawing.Size(1008, 290)
        Me.MUsecPnl.TabIndex = 4
        '
        'MUsecDGV
        '
        Me.MUsecDGV.AllowUserToAddRows = False
        Me.MUsecDGV.AllowUserToDeleteRows = False
        Me.MUsecDGV.AllowUserToOrderColumns = True
        Me.MUsecDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.MUsecDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.MUsecDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.MUsecDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MUsecDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MUsec, Me.MUsecQty, Me.MUsecDesc, Me.MUsecRTbl})
        Me.MUsecDGV.Location = New System.Drawing.Point(36, 42)
        Me.MUsecDGV.Name = "MUsecDGV"
        Me.MUsecDGV.ReadOnly = True
        Me.MUsecDGV.Size = New System.Drawing.Size(661, 207)
        Me.MUsecDGV.TabIndex = 1
        '
        'MUsec
        '
        Me.MUsec.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MUsec.DefaultCellStyle = DataGridViewCellStyle87
        Me.MUsec.HeaderText = "Usec Code"
        Me.MUsec.Name = "MUsec"
        Me.MUsec.ReadOnly = True
        Me.MUsec.Width = 85
        '
        'MUsecQty
        '
        Me.MUsecQty.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MUsecQty.DefaultCellStyle = DataGridViewCellStyle88
        Me.MUsecQty.HeaderText = "Qty"
        Me.MUsecQty.Name = "MUsecQty"
        Me.MUsecQty.ReadOnly = True
        Me.MUsecQty.Width = 48
        '
        'MUsecDesc
        '
        Me.MUsecDesc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MUsecDesc.DefaultCellStyle = DataGridViewCellStyle89
        Me.MUsecDesc.HeaderText = "Description"
        Me.MUsecDesc.Name = "MUsecDesc"
        Me.MUsecDesc.ReadOnly = True
        Me.MUsecDesc.Width = 85
        '
        'MUsecRTbl
        '
        Me.MUsecRTbl.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MUsecRTbl.DefaultCellStyle = DataGridViewCellStyle90
        Me.MUsecRTbl.HeaderText = "Rate Table"
        Me.MUsecRTbl.Name = "MUsecRTbl"
        Me.MUsecRTbl.ReadOnly = True
        Me.MUsecRTbl.Width = 85
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(955, 5)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(37, 13)
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Usecs"
        '
        'MHoldRelPnl
        '
        Me.MHoldRelPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MHoldRelPnl.Controls.Add(Me.Label93)
        Me.MHoldRelPnl.Location = New System.Drawing.Point(168, 0)
        Me.MHoldRelPnl.Name = "MHoldRelPnl"
        Me.MHoldRelPnl.Size = New System.Drawing.Size(1008, 290)
        Me.MHoldRelPnl.TabIndex = 5
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(952, 4)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(50, 13)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Hold/Rel"
        '
        'MDraftPnl
        '
        Me.MDraftPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MDraftPnl.Controls.Add(Me.Label95)
        Me.MDraftPnl.Location = New System.Drawing.Point(168, 0)
        Me.MDraftPnl.Name = "MDraftPnl"
        Me.MDraftPnl.Size = New System.Drawing.Size(1008, 290)
        Me.MDraftPnl.TabIndex = 3
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(955, 5)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(35, 13)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Drafts"
        '
        'MBillPayPnl
        '
        Me.MBillPayPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MBillPayPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MBillPayPnl.Controls.Add(Me.PPayAmt)
        Me.MBillPayPnl.Controls.Add(Me.Label12)
        Me.MBillPayPnl.Controls.Add(Me.Label11)
        Me.MBillPayPnl.Controls.Add(Me.Label66)
        Me.MBillPayPnl.Controls.Add(Me.PayHistDGV)
        Me.MBillPayPnl.Location = New System.Drawing.Point(168, 0)
        Me.MBillPayPnl.Name = "MBillPayPnl"
        Me.MBillPayPnl.Size = New System.Drawing.Size(1008, 290)
        Me.MBillPayPnl.TabIndex = 1
        '
        'PPayAmt
        '
        Me.PPayAmt.BackColor = System.Drawing.SystemColors.Info
        Me.PPayAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PPayAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPayAmt.Location = New System.Drawing.Point(174, 10)
        Me.PPayAmt.Name = "PPayAmt"
        Me.PPayAmt.Size = New System.Drawing.Size(135, 23)
        Me.PPayAmt.TabIndex = 4
        Me.PPayAmt.Text = "PPayAmt"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(588, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(397, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Collection Types (C) :  2 = Depository, 3 = Checks in the Mail, 4 = Over the Count" & _
            "er"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(593, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(281, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Payment Types (P) :  1 = Cash, 2 = Check, 3 = Credit Card"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(4, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(167, 17)
        Me.Label66.TabIndex = 3
        Me.Label66.Text = "Partial Payment Amount :"
        '
        'PayHistDGV
        '
        Me.PayHistDGV.AllowUserToAddRows = False
        Me.PayHistDGV.AllowUserToDeleteRows = False
        Me.PayHistDGV.AllowUserToOrderColumns = True
        Me.PayHistDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.PayHistDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PayHistDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TransType, Me.CHECKNBR, Me.TOTLSERV, Me.PAYAMNT1, Me.PAIDDATE, Me.CASHTIME, Me.CASHREPI, Me.COLLTYPE, Me.PMTTYPE})
        Me.PayHistDGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.PayHistDGV.Location = New System.Drawing.Point(23, 50)
        Me.PayHistDGV.MultiSelect = False
        Me.PayHistDGV.Name = "PayHistDGV"
        Me.PayHistDGV.ReadOnly = True
        Me.PayHistDGV.RowHeadersVisible = False
        Me.PayHistDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PayHistDGV.Size = New System.Drawing.Size(955, 231)
        Me.PayHistDGV.TabIndex = 0
        '
        'TransType
        '
        Me.TransType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle91.BackColor = System.Drawing.SystemColors.Info
        Me.TransType.DefaultCellStyle = DataGridViewCellStyle91
        Me.TransType.HeaderText = "Transaction"
        Me.TransType.Name = "TransType"
        Me.TransType.ReadOnly = True
        Me.TransType.Width = 88
        '
        'CHECKNBR
        '
        Me.CHECKNBR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle92.BackColor = System.Drawing.SystemColors.Info
        Me.CHECKNBR.DefaultCellStyle = DataGridViewCellStyle92
        Me.CHECKNBR.HeaderText = "Transaction Type"
        Me.CHECKNBR.Name = "CHECKNBR"
        Me.CHECKNBR.ReadOnly = True
        Me.CHECKNBR.Width = 106
        '
        'TOTLSERV
        '
        Me.TOTLSERV.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle93.Format = "C2"
        DataGridViewCellStyle93.NullValue = "0"
        Me.TOTLSERV.DefaultCellStyle = DataGridViewCellStyle93
        Me.TOTLSERV.HeaderText = "Bill Amount"
        Me.TOTLSERV.Name = "TOTLSERV"
        Me.TOTLSERV.ReadOnly = True
        Me.TOTLSERV.Width = 78
        '
        'PAYAMNT1
        '
        Me.PAYAMNT1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle94.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle94.Format = "C2"
        DataGridViewCellStyle94.NullValue = "0"
        Me.PAYAMNT1.DefaultCellStyle = DataGridViewCellStyle94
        Me.PAYAMNT1.HeaderText = "Amount Paid"
        Me.PAYAMNT1.Name = "PAYAMNT1"
        Me.PAYAMNT1.ReadOnly = True
        Me.PAYAMNT1.Width = 85
        '
        'PAIDDATE
        '
        Me.PAIDDATE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Info
        Me.PAIDDATE.DefaultCellStyle = DataGridViewCellStyle95
        Me.PAIDDATE.HeaderText = "Transaction Date"
        Me.PAIDDATE.Name = "PAIDDATE"
        Me.PAIDDATE.ReadOnly = True
        Me.PAIDDATE.Width = 105
        '
        'CASHTIME
        '
        Me.CASHTIME.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle96.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle96.NullValue = Nothing
        Me.CASHTIME.DefaultCellStyle = DataGridViewCellStyle96
        Me.CASHTIME.HeaderText = "Transaction Time"
        Me.CASHTIME.Name = "CASHTIME"
        Me.CASHTIME.ReadOnly = True
        Me.CASHTIME.Width = 105
        '
        'CASHREPI
        '
        Me.CASHREPI.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Info
        Me.CASHREPI.DefaultCellStyle = DataGridViewCellStyle97
        Me.CASHREPI.HeaderText = "Cashier"
        Me.CASHREPI.Name = "CASHREPI"
        Me.CASHREPI.ReadOnly = True
        Me.CASHREPI.Width = 67
        '
        'COLLTYPE
        '
        Me.COLLTYPE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Info
        Me.COLLTYPE.DefaultCellStyle = DataGridViewCellStyle98
        Me.COLLTYPE.HeaderText = "C"
        Me.COLLTYPE.Name = "COLLTYPE"
        Me.COLLTYPE.ReadOnly = True
        Me.COLLTYPE.Width = 39
        '
        'PMTTYPE
        '
        Me.PMTTYPE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle99.BackColor = System.Drawing.SystemColors.Info
        Me.PMTTYPE.DefaultCellStyle = DataGridViewCellStyle99
        Me.PMTTYPE.HeaderText = "P"
        Me.PMTTYPE.Name = "PMTTYPE"
        Me.PMTTYPE.ReadOnly = True
        Me.PMTTYPE.Width = 39
        '
        'MCurChgsPnl
        '
        Me.MCurChgsPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MCurChgsPnl.Controls.Add(Me.CustTax5)
        Me.MCurChgsPnl.Controls.Add(Me.Label94)
        Me.MCurChgsPnl.Controls.Add(Me.MCurChgsDGV)
        Me.MCurChgsPnl.Controls.Add(Me.CustTax4)
        Me.MCurChgsPnl.Controls.Add(Me.CustTax1)
        Me.MCurChgsPnl.Controls.Add(Me.TaxDesc5)
        Me.MCurChgsPnl.Controls.Add(Me.CustTax2)
        Me.MCurChgsPnl.Controls.Add(Me.CustTax3)
        Me.MCurChgsPnl.Controls.Add(Me.TaxDesc4)
        Me.MCurChgsPnl.Controls.Add(Me.Label157)
        Me.MCurChgsPnl.Controls.Add(Me.TaxDesc1)
        Me.MCurChgsPnl.Controls.Add(Me.TaxDesc3)
        Me.MCurChgsPnl.Controls.Add(Me.TaxDesc2)
        Me.MCurChgsPnl.Location = New System.Drawing.Point(168, 0)
        Me.MCurChgsPnl.Name = "MCurChgsPnl"
        Me.MCurChgsPnl.Size = New System.Drawing.Size(1008, 290)
        Me.MCurChgsPnl.TabIndex = 2
        '
        'CustTax5
        '
        Me.CustTax5.BackColor = System.Drawing.SystemColors.Info
        Me.CustTax5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustTax5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustTax5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CustTax5.Location = New System.Drawing.Point(196, 226)
        Me.CustTax5.Name = "CustTax5"
        Me.CustTax5.Size = New System.Drawing.Size(44, 23)
        Me.CustTax5.TabIndex = 12
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(950, 4)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(50, 13)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "Cur Chgs"
        '
        'MCurChgsDGV
        '
        Me.MCurChgsDGV.AllowUserToAddRows = False
        Me.MCurChgsDGV.AllowUserToDeleteRows = False
        Me.MCurChgsDGV.AllowUserToOrderColumns = True
        Me.MCurChgsDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.MCurChgsDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.MCurChgsDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.MCurChgsDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MCurChgsDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CCDesc, Me.CCCityTax, Me.CCStTAx, Me.CCFedTax, Me.CCAmt})
        Me.MCurChgsDGV.Location = New System.Drawing.Point(275, 67)
        Me.MCurChgsDGV.Name = "MCurChgsDGV"
        Me.MCurChgsDGV.Size = New System.Drawing.Size(701, 191)
        Me.MCurChgsDGV.TabIndex = 0
        '
        'CCDesc
        '
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCDesc.DefaultCellStyle = DataGridViewCellStyle100
        Me.CCDesc.HeaderText = "Description"
        Me.CCDesc.Name = "CCDesc"
        Me.CCDesc.Width = 85
        '
        'CCCityTax
        '
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCCityTax.DefaultCellStyle = DataGridViewCellStyle101
        Me.CCCityTax.HeaderText = "City Tax"
        Me.CCCityTax.Name = "CCCityTax"
        Me.CCCityTax.Width = 65
        '
        'CCStTAx
        '
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCStTAx.DefaultCellStyle = DataGridViewCellStyle102
        Me.CCStTAx.HeaderText = "State Tax"
        Me.CCStTAx.Name = "CCStTAx"
        Me.CCStTAx.Width = 72
        '
        'CCFedTax
        '
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCFedTax.DefaultCellStyle = DataGridViewCellStyle103
        Me.CCFedTax.HeaderText = "Fed Tax"
        Me.CCFedTax.Name = "CCFedTax"
        Me.CCFedTax.Width = 50
        '
        'CCAmt
        '
        DataGridViewCellStyle104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCAmt.DefaultCellStyle = DataGridViewCellStyle104
        Me.CCAmt.HeaderText = "Charge       (Including Tax)"
        Me.CCAmt.Name = "CCAmt"
        Me.CCAmt.Width = 124
        '
        'CustTax4
        '
        Me.CustTax4.BackColor = System.Drawing.SystemColors.Info
        Me.CustTax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustTax4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustTax4.Location = New System.Drawing.Point(196, 186)
        Me.CustTax4.Name = "CustTax4"
        Me.CustTax4.Size = New System.Drawing.Size(44, 23)
        Me.CustTax4.TabIndex = 11
        '
        'CustTax1
        '
        Me.CustTax1.BackColor = System.Drawing.SystemColors.Info
        Me.CustTax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustTax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustTax1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CustTax1.Location = New System.Drawing.Point(196, 67)
        Me.CustTax1.Name = "CustTax1"
        Me.CustTax1.Size = New System.Drawing.Size(44, 23)
        Me.CustTax1.TabIndex = 8
        '
        'TaxDesc5
        '
        Me.TaxDesc5.AutoSize = True
        Me.TaxDesc5.Location = New System.Drawing.Point(22, 236)
        Me.TaxDesc5.Name = "TaxDesc5"
        Me.TaxDesc5.Size = New System.Drawing.Size(56, 13)
        Me.TaxDesc5.TabIndex = 7
        Me.TaxDesc5.Text = "TaxDesc5"
        '
        'CustTax2
        '
        Me.CustTax2.BackColor = System.Drawing.SystemColors.Info
        Me.CustTax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustTax2.Location = New System.Drawing.Point(196, 105)
        Me.CustTax2.Name = "CustTax2"
        Me.CustTax2.Size = New System.Drawing.Size(44, 23)
        Me.CustTax2.TabIndex = 9
        '
        'CustTax3
        '
        Me.CustTax3.BackColor = System.Drawing.SystemColors.Info
        Me.CustTax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustTax3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustTax3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CustTax3.Location = New System.Drawing.Point(196, 145)
        Me.CustTax3.Name = "CustTax3"
        Me.CustTax3.Size = New System.Drawing.Size(44, 23)
        Me.CustTax3.TabIndex = 10
        '
        'TaxDesc4
        '
        Me.TaxDesc4.AutoSize = True
        Me.TaxDesc4.Location = New System.Drawing.Point(25, 196)
        Me.TaxDesc4.Name = "TaxDesc4"
        Me.TaxDesc4.Size = New System.Drawing.Size(56, 13)
        Me.TaxDesc4.TabIndex = 6
        Me.TaxDesc4.Text = "TaxDesc4"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(22, 26)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(168, 17)
        Me.Label157.TabIndex = 2
        Me.Label157.Text = "Customer Tax Indicators :"
        '
        'TaxDesc1
        '
        Me.TaxDesc1.AutoSize = True
        Me.TaxDesc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TaxDesc1.Location = New System.Drawing.Point(25, 77)
        Me.TaxDesc1.Name = "TaxDesc1"
        Me.TaxDesc1.Size = New System.Drawing.Size(56, 13)
        Me.TaxDesc1.TabIndex = 3
        Me.TaxDesc1.Text = "TaxDesc1"
        '
        'TaxDesc3
        '
        Me.TaxDesc3.AutoSize = True
        Me.TaxDesc3.Location = New System.Drawing.Point(25, 155)
        Me.TaxDesc3.Name = "TaxDesc3"
        Me.TaxDesc3.Size = New System.Drawing.Size(56, 13)
        Me.TaxDesc3.TabIndex = 5
        Me.TaxDesc3.Text = "TaxDesc3"
        '
        'TaxDesc2
        '
        Me.TaxDesc2.AutoSize = True
        Me.TaxDesc2.Location = New System.Drawing.Point(25, 115)
        Me.TaxDesc2.Name = "TaxDesc2"
        Me.TaxDesc2.Size = New System.Drawing.Size(56, 13)
        Me.TaxDesc2.TabIndex = 4
        Me.TaxDesc2.Text = "TaxDesc2"
        '
        'OCC
        '
        Me.OCC.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OCC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OCC.Controls.Add(Me.Panel4)
        Me.OCC.Controls.Add(Me.OCCHistPnl)
        Me.OCC.Controls.Add(Me.OCCDescPnl)
        Me.OCC.Location = New System.Drawing.Point(4, 22)
        Me.OCC.Name = "OCC"
        Me.OCC.Padding = New System.Windows.Forms.Padding(3)
        Me.OCC.Size = New System.Drawing.Size(1177, 292)
        Me.OCC.TabIndex = 1
        Me.OCC.Text = "OC&C"
        Me.OCC.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.OCCDescBtn)
        Me.Panel4.Controls.Add(Me.OCCHistBtn)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(168, 290)
        Me.Panel4.TabIndex = 0
        '
        'OCCDescBtn
        '
        Me.OCCDescBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCDescBtn.Location = New System.Drawing.Point(0, 25)
        Me.OCCDescBtn.Name = "OCCDescBtn"
        Me.OCCDescBtn.Size = New System.Drawing.Size(165, 25)
        Me.OCCDescBtn.TabIndex = 5
        Me.OCCDescBtn.Text = "OC&C Descriptions"
        Me.OCCDescBtn.UseMnemonic = False
        Me.OCCDescBtn.UseVisualStyleBackColor = True
        '
        'OCCHistBtn
        '
        Me.OCCHistBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCHistBtn.Location = New System.Drawing.Point(0, 0)
        Me.OCCHistBtn.Name = "OCCHistBtn"
        Me.OCCHistBtn.Size = New System.Drawing.Size(165, 25)
        Me.OCCHistBtn.TabIndex = 4
        Me.OCCHistBtn.Text = "History / Entry"
        Me.OCCHistBtn.UseVisualStyleBackColor = True
        '
        'OCCHistPnl
        '
        Me.OCCHistPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OCCHistPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OCCHistPnl.Controls.Add(Me.GroupBox7)
        Me.OCCHistPnl.Controls.Add(Me.OCCHistDGV)
        Me.OCCHistPnl.Location = New System.Drawing.Point(168, 0)
        Me.OCCHistPnl.Name = "OCCHistPnl"
        Me.OCCHistPnl.Size = New System.Drawing.Size(1008, 290)
        Me.OCCHistPnl.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.OCCMunTaxInd)
        Me.GroupBox7.Controls.Add(Me.OCCLclTaxInd)
        Me.GroupBox7.Controls.Add(Me.OCCCtyTaxInd)
        Me.GroupBox7.Controls.Add(Me.OCCStTaxInd)
        Me.GroupBox7.Controls.Add(Me.OCCFedTxInd)
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.Label63)
        Me.GroupBox7.Controls.Add(Me.Label62)
        Me.GroupBox7.Controls.Add(Me.Label61)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.PONbr)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.LoopNbr)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.ChrgCredit)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.OCCType)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Location = New System.Drawing.Point(38, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(954, 94)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "OC&C Entry"
        '
        'OCCMunTaxInd
        '
        Me.OCCMunTaxInd.BackColor = System.Drawing.SystemColors.Info
        Me.OCCMunTaxInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OCCMunTaxInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCMunTaxInd.Location = New System.Drawing.Point(812, 63)
        Me.OCCMunTaxInd.Name = "OCCMunTaxInd"
        Me.OCCMunTaxInd.Size = New System.Drawing.Size(63, 23)
        Me.OCCMunTaxInd.TabIndex = 19
        Me.OCCMunTaxInd.Text = "OCCMunTaxInd"
        '
        'OCCLclTaxInd
        '
        Me.OCCLclTaxInd.BackColor = System.Drawing.SystemColors.Info
        Me.OCCLclTaxInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OCCLclTaxInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCLclTaxInd.Location = New System.Drawing.Point(660, 63)
        Me.OCCLclTaxInd.Name = "OCCLclTaxInd"
        Me.OCCLclTaxInd.Size = New System.Drawing.Size(63, 23)
        Me.OCCLclTaxInd.TabIndex = 18
        Me.OCCLclTaxInd.Text = "OCCLclTaxInd"
        '
        'OCCCtyTaxInd
        '
        Me.OCCCtyTaxInd.BackColor = System.Drawing.SystemColors.Info
        Me.OCCCtyTaxInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OCCCtyTaxInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCCtyTaxInd.Location = New System.Drawing.Point(483, 63)
        Me.OCCCtyTaxInd.Name = "OCCCtyTaxInd"
        Me.OCCCtyTaxInd.Size = New System.Drawing.Size(63, 23)
        Me.OCCCtyTaxInd.TabIndex = 17
        Me.OCCCtyTaxInd.Text = "CtyTaxInd"
        '
        'OCCStTaxInd
        '
        Me.OCCStTaxInd.BackColor = System.Drawing.SystemColors.Info
        Me.OCCStTaxInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OCCStTaxInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCStTaxInd.Location = New System.Drawing.Point(326, 63)
        Me.OCCStTaxInd.Name = "OCCStTaxInd"
        Me.OCCStTaxInd.Size = New System.Drawing.Size(63, 23)
        Me.OCCStTaxInd.TabIndex = 16
        Me.OCCStTaxInd.Text = "OCCStTaxInd"
        '
        'OCCFedTxInd
        '
        Me.OCCFedTxInd.BackColor = System.Drawing.SystemColors.Info
        Me.OCCFedTxInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OCCFedTxInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCFedTxInd.Location = New System.Drawing.Point(198, 63)
        Me.OCCFedTxInd.Name = "OCCFedTxInd"
        Me.OCCFedTxInd.Size = New System.Drawing.Size(63, 23)
        Me.OCCFedTxInd.TabIndex = 15
        Me.OCCFedTxInd.Text = "OCCFedTxInd"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(735, 66)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(75, 17)
        Me.Label65.TabIndex = 14
        Me.Label65.Text = "Municipal :"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(562, 66)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(96, 17)
        Me.Label64.TabIndex = 13
        Me.Label64.Text = "Local Option :"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(404, 66)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(77, 17)
        Me.Label63.TabIndex = 12
        Me.Label63.Text = "City Local :"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(275, 66)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(49, 17)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "State :"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(132, 66)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 17)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "Federal :"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(64, 45)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(131, 17)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "Taxable Indicators :"
        '
        'PONbr
        '
        Me.PONbr.BackColor = System.Drawing.SystemColors.Info
        Me.PONbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PONbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PONbr.Location = New System.Drawing.Point(855, 12)
        Me.PONbr.Name = "PONbr"
        Me.PONbr.Size = New System.Drawing.Size(90, 23)
        Me.PONbr.TabIndex = 8
        Me.PONbr.Text = "PONbr"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(758, 15)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(94, 17)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "P O Number :"
        '
        'LoopNbr
        '
        Me.LoopNbr.BackColor = System.Drawing.SystemColors.Info
        Me.LoopNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoopNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopNbr.Location = New System.Drawing.Point(653, 12)
        Me.LoopNbr.Name = "LoopNbr"
        Me.LoopNbr.Size = New System.Drawing.Size(90, 23)
        Me.LoopNbr.TabIndex = 6
        Me.LoopNbr.Text = "LoopNbr"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(550, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 17)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Loop Number :"
        '
        'ChrgCredit
        '
        Me.ChrgCredit.BackColor = System.Drawing.SystemColors.Info
        Me.ChrgCredit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChrgCredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChrgCredit.Location = New System.Drawing.Point(446, 12)
        Me.ChrgCredit.Name = "ChrgCredit"
        Me.ChrgCredit.Size = New System.Drawing.Size(90, 23)
        Me.ChrgCredit.TabIndex = 4
        Me.ChrgCredit.Text = "ChrgCredit"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(275, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(169, 17)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Charge/Credit (less Tax) :"
        '
        'OCCType
        '
        Me.OCCType.BackColor = System.Drawing.SystemColors.Info
        Me.OCCType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OCCType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCCType.Location = New System.Drawing.Point(174, 12)
        Me.OCCType.Name = "OCCType"
        Me.OCCType.Size = New System.Drawing.Size(90, 23)
        Me.OCCType.TabIndex = 2
        Me.OCCType.Text = "OCCType"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(82, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 17)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "OC&C Type :"
        Me.Label22.UseMnemonic = False
        '
        'OCCHistDGV
        '
        Me.OCCHistDGV.AllowUserToAddRows = False
        Me.OCCHistDGV.AllowUserToDeleteRows = False
        Me.OCCHistDGV.AllowUserToOrderColumns = True
        Me.OCCHistDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.OCCHistDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OCCHistDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OTHEDESC, Me.WORKDATE, Me.BATCHNO, Me.COSRNMBR, Me.OTHRAMNT})
        Me.OCCHistDGV.Location = New System.Drawing.Point(38, 111)
        Me.OCCHistDGV.Name = "OCCHistDGV"
        Me.OCCHistDGV.ReadOnly = True
        Me.OCCHistDGV.Size = New System.Drawing.Size(955, 169)
        Me.OCCHistDGV.TabIndex = 0
        '
        'OTHEDESC
        '
        Me.OTHEDESC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Info
        Me.OTHEDESC.DefaultCellStyle = DataGridViewCellStyle105
        Me.OTHEDESC.HeaderText = "OC&C Description"
        Me.OTHEDESC.Name = "OTHEDESC"
        Me.OTHEDESC.ReadOnly = True
        Me.OTHEDESC.Width = 106
        '
        'WORKDATE
        '
        Me.WORKDATE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle106.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle106.NullValue = Nothing
        Me.WORKDATE.DefaultCellStyle = DataGridViewCellStyle106
        Me.WORKDATE.HeaderText = "Date"
        Me.WORKDATE.Name = "WORKDATE"
        Me.WORKDATE.ReadOnly = True
        Me.WORKDATE.Width = 55
        '
        'BATCHNO
        '
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Info
        Me.BATCHNO.DefaultCellStyle = DataGridViewCellStyle107
        Me.BATCHNO.HeaderText = "Worked #"
        Me.BATCHNO.Name = "BATCHNO"
        Me.BATCHNO.ReadOnly = True
        '
        'COSRNMBR
        '
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Info
        Me.COSRNMBR.DefaultCellStyle = DataGridViewCellStyle108
        Me.COSRNMBR.HeaderText = "Service Rep"
        Me.COSRNMBR.Name = "COSRNMBR"
        Me.COSRNMBR.ReadOnly = True
        '
        'OTHRAMNT
        '
        Me.OTHRAMNT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle109.Format = "C2"
        DataGridViewCellStyle109.NullValue = Nothing
        Me.OTHRAMNT.DefaultCellStyle = DataGridViewCellStyle109
        Me.OTHRAMNT.HeaderText = "Billed Amount (Including Tax)"
        Me.OTHRAMNT.Name = "OTHRAMNT"
        Me.OTHRAMNT.ReadOnly = True
        Me.OTHRAMNT.Width = 135
        '
        'OCCDescPnl
        '
        Me.OCCDescPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OCCDescPnl.Controls.Add(Me.OCCDescDGV)
        Me.OCCDescPnl.Controls.Add(Me.Label54)
        Me.OCCDescPnl.Location = New System.Drawing.Point(168, 0)
        Me.OCCDescPnl.Name = "OCCDescPnl"
        Me.OCCDescPnl.Size = New System.Drawing.Size(1008, 290)
        Me.OCCDescPnl.TabIndex = 2
        '
        'OCCDescDGV
        '
        Me.OCCDescDGV.AllowUserToAddRows = False
        Me.OCCDescDGV.AllowUserToDeleteRows = False
        Me.OCCDescDGV.AllowUserToOrderColumns = True
        Me.OCCDescDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.OCCDescDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OCCDescDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OCCDspType, Me.OCCDspAcct, Me.OCCDESC})
        Me.OCCDescDGV.Location = New System.Drawing.Point(65, 40)
        Me.OCCDescDGV.Name = "OCCDescDGV"
        Me.OCCDescDGV.ReadOnly = True
        Me.OCCDescDGV.Size = New System.Drawing.Size(784, 215)
        Me.OCCDescDGV.TabIndex = 1
        '
        'OCCDspType
        '
        Me.OCCDspType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle110.BackColor = System.Drawing.SystemColors.Info
        Me.OCCDspType.DefaultCellStyle = DataGridViewCellStyle110
        Me.OCCDspType.HeaderText = "OC&C Type"
        Me.OCCDspType.Name = "OCCDspType"
        Me.OCCDspType.ReadOnly = True
        Me.OCCDspType.Width = 80
        '
        'OCCDspAcct
        '
        Me.OCCDspAcct.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle127.BackColor = System.Drawing.SystemColors.Info
        Me.OCCDspAcct.DefaultCellStyle = DataGridViewCellStyle127
        Me.OCCDspAcct.HeaderText = "OC&C Account Code"
        Me.OCCDspAcct.Name = "OCCDspAcct"
        Me.OCCDspAcct.ReadOnly = True
        Me.OCCDspAcct.Width = 120
        '
        'OCCDESC
        '
        Me.OCCDESC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle128.BackColor = System.Drawing.SystemColors.Info
        Me.OCCDESC.DefaultCellStyle = DataGridViewCellStyle128
        Me.OCCDESC.HeaderText = "OC&C Description"
        Me.OCCDESC.Name = "OCCDESC"
        Me.OCCDESC.ReadOnly = True
        Me.OCCDESC.Width = 106
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(944, 4)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "OCC Desc"
        '
        'General
        '
        Me.General.BackColor = System.Drawing.Color.LightSteelBlue
        Me.General.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.General.Controls.Add(Me.Panel6)
        Me.General.Controls.Add(Me.DirPanel)
        Me.General.Controls.Add(Me.LocPanel)
        Me.General.Controls.Add(Me.EBPPPanel)
        Me.General.Controls.Add(Me.EmpPanel)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Size = New System.Drawing.Size(1177, 292)
        Me.General.TabIndex = 4
        Me.General.Text = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.EBPPValBtn)
        Me.Panel6.Controls.Add(Me.LocBtn)
        Me.Panel6.Controls.Add(Me.EmpBtn)
        Me.Panel6.Controls.Add(Me.DirBtn)
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(168, 290)
        Me.Panel6.TabIndex = 0
        '
        'EBPPValBtn
        '
        Me.EBPPValBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPValBtn.Location = New System.Drawing.Point(0, 75)
        Me.EBPPValBtn.Name = "EBPPValBtn"
        Me.EBPPValBtn.Size = New System.Drawing.Size(165, 25)
        Me.EBPPValBtn.TabIndex = 10
        Me.EBPPValBtn.Text = "EBPP Validation"
        Me.EBPPValBtn.UseVisualStyleBackColor = True
        '
        'LocBtn
        '
        Me.LocBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBtn.Location = New System.Drawing.Point(0, 50)
    End Sub
End Class
