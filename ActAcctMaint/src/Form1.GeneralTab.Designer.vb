Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneralTab()

        'LocBtn
        Me.LocBtn.Name = "LocBtn"
        Me.LocBtn.Size = New System.Drawing.Size(165, 25)
        Me.LocBtn.TabIndex = 7
        Me.LocBtn.Text = "Location Information"
        Me.LocBtn.UseVisualStyleBackColor = True
        'EmpBtn
        Me.EmpBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpBtn.Location = New System.Drawing.Point(0, 25)
        Me.EmpBtn.Name = "EmpBtn"
        Me.EmpBtn.Size = New System.Drawing.Size(165, 25)
        Me.EmpBtn.TabIndex = 6
        Me.EmpBtn.Text = "Employment"
        Me.EmpBtn.UseVisualStyleBackColor = True
        'DirBtn
        Me.DirBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DirBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirBtn.Location = New System.Drawing.Point(0, 0)
        Me.DirBtn.Name = "DirBtn"
        Me.DirBtn.Size = New System.Drawing.Size(165, 25)
        Me.DirBtn.TabIndex = 5
        Me.DirBtn.Text = "Directory"
        Me.DirBtn.UseVisualStyleBackColor = True
        'DirPanel
        Me.DirPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DirPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DirPanel.Controls.Add(Me.Label92)
        Me.DirPanel.Controls.Add(Me.Label91)
        Me.DirPanel.Controls.Add(Me.DirListFmt)
        Me.DirPanel.Controls.Add(Me.DirListNbr)
        Me.DirPanel.Controls.Add(Me.DirListStName)
        Me.DirPanel.Controls.Add(Me.DirListStNbr)
        Me.DirPanel.Controls.Add(Me.DirListName)
        Me.DirPanel.Controls.Add(Me.Label90)
        Me.DirPanel.Controls.Add(Me.Label89)
        Me.DirPanel.Controls.Add(Me.Label88)
        Me.DirPanel.Controls.Add(Me.Label87)
        Me.DirPanel.Controls.Add(Me.Label86)
        Me.DirPanel.Controls.Add(Me.Label85)
        Me.DirPanel.Controls.Add(Me.Label53)
        Me.DirPanel.Location = New System.Drawing.Point(168, 0)
        Me.DirPanel.Name = "DirPanel"
        Me.DirPanel.Size = New System.Drawing.Size(1008, 290)
        Me.DirPanel.TabIndex = 1
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(180, 167)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(360, 17)
        Me.Label92.TabIndex = 13
        Me.Label92.Text = "         1          2          3          4          5          6          7     " & _
            ""
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(173, 180)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(372, 17)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "1...5....0....5....0....5....0....5....0....5....0....5....0....5....0....5"
        'DirListFmt
        Me.DirListFmt.BackColor = System.Drawing.SystemColors.Info
        Me.DirListFmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirListFmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirListFmt.Location = New System.Drawing.Point(175, 200)
        Me.DirListFmt.Name = "DirListFmt"
        Me.DirListFmt.Size = New System.Drawing.Size(370, 23)
        Me.DirListFmt.TabIndex = 11
        'DirListNbr
        Me.DirListNbr.BackColor = System.Drawing.SystemColors.Info
        Me.DirListNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirListNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirListNbr.Location = New System.Drawing.Point(175, 125)
        Me.DirListNbr.Name = "DirListNbr"
        Me.DirListNbr.Size = New System.Drawing.Size(90, 23)
        Me.DirListNbr.TabIndex = 10
        'DirListStName
        Me.DirListStName.BackColor = System.Drawing.SystemColors.Info
        Me.DirListStName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirListStName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirListStName.Location = New System.Drawing.Point(175, 100)
        Me.DirListStName.Name = "DirListStName"
        Me.DirListStName.Size = New System.Drawing.Size(239, 23)
        Me.DirListStName.TabIndex = 9
        'DirListStNbr
        Me.DirListStNbr.BackColor = System.Drawing.SystemColors.Info
        Me.DirListStNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirListStNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirListStNbr.Location = New System.Drawing.Point(175, 75)
        Me.DirListStNbr.Name = "DirListStNbr"
        Me.DirListStNbr.Size = New System.Drawing.Size(90, 23)
        Me.DirListStNbr.TabIndex = 8
        'DirListName
        Me.DirListName.BackColor = System.Drawing.SystemColors.Info
        Me.DirListName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirListName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirListName.Location = New System.Drawing.Point(175, 25)
        Me.DirListName.Name = "DirListName"
        Me.DirListName.Size = New System.Drawing.Size(239, 23)
        Me.DirListName.TabIndex = 7
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(15, 125)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(157, 17)
        Me.Label90.TabIndex = 6
        Me.Label90.Text = "Directory Telephone # :"
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(15, 200)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(121, 17)
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "Directory Format :"
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(60, 100)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(95, 17)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "Street Name :"
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(60, 75)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(108, 17)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Street Number :"
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(15, 50)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(129, 17)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "Directory Address :"
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(15, 25)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(114, 17)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "Directory Name :"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(949, 7)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Directory"
        'LocPanel
        Me.LocPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LocPanel.Controls.Add(Me.LocSec)
        Me.LocPanel.Controls.Add(Me.LocPrim)
        Me.LocPanel.Controls.Add(Me.LocAptNm)
        Me.LocPanel.Controls.Add(Me.LocAptNbr)
        Me.LocPanel.Controls.Add(Me.LocCommNm)
        Me.LocPanel.Controls.Add(Me.LocStNm)
        Me.LocPanel.Controls.Add(Me.LocStNoSuf)
        Me.LocPanel.Controls.Add(Me.LocStNo)
        Me.LocPanel.Controls.Add(Me.LocName)
        Me.LocPanel.Controls.Add(Me.Label117)
        Me.LocPanel.Controls.Add(Me.Label116)
        Me.LocPanel.Controls.Add(Me.Label115)
        Me.LocPanel.Controls.Add(Me.Label114)
        Me.LocPanel.Controls.Add(Me.Label113)
        Me.LocPanel.Controls.Add(Me.Label112)
        Me.LocPanel.Controls.Add(Me.Label111)
        Me.LocPanel.Controls.Add(Me.Label110)
        Me.LocPanel.Controls.Add(Me.Label108)
        Me.LocPanel.Controls.Add(Me.Label107)
        Me.LocPanel.Controls.Add(Me.Label106)
        Me.LocPanel.Controls.Add(Me.Label67)
        Me.LocPanel.Location = New System.Drawing.Point(168, 0)
        Me.LocPanel.Name = "LocPanel"
        Me.LocPanel.Size = New System.Drawing.Size(1008, 290)
        Me.LocPanel.TabIndex = 3
        'LocSec
        Me.LocSec.BackColor = System.Drawing.SystemColors.Info
        Me.LocSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocSec.Location = New System.Drawing.Point(249, 260)
        Me.LocSec.Name = "LocSec"
        Me.LocSec.Size = New System.Drawing.Size(186, 23)
        Me.LocSec.TabIndex = 20
        Me.LocSec.Text = "LocSec"
        'LocPrim
        Me.LocPrim.BackColor = System.Drawing.SystemColors.Info
        Me.LocPrim.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocPrim.Location = New System.Drawing.Point(249, 235)
        Me.LocPrim.Name = "LocPrim"
        Me.LocPrim.Size = New System.Drawing.Size(186, 23)
        Me.LocPrim.TabIndex = 19
        Me.LocPrim.Text = "LocPrim"
        'LocAptNm
        Me.LocAptNm.BackColor = System.Drawing.SystemColors.Info
        Me.LocAptNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocAptNm.Location = New System.Drawing.Point(249, 205)
        Me.LocAptNm.Name = "LocAptNm"
        Me.LocAptNm.Size = New System.Drawing.Size(186, 23)
        Me.LocAptNm.TabIndex = 18
        Me.LocAptNm.Text = "LocAptNm"
        'LocAptNbr
        Me.LocAptNbr.BackColor = System.Drawing.SystemColors.Info
        Me.LocAptNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocAptNbr.Location = New System.Drawing.Point(249, 180)
        Me.LocAptNbr.Name = "LocAptNbr"
        Me.LocAptNbr.Size = New System.Drawing.Size(186, 23)
        Me.LocAptNbr.TabIndex = 17
        Me.LocAptNbr.Text = "LocAptNbr"
        'LocCommNm
        Me.LocCommNm.BackColor = System.Drawing.SystemColors.Info
        Me.LocCommNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCommNm.Location = New System.Drawing.Point(249, 130)
        Me.LocCommNm.Name = "LocCommNm"
        Me.LocCommNm.Size = New System.Drawing.Size(186, 23)
        Me.LocCommNm.TabIndex = 16
        Me.LocCommNm.Text = "LocCommNm"
        'LocStNm
        Me.LocStNm.BackColor = System.Drawing.SystemColors.Info
        Me.LocStNm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocStNm.Location = New System.Drawing.Point(249, 105)
        Me.LocStNm.Name = "LocStNm"
        Me.LocStNm.Size = New System.Drawing.Size(186, 23)
        Me.LocStNm.TabIndex = 15
        Me.LocStNm.Text = "LocStNm"
        'LocStNoSuf
        Me.LocStNoSuf.BackColor = System.Drawing.SystemColors.Info
        Me.LocStNoSuf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocStNoSuf.Location = New System.Drawing.Point(249, 80)
        Me.LocStNoSuf.Name = "LocStNoSuf"
        Me.LocStNoSuf.Size = New System.Drawing.Size(186, 23)
        Me.LocStNoSuf.TabIndex = 14
        Me.LocStNoSuf.Text = "LocStNoSuf"
        'LocStNo
        Me.LocStNo.BackColor = System.Drawing.SystemColors.Info
        Me.LocStNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocStNo.Location = New System.Drawing.Point(249, 55)
        Me.LocStNo.Name = "LocStNo"
        Me.LocStNo.Size = New System.Drawing.Size(186, 23)
        Me.LocStNo.TabIndex = 13
        Me.LocStNo.Text = "LocStNo"
        'LocName
        Me.LocName.BackColor = System.Drawing.SystemColors.Info
        Me.LocName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocName.Location = New System.Drawing.Point(249, 11)
        Me.LocName.Name = "LocName"
        Me.LocName.Size = New System.Drawing.Size(186, 23)
        Me.LocName.TabIndex = 12
        Me.LocName.Text = "LocName"
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(47, 260)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(138, 17)
        Me.Label117.TabIndex = 11
        Me.Label117.Text = "SecondaryLocation :"
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(47, 235)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(122, 17)
        Me.Label116.TabIndex = 10
        Me.Label116.Text = "Primary Location :"
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(81, 205)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(53, 17)
        Me.Label115.TabIndex = 9
        Me.Label115.Text = "Name :"
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(81, 180)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(66, 17)
        Me.Label114.TabIndex = 8
        Me.Label114.Text = "Number :"
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(47, 160)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(323, 17)
        Me.Label113.TabIndex = 7
        Me.Label113.Text = "Apartment/Complex/Mobile Home Park Information"
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(81, 130)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(126, 17)
        Me.Label112.TabIndex = 6
        Me.Label112.Text = "Community Name :"
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(81, 105)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(95, 17)
        Me.Label111.TabIndex = 5
        Me.Label111.Text = "Street Name :"
        'Label110
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(81, 80)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(146, 17)
        Me.Label110.TabIndex = 4
        Me.Label110.Text = "Street Number Suffix :"
        'Label108
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(81, 55)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(108, 17)
        Me.Label108.TabIndex = 3
        Me.Label108.Text = "Street Number :"
        'Label107
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(47, 35)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(111, 17)
        Me.Label107.TabIndex = 2
        Me.Label107.Text = "Service Address"
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(47, 10)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 17)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "Service Name :"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(952, 6)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(48, 13)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Location"
        'EBPPPanel
        Me.EBPPPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EBPPPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EBPPPanel.Controls.Add(Me.Button7)
        Me.EBPPPanel.Controls.Add(Me.EBPPLoginID)
        Me.EBPPPanel.Controls.Add(Me.Label126)
        Me.EBPPPanel.Controls.Add(Me.EBPPAcctNM)
        Me.EBPPPanel.Controls.Add(Me.Label125)
        Me.EBPPPanel.Controls.Add(Me.EBPPMomName)
        Me.EBPPPanel.Controls.Add(Me.Label124)
        Me.EBPPPanel.Controls.Add(Me.EBPPIndc)
        Me.EBPPPanel.Controls.Add(Me.EBPPSignUpDate)
        Me.EBPPPanel.Controls.Add(Me.Label123)
        Me.EBPPPanel.Controls.Add(Me.EBPPBirthMo)
        Me.EBPPPanel.Controls.Add(Me.Label122)
        Me.EBPPPanel.Controls.Add(Me.EBPPPasswd)
        Me.EBPPPanel.Controls.Add(Me.Label121)
        Me.EBPPPanel.Controls.Add(Me.Label120)
        Me.EBPPPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPPanel.Location = New System.Drawing.Point(168, 0)
        Me.EBPPPanel.Name = "EBPPPanel"
        Me.EBPPPanel.Size = New System.Drawing.Size(1008, 290)
        Me.EBPPPanel.TabIndex = 5
        'Button7
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(282, 21)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 23)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Show"
        Me.Button7.UseVisualStyleBackColor = True
        'EBPPLoginID
        Me.EBPPLoginID.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPLoginID.Location = New System.Drawing.Point(535, 70)
        Me.EBPPLoginID.Name = "EBPPLoginID"
        Me.EBPPLoginID.Size = New System.Drawing.Size(286, 23)
        Me.EBPPLoginID.TabIndex = 13
        Me.EBPPLoginID.Text = "EBPPLoginID"
        'Label126
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(365, 70)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(72, 17)
        Me.Label126.TabIndex = 12
        Me.Label126.Text = "Login ID  :"
        'EBPPAcctNM
        Me.EBPPAcctNM.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPAcctNM.Location = New System.Drawing.Point(535, 45)
        Me.EBPPAcctNM.Name = "EBPPAcctNM"
        Me.EBPPAcctNM.Size = New System.Drawing.Size(100, 23)
        Me.EBPPAcctNM.TabIndex = 11
        Me.EBPPAcctNM.Text = "EBPPAcctNM"
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(365, 45)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(112, 17)
        Me.Label125.TabIndex = 10
        Me.Label125.Text = "Account Name  :"
        'EBPPMomName
        Me.EBPPMomName.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPMomName.Location = New System.Drawing.Point(535, 20)
        Me.EBPPMomName.Name = "EBPPMomName"
        Me.EBPPMomName.Size = New System.Drawing.Size(100, 23)
        Me.EBPPMomName.TabIndex = 9
        Me.EBPPMomName.Text = "EBPPMomName"
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(365, 20)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(161, 17)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "Mother's Maiden Name :"
        'EBPPIndc
        Me.EBPPIndc.Controls.Add(Me.EBPPIndc4)
        Me.EBPPIndc.Controls.Add(Me.EBPPIndc3)
        Me.EBPPIndc.Controls.Add(Me.EBPPIndc2)
        Me.EBPPIndc.Controls.Add(Me.Label131)
        Me.EBPPIndc.Controls.Add(Me.Label132)
        Me.EBPPIndc.Controls.Add(Me.Label133)
        Me.EBPPIndc.Controls.Add(Me.EBPPIndc1)
        Me.EBPPIndc.Controls.Add(Me.Label134)
        Me.EBPPIndc.Controls.Add(Me.EBPPIndc5)
        Me.EBPPIndc.Controls.Add(Me.EBPPSiteAgmt)
        Me.EBPPIndc.Controls.Add(Me.EBPPCustType)
        Me.EBPPIndc.Controls.Add(Me.Label130)
        Me.EBPPIndc.Controls.Add(Me.Label129)
        Me.EBPPIndc.Controls.Add(Me.Label128)
        Me.EBPPIndc.Controls.Add(Me.EBPPBillReady)
        Me.EBPPIndc.Controls.Add(Me.Label127)
        Me.EBPPIndc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPIndc.Location = New System.Drawing.Point(37, 109)
        Me.EBPPIndc.Name = "EBPPIndc"
        Me.EBPPIndc.Size = New System.Drawing.Size(414, 171)
        Me.EBPPIndc.TabIndex = 7
        Me.EBPPIndc.TabStop = False
        Me.EBPPIndc.Text = "Indicators"
        'EBPPIndc4
        Me.EBPPIndc4.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPIndc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPIndc4.Location = New System.Drawing.Point(287, 110)
        Me.EBPPIndc4.Name = "EBPPIndc4"
        Me.EBPPIndc4.Size = New System.Drawing.Size(22, 23)
        Me.EBPPIndc4.TabIndex = 21
        Me.EBPPIndc4.Text = "EBPPIndc4"
        Me.EBPPIndc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EBPPIndc3
        Me.EBPPIndc3.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPIndc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPIndc3.Location = New System.Drawing.Point(287, 80)
        Me.EBPPIndc3.Name = "EBPPIndc3"
        Me.EBPPIndc3.Size = New System.Drawing.Size(22, 23)
        Me.EBPPIndc3.TabIndex = 20
        Me.EBPPIndc3.Text = "EBPPIndc3"
        Me.EBPPIndc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EBPPIndc2
        Me.EBPPIndc2.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPIndc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPIndc2.Location = New System.Drawing.Point(287, 50)
        Me.EBPPIndc2.Name = "EBPPIndc2"
        Me.EBPPIndc2.Size = New System.Drawing.Size(22, 23)
        Me.EBPPIndc2.TabIndex = 19
        Me.EBPPIndc2.Text = "EBPPIndc2"
        Me.EBPPIndc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label131
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(200, 110)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(82, 17)
        Me.Label131.TabIndex = 18
        Me.Label131.Text = "Indicator 4 :"
        'Label132
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(200, 80)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(82, 17)
        Me.Label132.TabIndex = 17
        Me.Label132.Text = "Indicator 3 :"
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(200, 50)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(82, 17)
        Me.Label133.TabIndex = 16
        Me.Label133.Text = "Indicator 2 :"
        'EBPPIndc1
        Me.EBPPIndc1.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPIndc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPIndc1.Location = New System.Drawing.Point(287, 20)
        Me.EBPPIndc1.Name = "EBPPIndc1"
        Me.EBPPIndc1.Size = New System.Drawing.Size(22, 23)
        Me.EBPPIndc1.TabIndex = 15
        Me.EBPPIndc1.Text = "EBPPIndc1"
        Me.EBPPIndc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(200, 20)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(82, 17)
        Me.Label134.TabIndex = 14
        Me.Label134.Text = "Indicator 1 :"
        'EBPPIndc5
        Me.EBPPIndc5.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPIndc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPIndc5.Location = New System.Drawing.Point(287, 140)
        Me.EBPPIndc5.Name = "EBPPIndc5"
        Me.EBPPIndc5.Size = New System.Drawing.Size(22, 23)
        Me.EBPPIndc5.TabIndex = 13
        Me.EBPPIndc5.Text = "EBPPIndc5"
        Me.EBPPIndc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EBPPSiteAgmt
        Me.EBPPSiteAgmt.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPSiteAgmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPSiteAgmt.Location = New System.Drawing.Point(146, 80)
        Me.EBPPSiteAgmt.Name = "EBPPSiteAgmt"
        Me.EBPPSiteAgmt.Size = New System.Drawing.Size(22, 23)
        Me.EBPPSiteAgmt.TabIndex = 12
        Me.EBPPSiteAgmt.Text = "EBPPSiteAgmt"
        Me.EBPPSiteAgmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'EBPPCustType
        Me.EBPPCustType.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPCustType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPCustType.Location = New System.Drawing.Point(146, 50)
        Me.EBPPCustType.Name = "EBPPCustType"
        Me.EBPPCustType.Size = New System.Drawing.Size(22, 23)
        Me.EBPPCustType.TabIndex = 11
        Me.EBPPCustType.Text = "EBPPCustType"
        Me.EBPPCustType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label130
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(200, 140)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(82, 17)
        Me.Label130.TabIndex = 10
        Me.Label130.Text = "Indicator 5 :"
        'Label129
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(30, 80)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(113, 17)
        Me.Label129.TabIndex = 9
        Me.Label129.Text = "Site Agreement :"
        'Label128
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(30, 50)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(112, 17)
        Me.Label128.TabIndex = 8
        Me.Label128.Text = "Customer Type :"
        'EBPPBillReady
        Me.EBPPBillReady.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPBillReady.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EBPPBillReady.Location = New System.Drawing.Point(146, 20)
        Me.EBPPBillReady.Name = "EBPPBillReady"
        Me.EBPPBillReady.Size = New System.Drawing.Size(22, 23)
        Me.EBPPBillReady.TabIndex = 7
        Me.EBPPBillReady.Text = "BillReady"
        Me.EBPPBillReady.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label127
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(30, 20)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(79, 17)
        Me.Label127.TabIndex = 2
        Me.Label127.Text = "Bill Ready :"
        'EBPPSignUpDate
        Me.EBPPSignUpDate.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPSignUpDate.Location = New System.Drawing.Point(169, 71)
        Me.EBPPSignUpDate.Name = "EBPPSignUpDate"
        Me.EBPPSignUpDate.Size = New System.Drawing.Size(100, 23)
        Me.EBPPSignUpDate.TabIndex = 6
        Me.EBPPSignUpDate.Text = "EBPPSignUpDate"
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(66, 71)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 17)
        Me.Label123.TabIndex = 5
        Me.Label123.Text = "Sign Up Date :"
        'EBPPBirthMo
        Me.EBPPBirthMo.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPBirthMo.Location = New System.Drawing.Point(169, 46)
        Me.EBPPBirthMo.Name = "EBPPBirthMo"
        Me.EBPPBirthMo.Size = New System.Drawing.Size(100, 23)
        Me.EBPPBirthMo.TabIndex = 4
        Me.EBPPBirthMo.Text = "EBPPBirthMo"
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(66, 46)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(88, 17)
        Me.Label122.TabIndex = 3
        Me.Label122.Text = "Birth Month :"
        'EBPPPasswd
        Me.EBPPPasswd.BackColor = System.Drawing.SystemColors.Info
        Me.EBPPPasswd.Location = New System.Drawing.Point(170, 21)
        Me.EBPPPasswd.Name = "EBPPPasswd"
        Me.EBPPPasswd.Size = New System.Drawing.Size(100, 23)
        Me.EBPPPasswd.TabIndex = 2
        Me.EBPPPasswd.Text = "EBPPPasswd"
        Me.EBPPPasswd.UseSystemPasswordChar = True
        'Label121
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(66, 21)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(77, 17)
        Me.Label121.TabIndex = 1
        Me.Label121.Text = "Password :"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(963, 6)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 13)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "EBPP"
        'EmpPanel
        Me.EmpPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EmpPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EmpPanel.Controls.Add(Me.DateTimePicker2)
        Me.EmpPanel.Controls.Add(Me.DateTimePicker1)
        Me.EmpPanel.Controls.Add(Me.SpouseSSN)
        Me.EmpPanel.Controls.Add(Me.Label84)
        Me.EmpPanel.Controls.Add(Me.SpouseBusPh)
        Me.EmpPanel.Controls.Add(Me.Label83)
        Me.EmpPanel.Controls.Add(Me.SpouseEmp)
        Me.EmpPanel.Controls.Add(Me.Label82)
        Me.EmpPanel.Controls.Add(Me.SpouseName)
        Me.EmpPanel.Controls.Add(Me.Label81)
        Me.EmpPanel.Controls.Add(Me.MaStatus)
        Me.EmpPanel.Controls.Add(Me.Label80)
        Me.EmpPanel.Controls.Add(Me.TaxExpNbr)
        Me.EmpPanel.Controls.Add(Me.Label79)
        Me.EmpPanel.Controls.Add(Me.TaxIDNbr)
        Me.EmpPanel.Controls.Add(Me.Label78)
        Me.EmpPanel.Controls.Add(Me.Label77)
        Me.EmpPanel.Controls.Add(Me.DLNbr)
        Me.EmpPanel.Controls.Add(Me.Label76)
        Me.EmpPanel.Controls.Add(Me.Label75)
        Me.EmpPanel.Controls.Add(Me.SSN)
        Me.EmpPanel.Controls.Add(Me.Label74)
        Me.EmpPanel.Controls.Add(Me.EmpPhone)
        Me.EmpPanel.Controls.Add(Me.Label73)
        Me.EmpPanel.Controls.Add(Me.EmpPos)
        Me.EmpPanel.Controls.Add(Me.Label71)
        Me.EmpPanel.Controls.Add(Me.EmployDate)
        Me.EmpPanel.Controls.Add(Me.Label70)
        Me.EmpPanel.Controls.Add(Me.Employer)
        Me.EmpPanel.Controls.Add(Me.Label69)
        Me.EmpPanel.Controls.Add(Me.Label58)
        Me.EmpPanel.Location = New System.Drawing.Point(168, 0)
        Me.EmpPanel.Name = "EmpPanel"
        Me.EmpPanel.Size = New System.Drawing.Size(1008, 290)
        Me.EmpPanel.TabIndex = 2
        'DateTimePicker2
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(175, 200)
        Me.DateTimePicker2.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker2.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 23)
        Me.DateTimePicker2.TabIndex = 32
        'DateTimePicker1
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(175, 150)
        Me.DateTimePicker1.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 23)
        Me.DateTimePicker1.TabIndex = 31
        'SpouseSSN
        Me.SpouseSSN.BackColor = System.Drawing.SystemColors.Info
        Me.SpouseSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseSSN.Location = New System.Drawing.Point(685, 125)
        Me.SpouseSSN.Name = "SpouseSSN"
        Me.SpouseSSN.Size = New System.Drawing.Size(160, 23)
        Me.SpouseSSN.TabIndex = 30
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(500, 125)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(183, 17)
        Me.Label84.TabIndex = 29
        Me.Label84.Text = "Spouse's Social Security # :"
        'SpouseBusPh
        Me.SpouseBusPh.BackColor = System.Drawing.SystemColors.Info
        Me.SpouseBusPh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseBusPh.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseBusPh.Location = New System.Drawing.Point(685, 100)
        Me.SpouseBusPh.Name = "SpouseBusPh"
        Me.SpouseBusPh.Size = New System.Drawing.Size(160, 23)
        Me.SpouseBusPh.TabIndex = 28
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(500, 100)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(180, 17)
        Me.Label83.TabIndex = 27
        Me.Label83.Text = "Spouse's Business Phone :"
        'SpouseEmp
        Me.SpouseEmp.BackColor = System.Drawing.SystemColors.Info
        Me.SpouseEmp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseEmp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseEmp.Location = New System.Drawing.Point(685, 75)
        Me.SpouseEmp.Name = "SpouseEmp"
        Me.SpouseEmp.Size = New System.Drawing.Size(300, 23)
        Me.SpouseEmp.TabIndex = 26
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(500, 75)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(137, 17)
        Me.Label82.TabIndex = 25
        Me.Label82.Text = "Spouse's Employer :"
        'SpouseName
        Me.SpouseName.BackColor = System.Drawing.SystemColors.Info
        Me.SpouseName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpouseName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpouseName.Location = New System.Drawing.Point(685, 50)
        Me.SpouseName.Name = "SpouseName"
        Me.SpouseName.Size = New System.Drawing.Size(160, 23)
        Me.SpouseName.TabIndex = 24
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(500, 50)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(115, 17)
        Me.Label81.TabIndex = 23
        Me.Label81.Text = "Spouse's Name :"
        'MaStatus
        Me.MaStatus.AutoCompleteCustomSource.AddRange(New String() {"Married", "Single", "Divorced", "Widow", "Separated"})
        Me.MaStatus.BackColor = System.Drawing.SystemColors.Info
        Me.MaStatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MaStatus.FormattingEnabled = True
        Me.MaStatus.Location = New System.Drawing.Point(685, 25)
        Me.MaStatus.Name = "MaStatus"
        Me.MaStatus.Size = New System.Drawing.Size(101, 21)
        Me.MaStatus.TabIndex = 22
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(500, 25)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(102, 17)
        Me.Label80.TabIndex = 21
        Me.Label80.Text = "Marital Status :"
        'TaxExpNbr
        Me.TaxExpNbr.BackColor = System.Drawing.SystemColors.Info
        Me.TaxExpNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxExpNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxExpNbr.Location = New System.Drawing.Point(175, 250)
        Me.TaxExpNbr.Name = "TaxExpNbr"
        Me.TaxExpNbr.Size = New System.Drawing.Size(160, 23)
        Me.TaxExpNbr.TabIndex = 20
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(15, 250)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(101, 17)
        Me.Label79.TabIndex = 19
        Me.Label79.Text = "Tax Exempt # :"
        'TaxIDNbr
        Me.TaxIDNbr.BackColor = System.Drawing.SystemColors.Info
        Me.TaxIDNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxIDNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxIDNbr.Location = New System.Drawing.Point(175, 225)
        Me.TaxIDNbr.Name = "TaxIDNbr"
        Me.TaxIDNbr.Size = New System.Drawing.Size(160, 23)
        Me.TaxIDNbr.TabIndex = 18
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(15, 225)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(68, 17)
        Me.Label78.TabIndex = 17
        Me.Label78.Text = "Tax ID # :"
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(15, 200)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(134, 17)
        Me.Label77.TabIndex = 15
        Me.Label77.Text = "DL Expiration Date :"
        'DLNbr
        Me.DLNbr.BackColor = System.Drawing.SystemColors.Info
        Me.DLNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DLNbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLNbr.Location = New System.Drawing.Point(175, 175)
        Me.DLNbr.Name = "DLNbr"
        Me.DLNbr.Size = New System.Drawing.Size(160, 23)
        Me.DLNbr.TabIndex = 14
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(15, 175)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(129, 17)
        Me.Label76.TabIndex = 13
        Me.Label76.Text = "Driver's License # :"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(15, 150)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(95, 17)
        Me.Label75.TabIndex = 11
        Me.Label75.Text = "Date of Birth :"
        'SSN
        Me.SSN.BackColor = System.Drawing.SystemColors.Info
        Me.SSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSN.Location = New System.Drawing.Point(175, 125)
        Me.SSN.Name = "SSN"
        Me.SSN.Size = New System.Drawing.Size(160, 23)
        Me.SSN.TabIndex = 10
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(15, 125)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(121, 17)
        Me.Label74.TabIndex = 9
        Me.Label74.Text = "Social Security # :"
        'EmpPhone
        Me.EmpPhone.BackColor = System.Drawing.SystemColors.Info
        Me.EmpPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpPhone.Location = New System.Drawing.Point(175, 100)
    End Sub

End Class
