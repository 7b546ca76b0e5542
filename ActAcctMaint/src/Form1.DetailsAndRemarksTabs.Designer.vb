Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeDetailsAndRemarksTabs()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DIRCSTNM
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Info
        Me.DIRCSTNM.DefaultCellStyle = DataGridViewCellStyle4
        Me.DIRCSTNM.HeaderText = "Street Name"
        Me.DIRCSTNM.Name = "DIRCSTNM"
        Me.DIRCSTNM.ReadOnly = True
        Me.DIRCSTNM.Width = 84
        '
        'ACCOUNT_NUMBER
        '
        Me.ACCOUNT_NUMBER.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Info
        Me.ACCOUNT_NUMBER.DefaultCellStyle = DataGridViewCellStyle5
        Me.ACCOUNT_NUMBER.HeaderText = "Account Number"
        Me.ACCOUNT_NUMBER.Name = "ACCOUNT_NUMBER"
        Me.ACCOUNT_NUMBER.ReadOnly = True
        Me.ACCOUNT_NUMBER.Width = 103
        '
        'MstrAcct
        '
        Me.MstrAcct.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.MstrAcct.DefaultCellStyle = DataGridViewCellStyle1
        Me.MstrAcct.HeaderText = "Master Account"
        Me.MstrAcct.Name = "MstrAcct"
        Me.MstrAcct.ReadOnly = True
        Me.MstrAcct.Width = 5
        '
        'CUSTTELNBR
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.Format = "(999) 999-9999"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CUSTTELNBR.DefaultCellStyle = DataGridViewCellStyle2
        Me.CUSTTELNBR.HeaderText = "Telephone Number"
        Me.CUSTTELNBR.Name = "CUSTTELNBR"
        Me.CUSTTELNBR.ReadOnly = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox3.Controls.Add(Me.TabControl1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 482)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1241, 342)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Services Options and Details"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Details)
        Me.TabControl1.Controls.Add(Me.Remarks)
        Me.TabControl1.Controls.Add(Me.Billing)
        Me.TabControl1.Controls.Add(Me.OCC)
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.BillOnTab)
        Me.TabControl1.Controls.Add(Me.Other)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(11, 18)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1185, 318)
        Me.TabControl1.TabIndex = 0
        '
        'Details
        '
        Me.Details.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Details.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Details.Controls.Add(Me.Panel3)
        Me.Details.Location = New System.Drawing.Point(4, 22)
        Me.Details.Name = "Details"
        Me.Details.Size = New System.Drawing.Size(1177, 292)
        Me.Details.TabIndex = 5
        Me.Details.Text = "Details"
        Me.Details.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label139)
        Me.Panel3.Controls.Add(Me.CCDraft)
        Me.Panel3.Controls.Add(Me.Label109)
        Me.Panel3.Controls.Add(Me.IntraLtIndc)
        Me.Panel3.Controls.Add(Me.InterLtIndc)
        Me.Panel3.Controls.Add(Me.EstmToll)
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.PPayInd)
        Me.Panel3.Controls.Add(Me.BankDesc)
        Me.Panel3.Controls.Add(Me.CapitalCr)
        Me.Panel3.Controls.Add(Me.UncollIndc)
        Me.Panel3.Controls.Add(Me.IntraPicDate)
        Me.Panel3.Controls.Add(Me.IntraPic)
        Me.Panel3.Controls.Add(Me.InterPicDate)
        Me.Panel3.Controls.Add(Me.InterPic)
        Me.Panel3.Controls.Add(Me.TelMktg)
        Me.Panel3.Controls.Add(Me.InsideWrMaint)
        Me.Panel3.Controls.Add(Me.TaxDist)
        Me.Panel3.Controls.Add(Me.OfficialNbr)
        Me.Panel3.Controls.Add(Me.ServType)
        Me.Panel3.Controls.Add(Me.LineStat)
        Me.Panel3.Controls.Add(Me.BillCycle)
        Me.Panel3.Controls.Add(Me.Directories)
        Me.Panel3.Controls.Add(Me.BnkDrft)
        Me.Panel3.Controls.Add(Me.BNSCode)
        Me.Panel3.Controls.Add(Me.CrClass)
        Me.Panel3.Controls.Add(Me.OrigSvcDate)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.GroupBox6)
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.Label43)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.CAMInfoPnl)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1176, 290)
        Me.Panel3.TabIndex = 0
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(1129, 4)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(39, 13)
        Me.Label139.TabIndex = 50
        Me.Label139.Text = "Details"
        '
        'CCDraft
        '
        Me.CCDraft.BackColor = System.Drawing.SystemColors.Info
        Me.CCDraft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CCDraft.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCDraft.Location = New System.Drawing.Point(655, 226)
        Me.CCDraft.Name = "CCDraft"
        Me.CCDraft.Size = New System.Drawing.Size(63, 23)
        Me.CCDraft.TabIndex = 49
        Me.CCDraft.Text = "CCDraft"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(531, 226)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(126, 17)
        Me.Label109.TabIndex = 48
        Me.Label109.Text = "Credit Card Draft : "
        '
        'IntraLtIndc
        '
        Me.IntraLtIndc.BackColor = System.Drawing.SystemColors.Info
        Me.IntraLtIndc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntraLtIndc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntraLtIndc.Location = New System.Drawing.Point(688, 106)
        Me.IntraLtIndc.Name = "IntraLtIndc"
        Me.IntraLtIndc.Size = New System.Drawing.Size(32, 23)
        Me.IntraLtIndc.TabIndex = 47
        Me.IntraLtIndc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InterLtIndc
        '
        Me.InterLtIndc.BackColor = System.Drawing.SystemColors.Info
        Me.InterLtIndc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterLtIndc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterLtIndc.Location = New System.Drawing.Point(688, 76)
        Me.InterLtIndc.Name = "InterLtIndc"
        Me.InterLtIndc.Size = New System.Drawing.Size(32, 23)
        Me.InterLtIndc.TabIndex = 46
        Me.InterLtIndc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EstmToll
        '
        Me.EstmToll.BackColor = System.Drawing.SystemColors.Info
        Me.EstmToll.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EstmToll.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstmToll.Location = New System.Drawing.Point(443, 136)
        Me.EstmToll.Name = "EstmToll"
        Me.EstmToll.Size = New System.Drawing.Size(63, 23)
        Me.EstmToll.TabIndex = 45
        Me.EstmToll.Text = "EstmToll"
        Me.EstmToll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(337, 136)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(105, 17)
        Me.Label105.TabIndex = 44
        Me.Label105.Text = "Estimated Toll :"
        '
        'PPayInd
        '
        Me.PPayInd.BackColor = System.Drawing.SystemColors.Info
        Me.PPayInd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PPayInd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPayInd.Location = New System.Drawing.Point(655, 166)
        Me.PPayInd.Name = "PPayInd"
        Me.PPayInd.Size = New System.Drawing.Size(63, 23)
        Me.PPayInd.TabIndex = 43
        Me.PPayInd.Text = "PPayInd"
        '
        'BankDesc
        '
        Me.BankDesc.BackColor = System.Drawing.SystemColors.Info
        Me.BankDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BankDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankDesc.Location = New System.Drawing.Point(443, 196)
        Me.BankDesc.Name = "BankDesc"
        Me.BankDesc.Size = New System.Drawing.Size(264, 23)
        Me.BankDesc.TabIndex = 42
        Me.BankDesc.Text = "BankDesc"
        '
        'CapitalCr
        '
        Me.CapitalCr.BackColor = System.Drawing.SystemColors.Info
        Me.CapitalCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CapitalCr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapitalCr.Location = New System.Drawing.Point(527, 255)
        Me.CapitalCr.Name = "CapitalCr"
        Me.CapitalCr.Size = New System.Drawing.Size(126, 23)
        Me.CapitalCr.TabIndex = 41
        Me.CapitalCr.Text = "CapitalCr"
        '
        'UncollIndc
        '
        Me.UncollIndc.BackColor = System.Drawing.SystemColors.Info
        Me.UncollIndc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UncollIndc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UncollIndc.Location = New System.Drawing.Point(443, 166)
        Me.UncollIndc.Name = "UncollIndc"
        Me.UncollIndc.Size = New System.Drawing.Size(126, 23)
        Me.UncollIndc.TabIndex = 40
        Me.UncollIndc.Text = "UncollIndc"
        '
        'IntraPicDate
        '
        Me.IntraPicDate.BackColor = System.Drawing.SystemColors.Info
        Me.IntraPicDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntraPicDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntraPicDate.Location = New System.Drawing.Point(580, 106)
        Me.IntraPicDate.Name = "IntraPicDate"
        Me.IntraPicDate.Size = New System.Drawing.Size(100, 23)
        Me.IntraPicDate.TabIndex = 39
        Me.IntraPicDate.Text = "IntraPicDate"
        Me.IntraPicDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IntraPic
        '
        Me.IntraPic.BackColor = System.Drawing.SystemColors.Info
        Me.IntraPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntraPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntraPic.Location = New System.Drawing.Point(443, 106)
        Me.IntraPic.Name = "IntraPic"
        Me.IntraPic.Size = New System.Drawing.Size(63, 23)
        Me.IntraPic.TabIndex = 38
        Me.IntraPic.Text = "IntraPic"
        '
        'InterPicDate
        '
        Me.InterPicDate.BackColor = System.Drawing.SystemColors.Info
        Me.InterPicDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterPicDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterPicDate.Location = New System.Drawing.Point(580, 76)
        Me.InterPicDate.Name = "InterPicDate"
        Me.InterPicDate.Size = New System.Drawing.Size(100, 23)
        Me.InterPicDate.TabIndex = 37
        Me.InterPicDate.Text = "InterPicDate"
        Me.InterPicDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InterPic
        '
        Me.InterPic.BackColor = System.Drawing.SystemColors.Info
        Me.InterPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InterPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterPic.Location = New System.Drawing.Point(443, 76)
        Me.InterPic.Name = "InterPic"
        Me.InterPic.Size = New System.Drawing.Size(63, 23)
        Me.InterPic.TabIndex = 36
        Me.InterPic.Text = "InterPic"
        '
        'TelMktg
        '
        Me.TelMktg.BackColor = System.Drawing.SystemColors.Info
        Me.TelMktg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelMktg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelMktg.Location = New System.Drawing.Point(528, 46)
        Me.TelMktg.Name = "TelMktg"
        Me.TelMktg.Size = New System.Drawing.Size(126, 23)
        Me.TelMktg.TabIndex = 35
        Me.TelMktg.Text = "TelMktg"
        '
        'InsideWrMaint
        '
        Me.InsideWrMaint.BackColor = System.Drawing.SystemColors.Info
        Me.InsideWrMaint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsideWrMaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsideWrMaint.Location = New System.Drawing.Point(527, 16)
        Me.InsideWrMaint.Name = "InsideWrMaint"
        Me.InsideWrMaint.Size = New System.Drawing.Size(126, 23)
        Me.InsideWrMaint.TabIndex = 34
        Me.InsideWrMaint.Text = "InsideWrMaint"
        '
        'TaxDist
        '
        Me.TaxDist.BackColor = System.Drawing.SystemColors.Info
        Me.TaxDist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxDist.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxDist.Location = New System.Drawing.Point(180, 255)
        Me.TaxDist.Name = "TaxDist"
        Me.TaxDist.Size = New System.Drawing.Size(126, 23)
        Me.TaxDist.TabIndex = 33
        Me.TaxDist.Text = "TaxDist"
        '
        'OfficialNbr
        '
        Me.OfficialNbr.BackColor = System.Drawing.SystemColors.Info
        Me.OfficialNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OfficialNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfficialNbr.Location = New System.Drawing.Point(180, 226)
        Me.OfficialNbr.Name = "OfficialNbr"
        Me.OfficialNbr.Size = New System.Drawing.Size(126, 23)
        Me.OfficialNbr.TabIndex = 31
        Me.OfficialNbr.Text = "OfficialNbr"
        '
        'ServType
        '
        Me.ServType.BackColor = System.Drawing.SystemColors.Info
        Me.ServType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServType.Location = New System.Drawing.Point(180, 196)
        Me.ServType.Name = "ServType"
        Me.ServType.Size = New System.Drawing.Size(126, 23)
        Me.ServType.TabIndex = 30
        Me.ServType.Text = "ServType"
        '
        'LineStat
        '
        Me.LineStat.BackColor = System.Drawing.SystemColors.Info
        Me.LineStat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LineStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineStat.Location = New System.Drawing.Point(180, 166)
        Me.LineStat.Name = "LineStat"
        Me.LineStat.Size = New System.Drawing.Size(126, 23)
        Me.LineStat.TabIndex = 29
        Me.LineStat.Text = "LineStat"
        '
        'BillCycle
        '
        Me.BillCycle.BackColor = System.Drawing.SystemColors.Info
        Me.BillCycle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BillCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BillCycle.Location = New System.Drawing.Point(180, 136)
        Me.BillCycle.Name = "BillCycle"
        Me.BillCycle.Size = New System.Drawing.Size(126, 23)
        Me.BillCycle.TabIndex = 28
        Me.BillCycle.Text = "BillCycle"
        '
        'Directories
        '
        Me.Directories.BackColor = System.Drawing.SystemColors.Info
        Me.Directories.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Directories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Directories.Location = New System.Drawing.Point(180, 106)
        Me.Directories.Name = "Directories"
        Me.Directories.Size = New System.Drawing.Size(126, 23)
        Me.Directories.TabIndex = 27
        Me.Directories.Text = "Directories"
        '
        'BnkDrft
        '
        Me.BnkDrft.BackColor = System.Drawing.SystemColors.Info
        Me.BnkDrft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BnkDrft.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BnkDrft.Location = New System.Drawing.Point(443, 226)
        Me.BnkDrft.Name = "BnkDrft"
        Me.BnkDrft.Size = New System.Drawing.Size(65, 23)
        Me.BnkDrft.TabIndex = 26
        Me.BnkDrft.Text = "BnkDrft"
        '
        'BNSCode
        '
        Me.BNSCode.BackColor = System.Drawing.SystemColors.Info
        Me.BNSCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BNSCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNSCode.Location = New System.Drawing.Point(180, 76)
        Me.BNSCode.Name = "BNSCode"
        Me.BNSCode.Size = New System.Drawing.Size(126, 23)
        Me.BNSCode.TabIndex = 25
        Me.BNSCode.Text = "BNSCode"
        '
        'CrClass
        '
        Me.CrClass.BackColor = System.Drawing.SystemColors.Info
        Me.CrClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrClass.Location = New System.Drawing.Point(180, 46)
        Me.CrClass.Name = "CrClass"
        Me.CrClass.Size = New System.Drawing.Size(126, 23)
        Me.CrClass.TabIndex = 24
        Me.CrClass.Text = "CrClass"
        '
        'OrigSvcDate
        '
        Me.OrigSvcDate.BackColor = System.Drawing.SystemColors.Info
        Me.OrigSvcDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrigSvcDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrigSvcDate.Location = New System.Drawing.Point(180, 16)
        Me.OrigSvcDate.Name = "OrigSvcDate"
        Me.OrigSvcDate.Size = New System.Drawing.Size(126, 23)
        Me.OrigSvcDate.TabIndex = 23
        Me.OrigSvcDate.Text = "OrigSvcDate"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(337, 258)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(155, 17)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "Capital Credit Account :"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TreatHist)
        Me.GroupBox6.Controls.Add(Me.TreatHdr1)
        Me.GroupBox6.Controls.Add(Me.TreatHdr2)
        Me.GroupBox6.Location = New System.Drawing.Point(737, 147)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(428, 116)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Treatment History"
        '
        'TreatHist
        '
        Me.TreatHist.AutoSize = True
        Me.TreatHist.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreatHist.Location = New System.Drawing.Point(8, 82)
        Me.TreatHist.Name = "TreatHist"
        Me.TreatHist.Size = New System.Drawing.Size(164, 21)
        Me.TreatHist.TabIndex = 2
        Me.TreatHist.Text = "Treatment Data"
        Me.TreatHist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TreatHdr1
        '
        Me.TreatHdr1.AutoSize = True
        Me.TreatHdr1.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreatHdr1.Location = New System.Drawing.Point(8, 23)
        Me.TreatHdr1.Name = "TreatHdr1"
        Me.TreatHdr1.Size = New System.Drawing.Size(208, 21)
        Me.TreatHdr1.TabIndex = 1
        Me.TreatHdr1.Text = "Treatment Header 1"
        Me.TreatHdr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TreatHdr2
        '
        Me.TreatHdr2.AutoSize = True
        Me.TreatHdr2.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreatHdr2.Location = New System.Drawing.Point(8, 53)
        Me.TreatHdr2.Name = "TreatHdr2"
        Me.TreatHdr2.Size = New System.Drawing.Size(208, 21)
        Me.TreatHdr2.TabIndex = 0
        Me.TreatHdr2.Text = "Treatment Header 2"
        Me.TreatHdr2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.IntPaidAmt)
        Me.GroupBox4.Controls.Add(Me.DepRefAmt1)
        Me.GroupBox4.Controls.Add(Me.DepRecAmt)
        Me.GroupBox4.Controls.Add(Me.DepRefDate)
        Me.GroupBox4.Controls.Add(Me.DepRecDate)
        Me.GroupBox4.Controls.Add(Me.IntAppDate)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Location = New System.Drawing.Point(737, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(428, 116)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Security Deposit Information"
        '
        'IntPaidAmt
        '
        Me.IntPaidAmt.BackColor = System.Drawing.SystemColors.Info
        Me.IntPaidAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntPaidAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntPaidAmt.Location = New System.Drawing.Point(330, 53)
        Me.IntPaidAmt.Name = "IntPaidAmt"
        Me.IntPaidAmt.Size = New System.Drawing.Size(92, 23)
        Me.IntPaidAmt.TabIndex = 38
        Me.IntPaidAmt.Text = "IntPaidAmt"
        Me.IntPaidAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepRefAmt1
        '
        Me.DepRefAmt1.BackColor = System.Drawing.SystemColors.Info
        Me.DepRefAmt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepRefAmt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepRefAmt1.Location = New System.Drawing.Point(330, 82)
        Me.DepRefAmt1.Name = "DepRefAmt1"
        Me.DepRefAmt1.Size = New System.Drawing.Size(92, 23)
        Me.DepRefAmt1.TabIndex = 39
        Me.DepRefAmt1.Text = "DepRefAmt"
        Me.DepRefAmt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepRecAmt
        '
        Me.DepRecAmt.BackColor = System.Drawing.SystemColors.Info
        Me.DepRecAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepRecAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepRecAmt.Location = New System.Drawing.Point(330, 23)
        Me.DepRecAmt.Name = "DepRecAmt"
        Me.DepRecAmt.Size = New System.Drawing.Size(92, 23)
        Me.DepRecAmt.TabIndex = 37
        Me.DepRecAmt.Text = "DepRecAmt"
        Me.DepRecAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepRefDate
        '
        Me.DepRefDate.BackColor = System.Drawing.SystemColors.Info
        Me.DepRefDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepRefDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepRefDate.Location = New System.Drawing.Point(162, 82)
        Me.DepRefDate.Name = "DepRefDate"
        Me.DepRefDate.Size = New System.Drawing.Size(92, 23)
        Me.DepRefDate.TabIndex = 36
        Me.DepRefDate.Text = "DepRefDate"
        Me.DepRefDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DepRecDate
        '
        Me.DepRecDate.BackColor = System.Drawing.SystemColors.Info
        Me.DepRecDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepRecDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepRecDate.Location = New System.Drawing.Point(162, 23)
        Me.DepRecDate.Name = "DepRecDate"
        Me.DepRecDate.Size = New System.Drawing.Size(92, 23)
        Me.DepRecDate.TabIndex = 35
        Me.DepRecDate.Text = "DepRecDate"
        Me.DepRecDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IntAppDate
        '
        Me.IntAppDate.BackColor = System.Drawing.SystemColors.Info
        Me.IntAppDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntAppDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntAppDate.Location = New System.Drawing.Point(162, 53)
        Me.IntAppDate.Name = "IntAppDate"
        Me.IntAppDate.Size = New System.Drawing.Size(92, 23)
        Me.IntAppDate.TabIndex = 34
        Me.IntAppDate.Text = "IntAppDate"
        Me.IntAppDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(260, 82)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 17)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Amount :"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(8, 82)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(112, 17)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "Refunded Date :"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(260, 53)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 17)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "Amount :"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(8, 53)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(148, 17)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "Interest Applied Date :"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(260, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 17)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Amount :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(8, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(109, 17)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Received Date :"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(337, 166)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(96, 17)
        Me.Label45.TabIndex = 18
        Me.Label45.Text = "Uncollectible :"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(510, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(71, 17)
        Me.Label44.TabIndex = 17
        Me.Label44.Text = "PIC Date :"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(337, 106)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(97, 17)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "IntraLata PIC :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(510, 76)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 17)
        Me.Label42.TabIndex = 15
        Me.Label42.Text = "PIC Date :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(337, 76)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(97, 17)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "InterLata PIC :"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(337, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(142, 17)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "Allow TeleMarketing :"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(20, 226)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(113, 17)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "Official Number :"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(337, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(171, 17)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Inside Wire Maintenance :"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(20, 196)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(99, 17)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "Service Type :"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(21, 258)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 17)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Tax District :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(20, 166)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(87, 17)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Line Status :"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(20, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(95, 17)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Billing Cycle : "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(20, 106)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(154, 17)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Number of Directories :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(575, 166)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 17)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Part Pay : "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(337, 196)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 17)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Bank :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(337, 226)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 17)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Bank Draft :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(81, 17)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "BNS Code :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(20, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 17)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Credit Class : "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(154, 17)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Original Service Date : "
        '
        'CAMInfoPnl
        '
        Me.CAMInfoPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CAMInfoPnl.Controls.Add(Me.CAMInfoDGV)
        Me.CAMInfoPnl.Controls.Add(Me.Label140)
        Me.CAMInfoPnl.Location = New System.Drawing.Point(725, 0)
        Me.CAMInfoPnl.Name = "CAMInfoPnl"
        Me.CAMInfoPnl.Size = New System.Drawing.Size(450, 290)
        Me.CAMInfoPnl.TabIndex = 51
        Me.CAMInfoPnl.Visible = False
        '
        'CAMInfoDGV
        '
        Me.CAMInfoDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.CAMInfoDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CAMInfoDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.CAMInfoDGV.Location = New System.Drawing.Point(27, 34)
        Me.CAMInfoDGV.Name = "CAMInfoDGV"
        Me.CAMInfoDGV.Size = New System.Drawing.Size(405, 242)
        Me.CAMInfoDGV.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Info
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column1.HeaderText = "Description"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 104
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column2.HeaderText = "Current Value"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 120
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(389, 3)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(0, 13)
        Me.Label140.TabIndex = 0
        '
        'Remarks
        '
        Me.Remarks.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Remarks.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Remarks.Controls.Add(Me.Panel2)
        Me.Remarks.Controls.Add(Me.MRmkPnl)
        Me.Remarks.Controls.Add(Me.BRmkPnl)
        Me.Remarks.Location = New System.Drawing.Point(4, 22)
        Me.Remarks.Name = "Remarks"
        Me.Remarks.Size = New System.Drawing.Size(1177, 292)
        Me.Remarks.TabIndex = 7
        Me.Remarks.Text = "Remarks"
        Me.Remarks.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BRmksBtn)
        Me.Panel2.Controls.Add(Me.MRmksBtn)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(168, 290)
        Me.Panel2.TabIndex = 1
        '
        'BRmksBtn
        '
        Me.BRmksBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BRmksBtn.Location = New System.Drawing.Point(0, 25)
        Me.BRmksBtn.Name = "BRmksBtn"
        Me.BRmksBtn.Size = New System.Drawing.Size(165, 25)
        Me.BRmksBtn.TabIndex = 11
        Me.BRmksBtn.Text = "Bill-On Acct Rep Remarks"
        Me.BRmksBtn.UseVisualStyleBackColor = True
        '
        'MRmksBtn
        '
        Me.MRmksBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRmksBtn.Location = New System.Drawing.Point(0, 0)
        Me.MRmksBtn.Name = "MRmksBtn"
        Me.MRmksBtn.Size = New System.Drawing.Size(165, 25)
        Me.MRmksBtn.TabIndex = 10
        Me.MRmksBtn.Text = "Master Acct Rep Remarks"
        Me.MRmksBtn.UseVisualStyleBackColor = True
        '
        'MRmkPnl
        '
        Me.MRmkPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MRmkPnl.Controls.Add(Me.MRmksAddBtn)
        Me.MRmkPnl.Controls.Add(Me.Label159)
        Me.MRmkPnl.Controls.Add(Me.MRepRmkDGV)
        Me.MRmkPnl.Location = New System.Drawing.Point(168, 0)
        Me.MRmkPnl.Name = "MRmkPnl"
        Me.MRmkPnl.Size = New System.Drawing.Size(1008, 290)
        Me.MRmkPnl.TabIndex = 5
        '
        'MRmksAddBtn
        '
        Me.MRmksAddBtn.Location = New System.Drawing.Point(34, 5)
        Me.MRmksAddBtn.Name = "MRmksAddBtn"
        Me.MRmksAddBtn.Size = New System.Drawing.Size(96, 22)
        Me.MRmksAddBtn.TabIndex = 2
        Me.MRmksAddBtn.Text = "Add Remark"
        Me.MRmksAddBtn.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(884, 6)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(118, 13)
        Me.Label159.TabIndex = 0
        Me.Label159.Text = "Main Account Remarks"
        '
        'MRepRmkDGV
        '
        Me.MRepRmkDGV.AllowUserToAddRows = False
        Me.MRepRmkDGV.AllowUserToDeleteRows = False
        Me.MRepRmkDGV.AllowUserToOrderColumns = True
        Me.MRepRmkDGV.BackgroundColor = System.Drawing.SystemColors.Info
        Me.MRepRmkDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MRepRmkDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.MRepRmkDGV.Location = New System.Drawing.Point(35, 35)
        Me.MRepRmkDGV.Name = "MRepRmkDGV"
        Me.MRepRmkDGV.ReadOnly = True
        Me.MRepRmkDGV.Size = New System.Drawing.Size(939, 233)
        Me.MRepRmkDGV.TabIndex = 1
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn14.HeaderText = "Sequence #"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 91
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn15.HeaderText = "Posted Date"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 91
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn16.HeaderText = "Entered By"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 84
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Info
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn17.HeaderText = "Remarks"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 74
        '
        'BRmkPnl
        '
        Me.BRmkPnl.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BRmkPnl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BRmkPnl.Controls.Add(Me.BRmksAddBtn)
        Me.BRmkPnl.Controls.Add(Me.Label163)
        Me.BRmkPnl.Controls.Add(Me.BRmkDGV)
        Me.BRmkPnl.Location = New System.Drawing.Point(168, 0)
        Me.BRmkPnl.Name = "BRmkPnl"
        Me.BRmkPnl.Size = New System.Drawing.Size(1008, 290)
        Me.BRmkPnl.TabIndex = 7
        '
        'BRmksAddBtn
        '
        Me.BRmksAddBtn.Location = New System.Drawing.Point(34, 5)
        Me.BRmksAddBtn.Name = "BRmksAddBtn"
        Me.BRmksAddBtn.Size = New System.Drawing.Size(106, 22)
        Me.BRmksAddBtn.TabIndex = 4
        Me.BRmksAddBtn.Text = "Add Bill-On Rmks"
        Me.BRmksAddBtn.UseVisualStyleBackColor = True
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(923, 4)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(82, 13)
        Me.Label163.TabIndex = 3
        Me.Label163.Text = "Bill-On Remarks"
        '
        'BRmkDGV
        '
        Me.BRmkDGV.AllowUserToAddRows = False
        Me.BRmkDGV.AllowUserToDeleteRows = False
        Me.BRmkDGV.AllowUserToOrderColumns = True
        Me.BRmkDGV.BackgroundColor = System.Drawing.SystemColors.Info
    End Sub

End Class
