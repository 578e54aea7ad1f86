Option Strict Off
Option Explicit On

Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainWindow))
        Me.lbl65.Size = New System.Drawing.Size(34, 13)
        Me.lbl65.TabIndex = 5
        Me.lbl65.Text = "00:00"
        Me.lbl64.AutoSize = True
        Me.lbl64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl64.Location = New System.Drawing.Point(122, 3)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(34, 13)
        Me.lbl64.TabIndex = 4
        Me.lbl64.Text = "00:00"
        Me.lbl63.AutoSize = True
        Me.lbl63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl63.Location = New System.Drawing.Point(71, 18)
        Me.lbl63.Name = "lbl63"
        Me.lbl63.Size = New System.Drawing.Size(34, 13)
        Me.lbl63.TabIndex = 3
        Me.lbl63.Text = "00:00"
        Me.lbl61.AutoSize = True
        Me.lbl61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl61.Location = New System.Drawing.Point(22, 18)
        Me.lbl61.Name = "lbl61"
        Me.lbl61.Size = New System.Drawing.Size(34, 13)
        Me.lbl61.TabIndex = 1
        Me.lbl61.Text = "00:00"
        Me.lbl60.AutoSize = True
        Me.lbl60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl60.Location = New System.Drawing.Point(22, 3)
        Me.lbl60.Name = "lbl60"
        Me.lbl60.Size = New System.Drawing.Size(34, 13)
        Me.lbl60.TabIndex = 0
        Me.lbl60.Text = "00:00"
        Me.Plegend5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Plegend5.Controls.Add(Me.lbl42)
        Me.Plegend5.Controls.Add(Me.Label140)
        Me.Plegend5.Controls.Add(Me.Label141)
        Me.Plegend5.Controls.Add(Me.Label142)
        Me.Plegend5.Controls.Add(Me.Label143)
        Me.Plegend5.Controls.Add(Me.Label144)
        Me.Plegend5.Controls.Add(Me.Label145)
        Me.Plegend5.Controls.Add(Me.Label146)
        Me.Plegend5.Controls.Add(Me.Label147)
        Me.Plegend5.Controls.Add(Me.Label148)
        Me.Plegend5.Controls.Add(Me.Label149)
        Me.Plegend5.Controls.Add(Me.lbl49)
        Me.Plegend5.Controls.Add(Me.lbl46)
        Me.Plegend5.Controls.Add(Me.lbl47)
        Me.Plegend5.Controls.Add(Me.lbl48)
        Me.Plegend5.Controls.Add(Me.lbl45)
        Me.Plegend5.Controls.Add(Me.lbl44)
        Me.Plegend5.Controls.Add(Me.lbl43)
        Me.Plegend5.Controls.Add(Me.lbl41)
        Me.Plegend5.Controls.Add(Me.lbl40)
        Me.Plegend5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plegend5.Location = New System.Drawing.Point(173, 16)
        Me.Plegend5.Name = "Plegend5"
        Me.Plegend5.Size = New System.Drawing.Size(275, 32)
        Me.Plegend5.TabIndex = 444
        Me.Plegend5.Visible = False
        Me.lbl42.AutoSize = True
        Me.lbl42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl42.Location = New System.Drawing.Point(71, 3)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(34, 13)
        Me.lbl42.TabIndex = 2
        Me.lbl42.Text = "00:00"
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Cyan
        Me.Label140.Location = New System.Drawing.Point(211, 17)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(19, 12)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "off:"
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Cyan
        Me.Label141.Location = New System.Drawing.Point(211, 2)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(18, 12)
        Me.Label141.TabIndex = 18
        Me.Label141.Text = "on:"
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Cyan
        Me.Label142.Location = New System.Drawing.Point(155, 17)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(19, 12)
        Me.Label142.TabIndex = 17
        Me.Label142.Text = "off:"
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Cyan
        Me.Label143.Location = New System.Drawing.Point(156, 2)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(18, 12)
        Me.Label143.TabIndex = 16
        Me.Label143.Text = "on:"
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Cyan
        Me.Label144.Location = New System.Drawing.Point(105, 17)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(19, 12)
        Me.Label144.TabIndex = 15
        Me.Label144.Text = "off:"
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Cyan
        Me.Label145.Location = New System.Drawing.Point(106, 2)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(18, 12)
        Me.Label145.TabIndex = 14
        Me.Label145.Text = "on:"
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Cyan
        Me.Label146.Location = New System.Drawing.Point(56, 17)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(19, 12)
        Me.Label146.TabIndex = 13
        Me.Label146.Text = "off:"
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Cyan
        Me.Label147.Location = New System.Drawing.Point(56, 2)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(18, 12)
        Me.Label147.TabIndex = 12
        Me.Label147.Text = "on:"
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Cyan
        Me.Label148.Location = New System.Drawing.Point(3, 18)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(19, 12)
        Me.Label148.TabIndex = 11
        Me.Label148.Text = "off:"
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Cyan
        Me.Label149.Location = New System.Drawing.Point(3, 2)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(18, 12)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "on:"
        Me.lbl49.AutoSize = True
        Me.lbl49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl49.Location = New System.Drawing.Point(227, 18)
        Me.lbl49.Name = "lbl49"
        Me.lbl49.Size = New System.Drawing.Size(34, 13)
        Me.lbl49.TabIndex = 9
        Me.lbl49.Text = "00:00"
        Me.lbl47.AutoSize = True
        Me.lbl47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl47.Location = New System.Drawing.Point(174, 17)
        Me.lbl47.Name = "lbl47"
        Me.lbl47.Size = New System.Drawing.Size(34, 13)
        Me.lbl47.TabIndex = 7
        Me.lbl47.Text = "00:00"
        Me.lbl48.AutoSize = True
        Me.lbl48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl48.Location = New System.Drawing.Point(227, 3)
        Me.lbl48.Name = "lbl48"
        Me.lbl48.Size = New System.Drawing.Size(34, 13)
        Me.lbl48.TabIndex = 6
        Me.lbl48.Text = "00:00"
        Me.lbl43.AutoSize = True
        Me.lbl43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl43.Location = New System.Drawing.Point(71, 18)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(34, 13)
        Me.lbl43.TabIndex = 3
        Me.lbl43.Text = "00:00"
        Me.lbl41.AutoSize = True
        Me.lbl41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl41.Location = New System.Drawing.Point(22, 18)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(34, 13)
        Me.lbl41.TabIndex = 1
        Me.lbl41.Text = "00:00"
        Me.lbl40.AutoSize = True
        Me.lbl40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl40.Location = New System.Drawing.Point(22, 3)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(34, 13)
        Me.lbl40.TabIndex = 0
        Me.lbl40.Text = "00:00"
        Me._Description_6.BackColor = System.Drawing.SystemColors.Control
        Me._Description_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_6, CType(6, Short))
        Me._Description_6.Location = New System.Drawing.Point(270, 96)
        Me._Description_6.Name = "_Description_6"
        Me._Description_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_6.Size = New System.Drawing.Size(137, 17)
        Me._Description_6.TabIndex = 438
        Me._Description_6.Text = "Undefined"
        Me._Description_5.BackColor = System.Drawing.SystemColors.Control
        Me._Description_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_5, CType(5, Short))
        Me._Description_5.Location = New System.Drawing.Point(270, 64)
        Me._Description_5.Name = "_Description_5"
        Me._Description_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_5.Size = New System.Drawing.Size(137, 17)
        Me._Description_5.TabIndex = 437
        Me._Description_5.Text = "Undefined"
        Me._Description_4.BackColor = System.Drawing.SystemColors.Control
        Me._Description_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_4, CType(4, Short))
        Me._Description_4.Location = New System.Drawing.Point(270, 32)
        Me._Description_4.Name = "_Description_4"
        Me._Description_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_4.Size = New System.Drawing.Size(137, 17)
        Me._Description_4.TabIndex = 436
        Me._Description_4.Text = "Undefined"
        Me._Description_3.BackColor = System.Drawing.SystemColors.Control
        Me._Description_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_3, CType(3, Short))
        Me._Description_3.Location = New System.Drawing.Point(48, 128)
        Me._Description_3.Name = "_Description_3"
        Me._Description_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_3.Size = New System.Drawing.Size(137, 17)
        Me._Description_3.TabIndex = 435
        Me._Description_3.Text = "Undefined"
        Me._Description_2.BackColor = System.Drawing.SystemColors.Control
        Me._Description_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_2, CType(2, Short))
        Me._Description_2.Location = New System.Drawing.Point(48, 96)
        Me._Description_2.Name = "_Description_2"
        Me._Description_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_2.Size = New System.Drawing.Size(137, 17)
        Me._Description_2.TabIndex = 434
        Me._Description_2.Text = "Undefined"
        Me._Description_1.BackColor = System.Drawing.SystemColors.Control
        Me._Description_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_1, CType(1, Short))
        Me._Description_1.Location = New System.Drawing.Point(48, 64)
        Me._Description_1.Name = "_Description_1"
        Me._Description_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_1.Size = New System.Drawing.Size(137, 15)
        Me._Description_1.TabIndex = 433
        Me._Description_1.Text = "Undefined"
        Me._Description_0.BackColor = System.Drawing.SystemColors.Control
        Me._Description_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_0, CType(0, Short))
        Me._Description_0.Location = New System.Drawing.Point(48, 32)
        Me._Description_0.Name = "_Description_0"
        Me._Description_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_0.Size = New System.Drawing.Size(137, 16)
        Me._Description_0.TabIndex = 432
        Me._Description_0.Text = "Undefined"
        Me._Description_7.BackColor = System.Drawing.SystemColors.Control
        Me._Description_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Description_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.SetIndex(Me._Description_7, CType(7, Short))
        Me._Description_7.Location = New System.Drawing.Point(270, 128)
        Me._Description_7.Name = "_Description_7"
        Me._Description_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Description_7.Size = New System.Drawing.Size(137, 17)
        Me._Description_7.TabIndex = 439
        Me._Description_7.Text = "Undefined"
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._pattern_1)
        Me.Frame1.Controls.Add(Me._pattern_0)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me._pattern_7)
        Me.Frame1.Controls.Add(Me._pattern_6)
        Me.Frame1.Controls.Add(Me._PatternCover_0)
        Me.Frame1.Controls.Add(Me._pattern_5)
        Me.Frame1.Controls.Add(Me._pattern_3)
        Me.Frame1.Controls.Add(Me._pattern_4)
        Me.Frame1.Controls.Add(Me._PatternCover_1)
        Me.Frame1.Controls.Add(Me._pattern_2)
        Me.Frame1.Controls.Add(Me._PatternCover_2)
        Me.Frame1.Controls.Add(Me._PatternCover_3)
        Me.Frame1.Controls.Add(Me._PatternCover_4)
        Me.Frame1.Controls.Add(Me._PatternCover_5)
        Me.Frame1.Controls.Add(Me._PatternCover_6)
        Me.Frame1.Controls.Add(Me._PatternCover_7)
        Me.Frame1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Frame1.Location = New System.Drawing.Point(28, 3)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(409, 97)
        Me.Frame1.TabIndex = 152
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Pattern"
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(13, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(372, 17)
        Me.Label5.TabIndex = 161
        Me.Label5.Text = "Double click an icon to apply a pattern to a selection."
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.LinkLabel1)
        Me.Frame2.Controls.Add(Me.DateTimePicker1)
        Me.Frame2.Controls.Add(Me.DateTimePicker2)
        Me.Frame2.Controls.Add(Me.DaySelectionCbo)
        Me.Frame2.Controls.Add(Me.Go1Cbt)
        Me.Frame2.Controls.Add(Me._ModeOpt_0)
        Me.Frame2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Frame2.Location = New System.Drawing.Point(28, 103)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(409, 56)
        Me.Frame2.TabIndex = 146
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Selection Rule"
        Me._ModeOpt_0.BackColor = System.Drawing.SystemColors.Control
        Me._ModeOpt_0.Checked = True
        Me._ModeOpt_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ModeOpt_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ModeOpt_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ModeOpt.SetIndex(Me._ModeOpt_0, CType(0, Short))
        Me._ModeOpt_0.Location = New System.Drawing.Point(8, 31)
        Me._ModeOpt_0.Name = "_ModeOpt_0"
        Me._ModeOpt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ModeOpt_0.Size = New System.Drawing.Size(353, 17)
        Me._ModeOpt_0.TabIndex = 150
        Me._ModeOpt_0.TabStop = True
        Me._ModeOpt_0.Text = "All                                                     between                                              and"
        Me._ModeOpt_0.UseVisualStyleBackColor = False
        Me._SSTab1_TabPage2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me._SSTab1_TabPage2.Controls.Add(Me.Frame6)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(945, 484)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "AlmeZo Deployment"
        Me._SSTab1_TabPage2.UseVisualStyleBackColor = True
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.BtnMainSim)
        Me.Frame6.Controls.Add(Me.Frame5)
        Me.Frame6.Controls.Add(Me.DeployBackCbt)
        Me.Frame6.Controls.Add(Me.Frame9)
        Me.Frame6.Controls.Add(Me.progress)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(3, 5)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(912, 467)
        Me.Frame6.TabIndex = 3
        Me.Frame6.TabStop = False
        Me.BtnMainSim.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnMainSim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnMainSim.Location = New System.Drawing.Point(661, 442)
        Me.BtnMainSim.Name = "BtnMainSim"
        Me.BtnMainSim.Size = New System.Drawing.Size(97, 21)
        Me.BtnMainSim.TabIndex = 76
        Me.BtnMainSim.Text = "Main Menu"
        Me.BtnMainSim.UseVisualStyleBackColor = False
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.DeployCbt)
        Me.Frame5.Controls.Add(Me.Help3)
        Me.Frame5.Controls.Add(Me.Frame8)
        Me.Frame5.Controls.Add(Me.Frame10)
        Me.Frame5.Controls.Add(Me.Image1)
        Me.Frame5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Frame5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Frame5.Location = New System.Drawing.Point(16, 13)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(425, 426)
        Me.Frame5.TabIndex = 59
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Test and Deploy"
        Me.Help3.BackColor = System.Drawing.SystemColors.Control
        Me.Help3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Help3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Help3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Help3.Location = New System.Drawing.Point(254, 266)
        Me.Help3.Name = "Help3"
        Me.Help3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Help3.Size = New System.Drawing.Size(97, 24)
        Me.Help3.TabIndex = 73
        Me.Help3.Text = "Help"
        Me.Help3.UseVisualStyleBackColor = False
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.Text1)
        Me.Frame8.Controls.Add(Me.Label12)
        Me.Frame8.Controls.Add(Me.Label11)
        Me.Frame8.Controls.Add(Me.TimeoutTxt)
        Me.Frame8.Controls.Add(Me.TestConn)
        Me.Frame8.Controls.Add(Me.ScanCBT)
        Me.Frame8.Controls.Add(Me.Check1)
        Me.Frame8.Controls.Add(Me.Label10)
        Me.Frame8.Controls.Add(Me.Label7)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Frame8.Location = New System.Drawing.Point(16, 19)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(363, 110)
        Me.Frame8.TabIndex = 65
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Connect"
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Enabled = False
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(180, 65)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(49, 20)
        Me.Text1.TabIndex = 66
        Me.Text1.Text = "1"
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(314, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 16)
        Me.Label12.TabIndex = 75
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(282, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = " Port :"
        Me.TimeoutTxt.AcceptsReturn = True
        Me.TimeoutTxt.BackColor = System.Drawing.SystemColors.Window
        Me.TimeoutTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TimeoutTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeoutTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TimeoutTxt.Location = New System.Drawing.Point(69, 26)
        Me.TimeoutTxt.MaxLength = 3
        Me.TimeoutTxt.Name = "TimeoutTxt"
        Me.TimeoutTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeoutTxt.Size = New System.Drawing.Size(25, 20)
        Me.TimeoutTxt.TabIndex = 70
        Me.TimeoutTxt.Text = "5"
        Me.TestConn.BackColor = System.Drawing.SystemColors.Control
        Me.TestConn.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestConn.Enabled = False
        Me.TestConn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestConn.Location = New System.Drawing.Point(263, 24)
        Me.TestConn.Name = "TestConn"
        Me.TestConn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestConn.Size = New System.Drawing.Size(25, 25)
        Me.TestConn.TabIndex = 69
        Me.TestConn.UseVisualStyleBackColor = False
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(69, 66)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(105, 17)
        Me.Check1.TabIndex = 67
        Me.Check1.Text = "Use COMM Port :"
        Me.Check1.UseVisualStyleBackColor = False
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(4, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(59, 25)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Timeout :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(224, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(33, 17)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "OK :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.FilenameTxt)
        Me.Frame10.Controls.Add(Me.FileSlotTxt)
        Me.Frame10.Controls.Add(Me.FilenameLbl)
        Me.Frame10.Controls.Add(Me.Label9)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Frame10.Location = New System.Drawing.Point(16, 136)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(363, 105)
        Me.Frame10.TabIndex = 60
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "File Details"
        Me.FilenameTxt.AcceptsReturn = True
        Me.FilenameTxt.BackColor = System.Drawing.SystemColors.Window
        Me.FilenameTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FilenameTxt.Enabled = False
        Me.FilenameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilenameTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FilenameTxt.Location = New System.Drawing.Point(100, 24)
        Me.FilenameTxt.MaxLength = 12
        Me.FilenameTxt.Name = "FilenameTxt"
        Me.FilenameTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FilenameTxt.Size = New System.Drawing.Size(209, 20)
        Me.FilenameTxt.TabIndex = 62
        Me.FileSlotTxt.AcceptsReturn = True
        Me.FileSlotTxt.BackColor = System.Drawing.SystemColors.Window
        Me.FileSlotTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FileSlotTxt.Enabled = False
        Me.FileSlotTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileSlotTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FileSlotTxt.Location = New System.Drawing.Point(100, 64)
        Me.FileSlotTxt.MaxLength = 2
        Me.FileSlotTxt.Name = "FileSlotTxt"
        Me.FileSlotTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileSlotTxt.Size = New System.Drawing.Size(33, 20)
        Me.FileSlotTxt.TabIndex = 61
        Me.FileSlotTxt.Text = "1"
        Me.FilenameLbl.BackColor = System.Drawing.SystemColors.Control
        Me.FilenameLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.FilenameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilenameLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FilenameLbl.Location = New System.Drawing.Point(24, 27)
        Me.FilenameLbl.Name = "FilenameLbl"
        Me.FilenameLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FilenameLbl.Size = New System.Drawing.Size(57, 17)
        Me.FilenameLbl.TabIndex = 64
        Me.FilenameLbl.Text = "Filename :"
        Me.FilenameLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(24, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(57, 25)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "File Slot :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Image1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(16, 261)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(170, 137)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 75
        Me.Image1.TabStop = False
        Me.DeployBackCbt.BackColor = System.Drawing.SystemColors.Control
        Me.DeployBackCbt.Cursor = System.Windows.Forms.Cursors.Default
        Me.DeployBackCbt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeployBackCbt.Location = New System.Drawing.Point(767, 442)
        Me.DeployBackCbt.Name = "DeployBackCbt"
        Me.DeployBackCbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DeployBackCbt.Size = New System.Drawing.Size(97, 21)
        Me.DeployBackCbt.TabIndex = 58
        Me.DeployBackCbt.Text = "Calendar"
        Me.DeployBackCbt.UseVisualStyleBackColor = False
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me._lbl2_7)
        Me.Frame9.Controls.Add(Me.Command3)
        Me.Frame9.Controls.Add(Me._ItemLbl_0)
        Me.Frame9.Controls.Add(Me._TimeLbl_0)
        Me.Frame9.Controls.Add(Me._FileLbl_0)
        Me.Frame9.Controls.Add(Me._ItemLbl_1)
        Me.Frame9.Controls.Add(Me._TimeLbl_1)
        Me.Frame9.Controls.Add(Me._FileLbl_1)
        Me.Frame9.Controls.Add(Me._ItemLbl_2)
        Me.Frame9.Controls.Add(Me._TimeLbl_2)
        Me.Frame9.Controls.Add(Me._FileLbl_2)
        Me.Frame9.Controls.Add(Me._ItemLbl_3)
        Me.Frame9.Controls.Add(Me._TimeLbl_3)
        Me.Frame9.Controls.Add(Me._FileLbl_3)
        Me.Frame9.Controls.Add(Me._ItemLbl_4)
        Me.Frame9.Controls.Add(Me._TimeLbl_4)
        Me.Frame9.Controls.Add(Me._FileLbl_4)
        Me.Frame9.Controls.Add(Me._ItemLbl_5)
        Me.Frame9.Controls.Add(Me._TimeLbl_5)
        Me.Frame9.Controls.Add(Me._FileLbl_5)
        Me.Frame9.Controls.Add(Me._ItemLbl_6)
        Me.Frame9.Controls.Add(Me._TimeLbl_6)
        Me.Frame9.Controls.Add(Me._FileLbl_6)
        Me.Frame9.Controls.Add(Me._lbl1_7)
        Me.Frame9.Controls.Add(Me._lbl3_7)
        Me.Frame9.Controls.Add(Me._FileLbl_7)
        Me.Frame9.Controls.Add(Me._TimeLbl_7)
        Me.Frame9.Controls.Add(Me._ItemLbl_7)
        Me.Frame9.Controls.Add(Me._ItemLbl_8)
        Me.Frame9.Controls.Add(Me._ItemLbl_9)
        Me.Frame9.Controls.Add(Me._ItemLbl_10)
        Me.Frame9.Controls.Add(Me._ItemLbl_11)
        Me.Frame9.Controls.Add(Me._ItemLbl_12)
        Me.Frame9.Controls.Add(Me._ItemLbl_13)
        Me.Frame9.Controls.Add(Me._ItemLbl_14)
        Me.Frame9.Controls.Add(Me._ItemLbl_15)
        Me.Frame9.Controls.Add(Me._TimeLbl_8)
        Me.Frame9.Controls.Add(Me._FileLbl_8)
        Me.Frame9.Controls.Add(Me._FileLbl_9)
        Me.Frame9.Controls.Add(Me._FileLbl_10)
        Me.Frame9.Controls.Add(Me._FileLbl_11)
        Me.Frame9.Controls.Add(Me._FileLbl_12)
        Me.Frame9.Controls.Add(Me._FileLbl_13)
        Me.Frame9.Controls.Add(Me._FileLbl_14)
        Me.Frame9.Controls.Add(Me._FileLbl_15)
        Me.Frame9.Controls.Add(Me._TimeLbl_9)
        Me.Frame9.Controls.Add(Me._TimeLbl_10)
        Me.Frame9.Controls.Add(Me._TimeLbl_11)
        Me.Frame9.Controls.Add(Me._TimeLbl_12)
        Me.Frame9.Controls.Add(Me._TimeLbl_13)
        Me.Frame9.Controls.Add(Me._TimeLbl_14)
        Me.Frame9.Controls.Add(Me._TimeLbl_15)
        Me.Frame9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Frame9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Frame9.Location = New System.Drawing.Point(495, 13)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(369, 426)
        Me.Frame9.TabIndex = 4
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Existing Files"
        Me._lbl2_7.BackColor = System.Drawing.SystemColors.Control
        Me._lbl2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lbl2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_7, CType(7, Short))
        Me._lbl2_7.Location = New System.Drawing.Point(49, 24)
        Me._lbl2_7.Name = "_lbl2_7"
        Me._lbl2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_7.Size = New System.Drawing.Size(105, 17)
        Me._lbl2_7.TabIndex = 34
        Me._lbl2_7.Text = "Date and Tme"
        Me._ItemLbl_0.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_0, CType(0, Short))
        Me._ItemLbl_0.Location = New System.Drawing.Point(16, 45)
        Me._ItemLbl_0.Name = "_ItemLbl_0"
        Me._ItemLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_0.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_0.TabIndex = 56
        Me._ItemLbl_0.Text = "1 :"
        Me._TimeLbl_0.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_0, CType(0, Short))
        Me._TimeLbl_0.Location = New System.Drawing.Point(48, 45)
        Me._TimeLbl_0.Name = "_TimeLbl_0"
        Me._TimeLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_0.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_0.TabIndex = 55
        Me._TimeLbl_0.Text = "Label11"
        Me._FileLbl_0.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_0, CType(0, Short))
        Me._FileLbl_0.Location = New System.Drawing.Point(216, 45)
        Me._FileLbl_0.Name = "_FileLbl_0"
        Me._FileLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_0.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_0.TabIndex = 54
        Me._FileLbl_0.Text = "Label12"
        Me._ItemLbl_1.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_1, CType(1, Short))
        Me._ItemLbl_1.Location = New System.Drawing.Point(16, 69)
        Me._ItemLbl_1.Name = "_ItemLbl_1"
        Me._ItemLbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_1.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_1.TabIndex = 53
        Me._ItemLbl_1.Text = "2 :"
        Me._TimeLbl_1.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_1, CType(1, Short))
        Me._TimeLbl_1.Location = New System.Drawing.Point(48, 69)
        Me._TimeLbl_1.Name = "_TimeLbl_1"
        Me._TimeLbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_1.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_1.TabIndex = 52
        Me._TimeLbl_1.Text = "Label11"
        Me._FileLbl_1.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_1, CType(1, Short))
        Me._FileLbl_1.Location = New System.Drawing.Point(216, 69)
        Me._FileLbl_1.Name = "_FileLbl_1"
        Me._FileLbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_1.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_1.TabIndex = 51
        Me._FileLbl_1.Text = "Label12"
        Me._ItemLbl_2.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_2, CType(2, Short))
        Me._ItemLbl_2.Location = New System.Drawing.Point(16, 93)
        Me._ItemLbl_2.Name = "_ItemLbl_2"
        Me._ItemLbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_2.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_2.TabIndex = 50
        Me._ItemLbl_2.Text = "3 :"
        Me._TimeLbl_2.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_2, CType(2, Short))
        Me._TimeLbl_2.Location = New System.Drawing.Point(48, 93)
        Me._TimeLbl_2.Name = "_TimeLbl_2"
        Me._TimeLbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_2.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_2.TabIndex = 49
        Me._TimeLbl_2.Text = "Label11"
        Me._FileLbl_2.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_2, CType(2, Short))
        Me._FileLbl_2.Location = New System.Drawing.Point(216, 93)
        Me._FileLbl_2.Name = "_FileLbl_2"
        Me._FileLbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_2.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_2.TabIndex = 48
        Me._FileLbl_2.Text = "Label12"
        Me._ItemLbl_3.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_3, CType(3, Short))
        Me._ItemLbl_3.Location = New System.Drawing.Point(16, 117)
        Me._ItemLbl_3.Name = "_ItemLbl_3"
        Me._ItemLbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_3.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_3.TabIndex = 47
        Me._ItemLbl_3.Text = "4 :"
        Me._TimeLbl_3.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_3, CType(3, Short))
        Me._TimeLbl_3.Location = New System.Drawing.Point(48, 117)
        Me._TimeLbl_3.Name = "_TimeLbl_3"
        Me._TimeLbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_3.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_3.TabIndex = 46
        Me._TimeLbl_3.Text = "Label11"
        Me._FileLbl_3.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_3, CType(3, Short))
        Me._FileLbl_3.Location = New System.Drawing.Point(216, 117)
        Me._FileLbl_3.Name = "_FileLbl_3"
        Me._FileLbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_3.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_3.TabIndex = 45
        Me._FileLbl_3.Text = "Label12"
        Me._ItemLbl_4.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_4, CType(4, Short))
        Me._ItemLbl_4.Location = New System.Drawing.Point(16, 141)
        Me._ItemLbl_4.Name = "_ItemLbl_4"
        Me._ItemLbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_4.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_4.TabIndex = 44
        Me._ItemLbl_4.Text = "5 :"
        Me._TimeLbl_4.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_4, CType(4, Short))
        Me._TimeLbl_4.Location = New System.Drawing.Point(48, 141)
        Me._TimeLbl_4.Name = "_TimeLbl_4"
        Me._TimeLbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_4.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_4.TabIndex = 43
        Me._TimeLbl_4.Text = "Label11"
        Me._FileLbl_4.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_4, CType(4, Short))
        Me._FileLbl_4.Location = New System.Drawing.Point(216, 141)
        Me._FileLbl_4.Name = "_FileLbl_4"
        Me._FileLbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_4.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_4.TabIndex = 42
        Me._FileLbl_4.Text = "Label12"
        Me._ItemLbl_5.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_5, CType(5, Short))

    End Sub
#End Region
End Class
