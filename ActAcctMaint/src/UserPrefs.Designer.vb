<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserPrefs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserPrefs))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SMTPPass = New System.Windows.Forms.Label
        Me.SmtpPasswd = New System.Windows.Forms.TextBox
        Me.SmtpUserId = New System.Windows.Forms.TextBox
        Me.SMTPUser = New System.Windows.Forms.Label
        Me.SmtpAuth = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.SmtpMailSvr = New System.Windows.Forms.TextBox
        Me.ExitView = New System.Windows.Forms.Button
        Me.UpdateXML = New System.Windows.Forms.Button
        Me.SavePrefs = New System.Windows.Forms.Button
        Me.CntEmailValLbl = New System.Windows.Forms.Label
        Me.CompEmailVal = New System.Windows.Forms.TextBox
        Me.CompEmailEntry = New System.Windows.Forms.TextBox
        Me.CntEmailLbl = New System.Windows.Forms.Label
        Me.CompTelEntry = New System.Windows.Forms.MaskedTextBox
        Me.CntTelnbrLbl = New System.Windows.Forms.Label
        Me.CompName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.AS400Name = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.AS400IP = New System.Windows.Forms.MaskedTextBox
        Me.AS400Lib = New System.Windows.Forms.TextBox
        Me.DtaLibLbl = New System.Windows.Forms.Label
        Me.AS400Info = New System.Windows.Forms.GroupBox
        Me.GroupBox3.SuspendLayout()
        Me.AS400Info.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(234, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company Setup Parameters"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.SMTPPass)
        Me.GroupBox3.Controls.Add(Me.SmtpPasswd)
        Me.GroupBox3.Controls.Add(Me.SmtpUserId)
        Me.GroupBox3.Controls.Add(Me.SMTPUser)
        Me.GroupBox3.Controls.Add(Me.SmtpAuth)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.SmtpMailSvr)
        Me.GroupBox3.Controls.Add(Me.ExitView)
        Me.GroupBox3.Controls.Add(Me.UpdateXML)
        Me.GroupBox3.Controls.Add(Me.SavePrefs)
        Me.GroupBox3.Controls.Add(Me.CntEmailValLbl)
        Me.GroupBox3.Controls.Add(Me.CompEmailVal)
        Me.GroupBox3.Controls.Add(Me.CompEmailEntry)
        Me.GroupBox3.Controls.Add(Me.CntEmailLbl)
        Me.GroupBox3.Controls.Add(Me.CompTelEntry)
        Me.GroupBox3.Controls.Add(Me.CntTelnbrLbl)
        Me.GroupBox3.Controls.Add(Me.CompName)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox3.Location = New System.Drawing.Point(35, 271)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(578, 317)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contact Information"
        '
        'SMTPPass
        '
        Me.SMTPPass.AutoSize = True
        Me.SMTPPass.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SMTPPass.Location = New System.Drawing.Point(55, 281)
        Me.SMTPPass.Name = "SMTPPass"
        Me.SMTPPass.Size = New System.Drawing.Size(103, 13)
        Me.SMTPPass.TabIndex = 21
        Me.SMTPPass.Text = "SMTP Password:"
        Me.SMTPPass.Visible = False
        '
        'SmtpPasswd
        '
        Me.SmtpPasswd.BackColor = System.Drawing.SystemColors.Info
        Me.SmtpPasswd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpPasswd.Location = New System.Drawing.Point(214, 281)
        Me.SmtpPasswd.Name = "SmtpPasswd"
        Me.SmtpPasswd.Size = New System.Drawing.Size(200, 21)
        Me.SmtpPasswd.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.SmtpPasswd, "Enter your Mail Server Authentication Password")
        Me.SmtpPasswd.UseSystemPasswordChar = True
        Me.SmtpPasswd.Visible = False
        '
        'SmtpUserId
        '
        Me.SmtpUserId.BackColor = System.Drawing.SystemColors.Info
        Me.SmtpUserId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpUserId.Location = New System.Drawing.Point(213, 246)
        Me.SmtpUserId.Name = "SmtpUserId"
        Me.SmtpUserId.Size = New System.Drawing.Size(200, 21)
        Me.SmtpUserId.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.SmtpUserId, "Enter your Mail Server Authentication User ID")
        Me.SmtpUserId.Visible = False
        '
        'SMTPUser
        '
        Me.SMTPUser.AutoSize = True
        Me.SMTPUser.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SMTPUser.Location = New System.Drawing.Point(55, 246)
        Me.SMTPUser.Name = "SMTPUser"
        Me.SMTPUser.Size = New System.Drawing.Size(92, 13)
        Me.SMTPUser.TabIndex = 18
        Me.SMTPUser.Text = "SMTP User ID:"
        Me.SMTPUser.Visible = False
        '
        'SmtpAuth
        '
        Me.SmtpAuth.AutoSize = True
        Me.SmtpAuth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SmtpAuth.Location = New System.Drawing.Point(39, 214)
        Me.SmtpAuth.Name = "SmtpAuth"
        Me.SmtpAuth.Size = New System.Drawing.Size(146, 17)
        Me.SmtpAuth.TabIndex = 17
        Me.SmtpAuth.Text = "SMTP Authentication"
        Me.SmtpAuth.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(14, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "SMTP Server:"
        '
        'SmtpMailSvr
        '
        Me.SmtpMailSvr.BackColor = System.Drawing.SystemColors.Info
        Me.SmtpMailSvr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpMailSvr.Location = New System.Drawing.Point(213, 181)
        Me.SmtpMailSvr.Name = "SmtpMailSvr"
        Me.SmtpMailSvr.Size = New System.Drawing.Size(200, 21)
        Me.SmtpMailSvr.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.SmtpMailSvr, "Enter the Name of Your Out Going Mail Server (Example: SMTP.MailServer.Com)")
        '
        'ExitView
        '
        Me.ExitView.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ExitView.Location = New System.Drawing.Point(478, 289)
        Me.ExitView.Name = "ExitView"
        Me.ExitView.Size = New System.Drawing.Size(77, 21)
        Me.ExitView.TabIndex = 12
        Me.ExitView.Text = "Exit"
        Me.ExitView.UseVisualStyleBackColor = True
        Me.ExitView.Visible = False
        '
        'UpdateXML
        '
        Me.UpdateXML.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UpdateXML.Location = New System.Drawing.Point(478, 289)
        Me.UpdateXML.Name = "UpdateXML"
        Me.UpdateXML.Size = New System.Drawing.Size(77, 21)
        Me.UpdateXML.TabIndex = 11
        Me.UpdateXML.Text = "Update"
        Me.UpdateXML.UseVisualStyleBackColor = True
        Me.UpdateXML.Visible = False
        '
        'SavePrefs
        '
        Me.SavePrefs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SavePrefs.Location = New System.Drawing.Point(478, 289)
        Me.SavePrefs.Name = "SavePrefs"
        Me.SavePrefs.Size = New System.Drawing.Size(77, 21)
        Me.SavePrefs.TabIndex = 10
        Me.SavePrefs.Text = "Save"
        Me.SavePrefs.UseVisualStyleBackColor = True
        '
        'CntEmailValLbl
        '
        Me.CntEmailValLbl.AutoSize = True
        Me.CntEmailValLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CntEmailValLbl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CntEmailValLbl.Location = New System.Drawing.Point(14, 137)
        Me.CntEmailValLbl.Name = "CntEmailValLbl"
        Me.CntEmailValLbl.Size = New System.Drawing.Size(164, 15)
        Me.CntEmailValLbl.TabIndex = 7
        Me.CntEmailValLbl.Text = "Re-Enter Email Address:"
        '
        'CompEmailVal
        '
        Me.CompEmailVal.BackColor = System.Drawing.SystemColors.Info
        Me.CompEmailVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompEmailVal.Location = New System.Drawing.Point(213, 134)
        Me.CompEmailVal.Name = "CompEmailVal"
        Me.CompEmailVal.Size = New System.Drawing.Size(200, 21)
        Me.CompEmailVal.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.CompEmailVal, "Enter your email address again to be sure it is correct.")
        '
        'CompEmailEntry
        '
        Me.CompEmailEntry.BackColor = System.Drawing.SystemColors.Info
        Me.CompEmailEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompEmailEntry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CompEmailEntry.Location = New System.Drawing.Point(214, 97)
        Me.CompEmailEntry.Name = "CompEmailEntry"
        Me.CompEmailEntry.Size = New System.Drawing.Size(200, 21)
        Me.CompEmailEntry.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CompEmailEntry, "Enter The Email address you use for receiving emails.")
        '
        'CntEmailLbl
        '
        Me.CntEmailLbl.AutoSize = True
        Me.CntEmailLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CntEmailLbl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CntEmailLbl.Location = New System.Drawing.Point(15, 97)
        Me.CntEmailLbl.Name = "CntEmailLbl"
        Me.CntEmailLbl.Size = New System.Drawing.Size(100, 15)
        Me.CntEmailLbl.TabIndex = 4
        Me.CntEmailLbl.Text = "Contact Email:"
        '
        'CompTelEntry
        '
        Me.CompTelEntry.BackColor = System.Drawing.SystemColors.Info
        Me.CompTelEntry.BeepOnError = True
        Me.CompTelEntry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompTelEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompTelEntry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CompTelEntry.Location = New System.Drawing.Point(214, 62)
        Me.CompTelEntry.Mask = "(999) 000-0000"
        Me.CompTelEntry.Name = "CompTelEntry"
        Me.CompTelEntry.Size = New System.Drawing.Size(100, 21)
        Me.CompTelEntry.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.CompTelEntry, "Enter you 10 digit Company Contact Telephone Number.")
        '
        'CntTelnbrLbl
        '
        Me.CntTelnbrLbl.AutoSize = True
        Me.CntTelnbrLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CntTelnbrLbl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CntTelnbrLbl.Location = New System.Drawing.Point(15, 62)
        Me.CntTelnbrLbl.Name = "CntTelnbrLbl"
        Me.CntTelnbrLbl.Size = New System.Drawing.Size(177, 15)
        Me.CntTelnbrLbl.TabIndex = 2
        Me.CntTelnbrLbl.Text = "Company Contact Number:"
        '
        'CompName
        '
        Me.CompName.BackColor = System.Drawing.SystemColors.Info
        Me.CompName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CompName.Location = New System.Drawing.Point(214, 27)
        Me.CompName.Name = "CompName"
        Me.CompName.Size = New System.Drawing.Size(200, 21)
        Me.CompName.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.CompName, "Enter your Company Name. This is the name the program will use when identifying i" & _
                "ssues automatically sent if you encounter a problem.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(15, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Company Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(28, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "AS400 IP Address :"
        '
        'AS400Name
        '
        Me.AS400Name.BackColor = System.Drawing.SystemColors.Info
        Me.AS400Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AS400Name.Location = New System.Drawing.Point(213, 19)
        Me.AS400Name.Name = "AS400Name"
        Me.AS400Name.Size = New System.Drawing.Size(200, 21)
        Me.AS400Name.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.AS400Name, "Enter the name of your AS400 (ie DEV, ADS, etc).")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(29, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "AS400 Name :"
        Me.ToolTip1.SetToolTip(Me.Label3, "Enter the name of your AS400 where your data resides.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(177, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(318, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "You are in View Only Mode - No updates can be made."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(186, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(317, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Enter your Operating Parameters and then Press the Save Button."
        '
        'AS400IP
        '
        Me.AS400IP.BackColor = System.Drawing.SystemColors.Info
        Me.AS400IP.BeepOnError = True
        Me.AS400IP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AS400IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AS400IP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AS400IP.Location = New System.Drawing.Point(213, 57)
        Me.AS400IP.Name = "AS400IP"
        Me.AS400IP.ResetOnSpace = False
        Me.AS400IP.Size = New System.Drawing.Size(199, 21)
        Me.AS400IP.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.AS400IP, "Enter your AS400 IP Address in the following format : XXX.XXX.XXX.XXX")
        '
        'AS400Lib
        '
        Me.AS400Lib.BackColor = System.Drawing.SystemColors.Info
        Me.AS400Lib.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AS400Lib.Location = New System.Drawing.Point(214, 97)
        Me.AS400Lib.Name = "AS400Lib"
        Me.AS400Lib.Size = New System.Drawing.Size(200, 21)
        Me.AS400Lib.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.AS400Lib, "Enter the name of your AS400 Data Library.")
        '
        'DtaLibLbl
        '
        Me.DtaLibLbl.AutoSize = True
        Me.DtaLibLbl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtaLibLbl.Location = New System.Drawing.Point(22, 102)
        Me.DtaLibLbl.Name = "DtaLibLbl"
        Me.DtaLibLbl.Size = New System.Drawing.Size(125, 13)
        Me.DtaLibLbl.TabIndex = 23
        Me.DtaLibLbl.Text = "AS400 Data Library :"
        '
        'AS400Info
        '
        Me.AS400Info.BackColor = System.Drawing.Color.Transparent
        Me.AS400Info.Controls.Add(Me.Label3)
        Me.AS400Info.Controls.Add(Me.AS400Lib)
        Me.AS400Info.Controls.Add(Me.AS400Name)
        Me.AS400Info.Controls.Add(Me.Label6)
        Me.AS400Info.Controls.Add(Me.DtaLibLbl)
        Me.AS400Info.Controls.Add(Me.AS400IP)
        Me.AS400Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AS400Info.ForeColor = System.Drawing.Color.SteelBlue
        Me.AS400Info.Location = New System.Drawing.Point(35, 131)
        Me.AS400Info.Name = "AS400Info"
        Me.AS400Info.Size = New System.Drawing.Size(577, 135)
        Me.AS400Info.TabIndex = 25
        Me.AS400Info.TabStop = False
        Me.AS400Info.Text = "AS400 Information"
        '
        'UserPrefs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(659, 589)
        Me.Controls.Add(Me.AS400Info)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Name = "UserPrefs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Company Parameters"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.AS400Info.ResumeLayout(False)
        Me.AS400Info.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CntEmailValLbl As System.Windows.Forms.Label
    Friend WithEvents CompEmailVal As System.Windows.Forms.TextBox
    Friend WithEvents CompEmailEntry As System.Windows.Forms.TextBox
    Friend WithEvents CntEmailLbl As System.Windows.Forms.Label
    Friend WithEvents CompTelEntry As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CntTelnbrLbl As System.Windows.Forms.Label
    Friend WithEvents CompName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AS400Name As System.Windows.Forms.TextBox
    Friend WithEvents SavePrefs As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SmtpMailSvr As System.Windows.Forms.TextBox
    Friend WithEvents SMTPUser As System.Windows.Forms.Label
    Friend WithEvents SmtpAuth As System.Windows.Forms.CheckBox
    Friend WithEvents SmtpPasswd As System.Windows.Forms.TextBox
    Friend WithEvents SmtpUserId As System.Windows.Forms.TextBox
    Friend WithEvents SMTPPass As System.Windows.Forms.Label
    Friend WithEvents ExitView As System.Windows.Forms.Button
    Friend WithEvents UpdateXML As System.Windows.Forms.Button
    Friend WithEvents AS400IP As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AS400Lib As System.Windows.Forms.TextBox
    Friend WithEvents DtaLibLbl As System.Windows.Forms.Label
    Friend WithEvents AS400Info As System.Windows.Forms.GroupBox
End Class
