Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCustomerBoxAndMenu()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'CustStNm
        '
        Me.CustStNm.Name = "CustStNm"
        Me.CustStNm.Size = New System.Drawing.Size(198, 20)
        Me.CustStNm.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.CustStNm, "Double Click to go to Google Maps on this address.")
        '
        'CustCity
        '
        Me.CustCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustCity.Location = New System.Drawing.Point(404, 107)
        Me.CustCity.Name = "CustCity"
        Me.CustCity.Size = New System.Drawing.Size(163, 20)
        Me.CustCity.TabIndex = 6
        '
        'CustSt
        '
        Me.CustSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustSt.Location = New System.Drawing.Point(566, 107)
        Me.CustSt.Name = "CustSt"
        Me.CustSt.Size = New System.Drawing.Size(49, 20)
        Me.CustSt.TabIndex = 7
        '
        'CustZip
        '
        Me.CustZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustZip.Location = New System.Drawing.Point(614, 107)
        Me.CustZip.Name = "CustZip"
        Me.CustZip.Size = New System.Drawing.Size(129, 20)
        Me.CustZip.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Telephone Number :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Account Number :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Name :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(127, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(231, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Billing Address :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(407, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "City"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(569, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "State"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(617, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "ZipCode"
        '
        'ContactNbr
        '
        Me.ContactNbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactNbr.Location = New System.Drawing.Point(558, 40)
        Me.ContactNbr.Name = "ContactNbr"
        Me.ContactNbr.Size = New System.Drawing.Size(166, 20)
        Me.ContactNbr.TabIndex = 18
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(561, 25)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(87, 13)
        Me.Label56.TabIndex = 19
        Me.Label56.Text = "Contact Number "
        '
        'KeyWord
        '
        Me.KeyWord.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeyWord.Location = New System.Drawing.Point(723, 40)
        Me.KeyWord.Name = "KeyWord"
        Me.KeyWord.Size = New System.Drawing.Size(128, 20)
        Me.KeyWord.TabIndex = 20
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(726, 25)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 13)
        Me.Label57.TabIndex = 21
        Me.Label57.Text = "Keyword"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(793, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox1.Controls.Add(Me.BadNbrSw)
        Me.GroupBox1.Controls.Add(Me.Label135)
        Me.GroupBox1.Controls.Add(Me.ServZip)
        Me.GroupBox1.Controls.Add(Me.ServStat)
        Me.GroupBox1.Controls.Add(Me.ServCity)
        Me.GroupBox1.Controls.Add(Me.ServStNm)
        Me.GroupBox1.Controls.Add(Me.ServStNo)
        Me.GroupBox1.Controls.Add(Me.AcctNmbr)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.EMailAddr)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.KeyWord)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.ContactNbr)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CustZip)
        Me.GroupBox1.Controls.Add(Me.CustSt)
        Me.GroupBox1.Controls.Add(Me.CustCity)
        Me.GroupBox1.Controls.Add(Me.CustStNm)
        Me.GroupBox1.Controls.Add(Me.CustStNo)
        Me.GroupBox1.Controls.Add(Me.CustName)
        Me.GroupBox1.Controls.Add(Me.TelNbr)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 114)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(916, 155)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Customer Lookup"
        '
        'BadNbrSw
        '
        Me.BadNbrSw.AutoSize = True
        Me.BadNbrSw.BackColor = System.Drawing.Color.Red
        Me.BadNbrSw.Location = New System.Drawing.Point(255, 21)
        Me.BadNbrSw.Name = "BadNbrSw"
        Me.BadNbrSw.Size = New System.Drawing.Size(97, 13)
        Me.BadNbrSw.TabIndex = 31
        Me.BadNbrSw.Text = "Missing Information"
        Me.BadNbrSw.Visible = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(12, 133)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(90, 13)
        Me.Label135.TabIndex = 30
        Me.Label135.Text = "Service Address :"
        '
        'ServZip
        '
        Me.ServZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServZip.Location = New System.Drawing.Point(614, 131)
        Me.ServZip.Name = "ServZip"
        Me.ServZip.Size = New System.Drawing.Size(129, 20)
        Me.ServZip.TabIndex = 29
        '
        'ServStat
        '
        Me.ServStat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServStat.Location = New System.Drawing.Point(566, 131)
        Me.ServStat.Name = "ServStat"
        Me.ServStat.Size = New System.Drawing.Size(49, 20)
        Me.ServStat.TabIndex = 28
        '
        'ServCity
        '
        Me.ServCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServCity.Location = New System.Drawing.Point(404, 131)
        Me.ServCity.Name = "ServCity"
        Me.ServCity.Size = New System.Drawing.Size(163, 20)
        Me.ServCity.TabIndex = 27
        '
        'ServStNm
        '
        Me.ServStNm.BackColor = System.Drawing.SystemColors.Menu
        Me.ServStNm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServStNm.Location = New System.Drawing.Point(207, 131)
        Me.ServStNm.Name = "ServStNm"
        Me.ServStNm.Size = New System.Drawing.Size(198, 20)
        Me.ServStNm.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ServStNm, "Double Click to go to Google Maps on this address.")
        '
        'ServStNo
        '
        Me.ServStNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServStNo.Location = New System.Drawing.Point(124, 131)
        Me.ServStNo.Name = "ServStNo"
        Me.ServStNo.Size = New System.Drawing.Size(84, 20)
        Me.ServStNo.TabIndex = 25
        '
        'AcctNmbr
        '
        Me.AcctNmbr.AllowPromptAsInput = False
        Me.AcctNmbr.BackColor = System.Drawing.SystemColors.Menu
        Me.AcctNmbr.BeepOnError = True
        Me.AcctNmbr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AcctNmbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctNmbr.HidePromptOnLeave = True
        Me.AcctNmbr.HideSelection = False
        Me.AcctNmbr.Location = New System.Drawing.Point(124, 40)
        Me.AcctNmbr.Mask = "00000000"
        Me.AcctNmbr.Name = "AcctNmbr"
        Me.AcctNmbr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.AcctNmbr.ResetOnPrompt = False
        Me.AcctNmbr.ResetOnSpace = False
        Me.AcctNmbr.Size = New System.Drawing.Size(120, 20)
        Me.AcctNmbr.TabIndex = 2
        Me.AcctNmbr.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(466, 67)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 13)
        Me.Label72.TabIndex = 24
        Me.Label72.Text = "Email Address :"
        '
        'EMailAddr
        '
        Me.EMailAddr.BackColor = System.Drawing.SystemColors.Window
        Me.EMailAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMailAddr.Location = New System.Drawing.Point(558, 64)
        Me.EMailAddr.Name = "EMailAddr"
        Me.EMailAddr.Size = New System.Drawing.Size(250, 20)
        Me.EMailAddr.TabIndex = 23
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ProgressBar1.Location = New System.Drawing.Point(426, 62)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(397, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 20
        Me.ProgressBar1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 26
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.toolStripSeparator1, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SOEntryToolStripMenuItem})
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(143, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(141, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(141, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreferencesToolStripMenuItem, Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ExportToExcelToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ChangeToolStripMenuItem
        '
        Me.ChangeToolStripMenuItem.Name = "ChangeToolStripMenuItem"
        Me.ChangeToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ChangeToolStripMenuItem.Text = "Change"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'ExportToExcelToolStripMenuItem
        '
        Me.ExportToExcelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentServicesToolStripMenuItem})
        Me.ExportToExcelToolStripMenuItem.Name = "ExportToExcelToolStripMenuItem"
        Me.ExportToExcelToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ExportToExcelToolStripMenuItem.Text = "Export to Excel"
        '
        'CurrentServicesToolStripMenuItem
        '
        Me.CurrentServicesToolStripMenuItem.Name = "CurrentServicesToolStripMenuItem"
        Me.CurrentServicesToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CurrentServicesToolStripMenuItem.Text = "Current Services"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdatesToolStripMenuItem, Me.AutomaticUpdatesFromCTAServerToolStripMenuItem, Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'AutomaticUpdatesFromCTAServerToolStripMenuItem
        '
        Me.AutomaticUpdatesFromCTAServerToolStripMenuItem.Checked = True
        Me.AutomaticUpdatesFromCTAServerToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutomaticUpdatesFromCTAServerToolStripMenuItem.Name = "AutomaticUpdatesFromCTAServerToolStripMenuItem"
        Me.AutomaticUpdatesFromCTAServerToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.AutomaticUpdatesFromCTAServerToolStripMenuItem.Text = "Automatic Updates from CTA Server"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(263, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(266, 22)
        Me.AboutToolStripMenuItem1.Text = "&About..."
        '
        'DataLoadingLbl
        '
        Me.DataLoadingLbl.AutoSize = True
        Me.DataLoadingLbl.BackColor = System.Drawing.Color.Transparent
        Me.DataLoadingLbl.Location = New System.Drawing.Point(522, 88)
        Me.DataLoadingLbl.Name = "DataLoadingLbl"
        Me.DataLoadingLbl.Size = New System.Drawing.Size(210, 13)
        Me.DataLoadingLbl.TabIndex = 27
        Me.DataLoadingLbl.Text = "Loading Customer Information ...................."
        Me.DataLoadingLbl.Visible = False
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
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.AS400LibLbl)
        Me.GroupBox8.Controls.Add(Me.AS400NameLbl)
        Me.GroupBox8.Controls.Add(Me.Label119)
        Me.GroupBox8.Controls.Add(Me.Label118)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.TodaysDate)
        Me.GroupBox8.Location = New System.Drawing.Point(974, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(279, 78)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "System Connection"
        '
        'UpdateController1
        '
        Me.UpdateController1.AllowElevatedPrivileges = False
        Me.UpdateController1.ApplicationId = New System.Guid("00000000-0000-0000-0000-000000000000")
        Me.UpdateController1.BypassProxyOnLocal = True
        Me.UpdateController1.CurrentUpdate = Nothing
        Me.UpdateController1.PublicKeyToken = resources.GetString("UpdateController1.PublicKeyToken")
        Me.UpdateController1.UpdateLocation = "http://updates.example/downloads/Programs/CAM/Updates"
        Me.UpdateController1.UseHostAssemblyVersion = True
        Me.UpdateController1.Version = CType(resources.GetObject("UpdateController1.Version"), System.Version)
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(955, 5)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(35, 13)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Drafts"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(955, 5)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(35, 13)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "Drafts"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "CreditClassDS"
        Me.DataSet1.EnforceConstraints = False
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.TableName = "Table1"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1177, 292)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "Details"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label68)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Controls.Add(Me.Label141)
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.Label160)
        Me.Panel5.Controls.Add(Me.TextBox5)
        Me.Panel5.Controls.Add(Me.TextBox6)
        Me.Panel5.Controls.Add(Me.TextBox7)
        Me.Panel5.Controls.Add(Me.TextBox8)
        Me.Panel5.Controls.Add(Me.TextBox9)
        Me.Panel5.Controls.Add(Me.TextBox10)
        Me.Panel5.Controls.Add(Me.TextBox11)
        Me.Panel5.Controls.Add(Me.TextBox12)
        Me.Panel5.Controls.Add(Me.TextBox13)
        Me.Panel5.Controls.Add(Me.TextBox14)
        Me.Panel5.Controls.Add(Me.TextBox15)
        Me.Panel5.Controls.Add(Me.TextBox16)
        Me.Panel5.Controls.Add(Me.TextBox17)
        Me.Panel5.Controls.Add(Me.TextBox18)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.TextBox20)
        Me.Panel5.Controls.Add(Me.TextBox21)
        Me.Panel5.Controls.Add(Me.TextBox22)
        Me.Panel5.Controls.Add(Me.TextBox23)
        Me.Panel5.Controls.Add(Me.TextBox24)
        Me.Panel5.Controls.Add(Me.Label161)
        Me.Panel5.Controls.Add(Me.GroupBox9)
        Me.Panel5.Controls.Add(Me.GroupBox10)
        Me.Panel5.Controls.Add(Me.Label172)
        Me.Panel5.Controls.Add(Me.Label173)
        Me.Panel5.Controls.Add(Me.Label174)
        Me.Panel5.Controls.Add(Me.Label175)
        Me.Panel5.Controls.Add(Me.Label176)
        Me.Panel5.Controls.Add(Me.Label177)
        Me.Panel5.Controls.Add(Me.Label178)
        Me.Panel5.Controls.Add(Me.Label179)
        Me.Panel5.Controls.Add(Me.Label180)
        Me.Panel5.Controls.Add(Me.Label181)
        Me.Panel5.Controls.Add(Me.Label182)
        Me.Panel5.Controls.Add(Me.Label183)
        Me.Panel5.Controls.Add(Me.Label184)
        Me.Panel5.Controls.Add(Me.Label185)
        Me.Panel5.Controls.Add(Me.Label186)
        Me.Panel5.Controls.Add(Me.Label187)
        Me.Panel5.Controls.Add(Me.Label188)
        Me.Panel5.Controls.Add(Me.Label189)
        Me.Panel5.Controls.Add(Me.Label190)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1176, 290)
        Me.Panel5.TabIndex = 0
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(1129, 4)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(39, 13)
        Me.Label68.TabIndex = 50
        Me.Label68.Text = "Details"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(655, 226)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 23)
        Me.TextBox1.TabIndex = 49
        Me.TextBox1.Text = "TextBox1"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(531, 226)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(126, 17)
        Me.Label141.TabIndex = 48
        Me.Label141.Text = "Credit Card Draft : "
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(688, 106)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 23)
        Me.TextBox2.TabIndex = 47
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(688, 76)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(32, 23)
        Me.TextBox3.TabIndex = 46
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(443, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(63, 23)
        Me.TextBox4.TabIndex = 45
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(337, 136)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(105, 17)
        Me.Label160.TabIndex = 44
        Me.Label160.Text = "Estimated Toll :"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(655, 166)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(63, 23)
        Me.TextBox5.TabIndex = 43
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(443, 196)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(264, 23)
        Me.TextBox6.TabIndex = 42
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(527, 255)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(126, 23)
        Me.TextBox7.TabIndex = 41
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(443, 166)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(126, 23)
        Me.TextBox8.TabIndex = 40
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(580, 106)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 23)
        Me.TextBox9.TabIndex = 39
        Me.TextBox9.Text = "TextBox9"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(443, 106)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(63, 23)
        Me.TextBox10.TabIndex = 38
        Me.TextBox10.Text = "TextBox10"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(580, 76)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 23)
        Me.TextBox11.TabIndex = 37
        Me.TextBox11.Text = "TextBox11"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(443, 76)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(63, 23)
        Me.TextBox12.TabIndex = 36
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(528, 46)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(126, 23)
        Me.TextBox13.TabIndex = 35
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(527, 16)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(126, 23)
        Me.TextBox14.TabIndex = 34
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(180, 255)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(126, 23)
        Me.TextBox15.TabIndex = 33
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(180, 226)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(126, 23)
        Me.TextBox16.TabIndex = 31
        Me.TextBox16.Text = "TextBox16"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(180, 196)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(126, 23)
        Me.TextBox17.TabIndex = 30
        Me.TextBox17.Text = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(180, 166)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(126, 23)
        Me.TextBox18.TabIndex = 29
        Me.TextBox18.Text = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(180, 136)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(126, 23)
        Me.TextBox19.TabIndex = 28
        Me.TextBox19.Text = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(180, 106)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(126, 23)
        Me.TextBox20.TabIndex = 27
        Me.TextBox20.Text = "TextBox20"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(443, 226)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(65, 23)
        Me.TextBox21.TabIndex = 26
        Me.TextBox21.Text = "TextBox21"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(180, 76)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(126, 23)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.Text = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(180, 46)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(126, 23)
        Me.TextBox23.TabIndex = 24
        Me.TextBox23.Text = "TextBox23"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(180, 16)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(126, 23)
        Me.TextBox24.TabIndex = 23
        Me.TextBox24.Text = "TextBox24"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(337, 258)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(155, 17)
        Me.Label161.TabIndex = 22
        Me.Label161.Text = "Capital Credit Account :"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label162)
        Me.GroupBox9.Controls.Add(Me.Label164)
        Me.GroupBox9.Controls.Add(Me.Label165)
        Me.GroupBox9.Location = New System.Drawing.Point(737, 147)
    End Sub
End Class
