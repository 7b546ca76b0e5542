Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSpareOtherPagesAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel31.TabIndex = 5
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(249, 260)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(186, 23)
        Me.TextBox87.TabIndex = 40
        Me.TextBox87.Text = "TextBox87"
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(249, 235)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(186, 23)
        Me.TextBox88.TabIndex = 39
        Me.TextBox88.Text = "TextBox88"
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(249, 205)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(186, 23)
        Me.TextBox89.TabIndex = 38
        Me.TextBox89.Text = "TextBox89"
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(249, 180)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(186, 23)
        Me.TextBox90.TabIndex = 37
        Me.TextBox90.Text = "TextBox90"
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(249, 130)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(186, 23)
        Me.TextBox91.TabIndex = 36
        Me.TextBox91.Text = "TextBox91"
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(249, 105)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(186, 23)
        Me.TextBox92.TabIndex = 35
        Me.TextBox92.Text = "TextBox92"
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(249, 80)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(186, 23)
        Me.TextBox93.TabIndex = 34
        Me.TextBox93.Text = "TextBox93"
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(249, 55)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(186, 23)
        Me.TextBox94.TabIndex = 33
        Me.TextBox94.Text = "TextBox94"
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(249, 11)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(186, 23)
        Me.TextBox95.TabIndex = 32
        Me.TextBox95.Text = "TextBox95"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(47, 260)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(138, 17)
        Me.Label274.TabIndex = 31
        Me.Label274.Text = "SecondaryLocation :"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(47, 235)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(122, 17)
        Me.Label275.TabIndex = 30
        Me.Label275.Text = "Primary Location :"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(81, 205)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(53, 17)
        Me.Label276.TabIndex = 29
        Me.Label276.Text = "Name :"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(81, 180)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(66, 17)
        Me.Label277.TabIndex = 28
        Me.Label277.Text = "Number :"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(47, 160)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(323, 17)
        Me.Label278.TabIndex = 27
        Me.Label278.Text = "Apartment/Complex/Mobile Home Park Information"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(81, 130)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(126, 17)
        Me.Label279.TabIndex = 26
        Me.Label279.Text = "Community Name :"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(81, 105)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(95, 17)
        Me.Label280.TabIndex = 25
        Me.Label280.Text = "Street Name :"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(81, 80)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(146, 17)
        Me.Label281.TabIndex = 24
        Me.Label281.Text = "Street Number Suffix :"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(81, 55)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(108, 17)
        Me.Label282.TabIndex = 23
        Me.Label282.Text = "Street Number :"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(47, 35)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(111, 17)
        Me.Label283.TabIndex = 22
        Me.Label283.Text = "Service Address"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(47, 10)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(104, 17)
        Me.Label284.TabIndex = 21
        Me.Label284.Text = "Service Name :"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(946, 3)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(55, 13)
        Me.Label285.TabIndex = 0
        Me.Label285.Text = "BillOn Loc"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.Panel32)
        Me.TabPage8.Controls.Add(Me.Panel33)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1177, 292)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "Other"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Location = New System.Drawing.Point(168, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1008, 290)
        Me.Panel32.TabIndex = 1
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(168, 290)
        Me.Panel33.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1177, 292)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "S.O.Entry"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'SOEntryToolStripMenuItem
        '
        Me.SOEntryToolStripMenuItem.Name = "SOEntryToolStripMenuItem"
        Me.SOEntryToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SOEntryToolStripMenuItem.Text = "S O Entry"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1264, 988)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.DataLoadingLbl)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Customer Account Maintenance"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.CustServDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustlookupDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Details.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.CAMInfoPnl.ResumeLayout(False)
        Me.CAMInfoPnl.PerformLayout()
        CType(Me.CAMInfoDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Remarks.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.MRmkPnl.ResumeLayout(False)
        Me.MRmkPnl.PerformLayout()
        CType(Me.MRepRmkDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BRmkPnl.ResumeLayout(False)
        Me.BRmkPnl.PerformLayout()
        CType(Me.BRmkDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Billing.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.MUsecPnl.ResumeLayout(False)
        Me.MUsecPnl.PerformLayout()
        CType(Me.MUsecDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MHoldRelPnl.ResumeLayout(False)
        Me.MHoldRelPnl.PerformLayout()
        Me.MDraftPnl.ResumeLayout(False)
        Me.MDraftPnl.PerformLayout()
        Me.MBillPayPnl.ResumeLayout(False)
        Me.MBillPayPnl.PerformLayout()
        CType(Me.PayHistDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MCurChgsPnl.ResumeLayout(False)
        Me.MCurChgsPnl.PerformLayout()
        CType(Me.MCurChgsDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OCC.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.OCCHistPnl.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.OCCHistDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OCCDescPnl.ResumeLayout(False)
        Me.OCCDescPnl.PerformLayout()
        CType(Me.OCCDescDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.DirPanel.ResumeLayout(False)
        Me.DirPanel.PerformLayout()
        Me.LocPanel.ResumeLayout(False)
        Me.LocPanel.PerformLayout()
        Me.EBPPPanel.ResumeLayout(False)
        Me.EBPPPanel.PerformLayout()
        Me.EBPPIndc.ResumeLayout(False)
        Me.EBPPIndc.PerformLayout()
        Me.EmpPanel.ResumeLayout(False)
        Me.EmpPanel.PerformLayout()
        Me.BillOnTab.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.BUsecPnl.ResumeLayout(False)
        Me.BUsecPnl.PerformLayout()
        CType(Me.BUsecDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BOCCHistPnl.ResumeLayout(False)
        Me.BOCCHistPnl.PerformLayout()
        CType(Me.BOCCHistDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BLocPnl.ResumeLayout(False)
        Me.BLocPnl.PerformLayout()
        Me.Other.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
