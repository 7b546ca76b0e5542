<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Signon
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Signon))
    Me.UserIDInput = New System.Windows.Forms.TextBox
    Me.UserId = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.PwdInput = New System.Windows.Forms.TextBox
    Me.AS400Logon = New System.Windows.Forms.Button
    Me.Button1 = New System.Windows.Forms.Button
    Me.GroupBox8 = New System.Windows.Forms.GroupBox
    Me.AS400LibLbl = New System.Windows.Forms.Label
    Me.AS400NameLbl = New System.Windows.Forms.Label
    Me.Label119 = New System.Windows.Forms.Label
    Me.Label118 = New System.Windows.Forms.Label
    Me.Label52 = New System.Windows.Forms.Label
    Me.TodaysDate = New System.Windows.Forms.Label
    Me.GroupBox8.SuspendLayout()
    Me.SuspendLayout()
    '
    'UserIDInput
    '
    Me.UserIDInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.UserIDInput.BackColor = System.Drawing.SystemColors.Info
    Me.UserIDInput.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.UserIDInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UserIDInput.Location = New System.Drawing.Point(330, 200)
    Me.UserIDInput.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.UserIDInput.Name = "UserIDInput"
    Me.UserIDInput.Size = New System.Drawing.Size(230, 22)
    Me.UserIDInput.TabIndex = 0
    '
    'UserId
    '
    Me.UserId.AutoSize = True
    Me.UserId.BackColor = System.Drawing.Color.Transparent
    Me.UserId.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UserId.Location = New System.Drawing.Point(173, 203)
    Me.UserId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.UserId.Name = "UserId"
    Me.UserId.Size = New System.Drawing.Size(102, 16)
    Me.UserId.TabIndex = 1
    Me.UserId.Text = "AS/400 User ID:"
    '
    'Label1
    '
    Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Location = New System.Drawing.Point(283, 115)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(166, 20)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "AS/400 Logon Screen"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(173, 262)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(117, 16)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "AS/400 Password:"
    '
    'PwdInput
    '
    Me.PwdInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.PwdInput.BackColor = System.Drawing.SystemColors.Info
    Me.PwdInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PwdInput.Location = New System.Drawing.Point(331, 258)
    Me.PwdInput.MaxLength = 25
    Me.PwdInput.Name = "PwdInput"
    Me.PwdInput.Size = New System.Drawing.Size(229, 22)
    Me.PwdInput.TabIndex = 4
    Me.PwdInput.UseSystemPasswordChar = True
    '
    'AS400Logon
    '
    Me.AS400Logon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.AS400Logon.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.AS400Logon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AS400Logon.ForeColor = System.Drawing.SystemColors.WindowText
    Me.AS400Logon.Location = New System.Drawing.Point(586, 303)
    Me.AS400Logon.Name = "AS400Logon"
    Me.AS400Logon.Size = New System.Drawing.Size(103, 26)
    Me.AS400Logon.TabIndex = 5
    Me.AS400Logon.Text = "Logon"
    Me.AS400Logon.UseVisualStyleBackColor = True
    '
    'Button1
    '
    Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Button1.Location = New System.Drawing.Point(24, 301)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(103, 26)
    Me.Button1.TabIndex = 6
    Me.Button1.Text = "Cancel "
    Me.Button1.UseVisualStyleBackColor = True
    '
    'GroupBox8
    '
    Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
    Me.GroupBox8.Controls.Add(Me.AS400LibLbl)
    Me.GroupBox8.Controls.Add(Me.AS400NameLbl)
    Me.GroupBox8.Controls.Add(Me.Label119)
    Me.GroupBox8.Controls.Add(Me.Label118)
    Me.GroupBox8.Controls.Add(Me.Label52)
    Me.GroupBox8.Controls.Add(Me.TodaysDate)
    Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox8.Location = New System.Drawing.Point(424, 5)
    Me.GroupBox8.Name = "GroupBox8"
    Me.GroupBox8.Size = New System.Drawing.Size(279, 78)
    Me.GroupBox8.TabIndex = 33
    Me.GroupBox8.TabStop = False
    Me.GroupBox8.Text = "System Connection"
    '
    'AS400LibLbl
    '
    Me.AS400LibLbl.AutoSize = True
    Me.AS400LibLbl.BackColor = System.Drawing.Color.Transparent
    Me.AS400LibLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AS400LibLbl.Location = New System.Drawing.Point(186, 34)
    Me.AS400LibLbl.Name = "AS400LibLbl"
    Me.AS400LibLbl.Size = New System.Drawing.Size(86, 17)
    Me.AS400LibLbl.TabIndex = 31
    Me.AS400LibLbl.Text = "Data Library"
    '
    'AS400NameLbl
    '
    Me.AS400NameLbl.AutoSize = True
    Me.AS400NameLbl.BackColor = System.Drawing.Color.Transparent
    Me.AS400NameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AS400NameLbl.Location = New System.Drawing.Point(186, 13)
    Me.AS400NameLbl.Name = "AS400NameLbl"
    Me.AS400NameLbl.Size = New System.Drawing.Size(87, 17)
    Me.AS400NameLbl.TabIndex = 30
    Me.AS400NameLbl.Text = "AS400Name"
    '
    'Label119
    '
    Me.Label119.AutoSize = True
    Me.Label119.BackColor = System.Drawing.Color.Transparent
    Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label119.Location = New System.Drawing.Point(26, 34)
    Me.Label119.Name = "Label119"
    Me.Label119.Size = New System.Drawing.Size(116, 17)
    Me.Label119.TabIndex = 29
    Me.Label119.Text = "Working Library :"
    '
    'Label118
    '
    Me.Label118.AutoSize = True
    Me.Label118.BackColor = System.Drawing.Color.Transparent
    Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label118.Location = New System.Drawing.Point(26, 13)
    Me.Label118.Name = "Label118"
    Me.Label118.Size = New System.Drawing.Size(103, 17)
    Me.Label118.TabIndex = 28
    Me.Label118.Text = "System Name :"
    '
    'Label52
    '
    Me.Label52.AutoSize = True
    Me.Label52.BackColor = System.Drawing.Color.Transparent
    Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label52.Location = New System.Drawing.Point(26, 55)
    Me.Label52.Name = "Label52"
    Me.Label52.Size = New System.Drawing.Size(104, 17)
    Me.Label52.TabIndex = 25
    Me.Label52.Text = "Today's Date : "
    '
    'TodaysDate
    '
    Me.TodaysDate.AutoSize = True
    Me.TodaysDate.BackColor = System.Drawing.Color.Transparent
    Me.TodaysDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TodaysDate.Location = New System.Drawing.Point(186, 55)
    Me.TodaysDate.Name = "TodaysDate"
    Me.TodaysDate.Size = New System.Drawing.Size(85, 17)
    Me.TodaysDate.TabIndex = 24
    Me.TodaysDate.Text = "TodaysDate"
    '
    'Signon
    '
    Me.AcceptButton = Me.AS400Logon
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.ClientSize = New System.Drawing.Size(709, 339)
    Me.Controls.Add(Me.GroupBox8)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.AS400Logon)
    Me.Controls.Add(Me.PwdInput)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.UserId)
    Me.Controls.Add(Me.UserIDInput)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ForeColor = System.Drawing.Color.SteelBlue
    Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.Name = "Signon"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Signon"
    Me.GroupBox8.ResumeLayout(False)
    Me.GroupBox8.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents UserIDInput As System.Windows.Forms.TextBox
  Friend WithEvents UserId As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents PwdInput As System.Windows.Forms.TextBox
  Friend WithEvents AS400Logon As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
  Friend WithEvents AS400LibLbl As System.Windows.Forms.Label
  Friend WithEvents AS400NameLbl As System.Windows.Forms.Label
  Friend WithEvents Label119 As System.Windows.Forms.Label
  Friend WithEvents Label118 As System.Windows.Forms.Label
  Friend WithEvents Label52 As System.Windows.Forms.Label
  Friend WithEvents TodaysDate As System.Windows.Forms.Label
End Class
