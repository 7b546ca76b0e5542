<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutCAM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutCAM))
        Me.CopyRight = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.VerNbr = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CopyRight
        '
        Me.CopyRight.AutoSize = True
        Me.CopyRight.BackColor = System.Drawing.Color.Transparent
        Me.CopyRight.Location = New System.Drawing.Point(14, 226)
        Me.CopyRight.Name = "CopyRight"
        Me.CopyRight.Size = New System.Drawing.Size(0, 13)
        Me.CopyRight.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(14, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Customer Account Maintenance Software"
        '
        'VerNbr
        '
        Me.VerNbr.AutoSize = True
        Me.VerNbr.BackColor = System.Drawing.Color.Transparent
        Me.VerNbr.Location = New System.Drawing.Point(19, 181)
        Me.VerNbr.Name = "VerNbr"
        Me.VerNbr.Size = New System.Drawing.Size(45, 13)
        Me.VerNbr.TabIndex = 2
        Me.VerNbr.Text = "Version:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(229, 226)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AboutCAM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(284, 264)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VerNbr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CopyRight)
        Me.Name = "AboutCAM"
        Me.Text = "About CAM"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CopyRight As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VerNbr As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
