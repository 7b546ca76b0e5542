<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddRemarks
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
        Me.AddRmkBtn = New System.Windows.Forms.Button
        Me.CancelAct = New System.Windows.Forms.Button
        Me.RepRmksTBox = New System.Windows.Forms.RichTextBox
        Me.NewRmkType = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'AddRmkBtn
        '
        Me.AddRmkBtn.Location = New System.Drawing.Point(355, 234)
        Me.AddRmkBtn.Name = "AddRmkBtn"
        Me.AddRmkBtn.Size = New System.Drawing.Size(66, 22)
        Me.AddRmkBtn.TabIndex = 0
        Me.AddRmkBtn.Text = "Add"
        Me.AddRmkBtn.UseVisualStyleBackColor = True
        '
        'CancelAct
        '
        Me.CancelAct.Location = New System.Drawing.Point(21, 234)
        Me.CancelAct.Name = "CancelAct"
        Me.CancelAct.Size = New System.Drawing.Size(69, 22)
        Me.CancelAct.TabIndex = 1
        Me.CancelAct.Text = "Cancel"
        Me.CancelAct.UseVisualStyleBackColor = True
        '
        'RepRmksTBox
        '
        Me.RepRmksTBox.BackColor = System.Drawing.SystemColors.Info
        Me.RepRmksTBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepRmksTBox.Location = New System.Drawing.Point(21, 61)
        Me.RepRmksTBox.Name = "RepRmksTBox"
        Me.RepRmksTBox.Size = New System.Drawing.Size(400, 167)
        Me.RepRmksTBox.TabIndex = 2
        Me.RepRmksTBox.Text = ""
        '
        'NewRmkType
        '
        Me.NewRmkType.BackColor = System.Drawing.SystemColors.Info
        Me.NewRmkType.Location = New System.Drawing.Point(115, 21)
        Me.NewRmkType.Name = "NewRmkType"
        Me.NewRmkType.Size = New System.Drawing.Size(88, 20)
        Me.NewRmkType.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Remarks Type :"
        '
        'AddRemarks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 265)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NewRmkType)
        Me.Controls.Add(Me.RepRmksTBox)
        Me.Controls.Add(Me.CancelAct)
        Me.Controls.Add(Me.AddRmkBtn)
        Me.Name = "AddRemarks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Remarks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AddRmkBtn As System.Windows.Forms.Button
    Friend WithEvents CancelAct As System.Windows.Forms.Button
    Friend WithEvents RepRmksTBox As System.Windows.Forms.RichTextBox
    Friend WithEvents NewRmkType As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
