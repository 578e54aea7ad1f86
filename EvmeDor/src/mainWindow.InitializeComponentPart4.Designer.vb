Partial Class mainWindow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.btnpower.UseVisualStyleBackColor = False
        Me.Help2.BackColor = System.Drawing.SystemColors.Control
        Me.Help2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Help2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Help2.Location = New System.Drawing.Point(561, 14)
        Me.Help2.Name = "Help2"
        Me.Help2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Help2.Size = New System.Drawing.Size(73, 21)
        Me.Help2.TabIndex = 82
        Me.Help2.Text = "Help"
        Me.ToolTip1.SetToolTip(Me.Help2, "Help information on calendar ")
        Me.Help2.UseVisualStyleBackColor = False
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(369, 13)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel1.TabIndex = 156
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Help"
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, "Help information on Selection rule")
        Me.TxtSearchAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSearchAll.Location = New System.Drawing.Point(20, 21)
        Me.TxtSearchAll.Name = "TxtSearchAll"
        Me.TxtSearchAll.Size = New System.Drawing.Size(172, 20)
        Me.TxtSearchAll.TabIndex = 47
        Me.TxtSearchAll.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TxtSearchAll, "Enter Telephone number or part of location name or whole location name")
        Me.txtCName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCName.Location = New System.Drawing.Point(80, 80)
        Me.txtCName.MaxLength = 25
        Me.txtCName.Name = "txtCName"
        Me.txtCName.ReadOnly = True
        Me.txtCName.Size = New System.Drawing.Size(159, 20)
        Me.txtCName.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtCName, "Name of the contact at location")
        Me.mskCTelno.AllowPromptAsInput = False
        Me.mskCTelno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskCTelno.HidePromptOnLeave = True
        Me.mskCTelno.Location = New System.Drawing.Point(284, 80)
        Me.mskCTelno.Mask = "000000000000000"
        Me.mskCTelno.Name = "mskCTelno"
        Me.mskCTelno.ReadOnly = True
        Me.mskCTelno.Size = New System.Drawing.Size(103, 20)
        Me.mskCTelno.TabIndex = 3
        Me.mskCTelno.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.ToolTip1.SetToolTip(Me.mskCTelno, "Telephone number of contact at location")
        Me.txtLocAd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocAd.Location = New System.Drawing.Point(80, 36)
        Me.txtLocAd.MaxLength = 70
        Me.txtLocAd.Multiline = True
        Me.txtLocAd.Name = "txtLocAd"
        Me.txtLocAd.ReadOnly = True
        Me.txtLocAd.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLocAd.Size = New System.Drawing.Size(159, 38)
        Me.txtLocAd.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtLocAd, "Address of location")
        Me.txtLocName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocName.Location = New System.Drawing.Point(80, 13)
        Me.txtLocName.MaxLength = 25
        Me.txtLocName.Name = "txtLocName"
        Me.txtLocName.ReadOnly = True
        Me.txtLocName.Size = New System.Drawing.Size(159, 20)
        Me.txtLocName.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtLocName, "Name of Location")
        Me.Chkext.AutoSize = True
        Me.Chkext.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Chkext.Location = New System.Drawing.Point(179, 16)
        Me.Chkext.Name = "Chkext"
        Me.Chkext.Size = New System.Drawing.Size(123, 17)
        Me.Chkext.TabIndex = 21
        Me.Chkext.TabStop = False
        Me.Chkext.Text = "Using Dialing Prefix :"
        Me.ToolTip1.SetToolTip(Me.Chkext, "This selection can be used if you need to dail a number to get an outside line")
        Me.Chkext.UseVisualStyleBackColor = True
        Me.ChkSelectAll.AutoSize = True
        Me.ChkSelectAll.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ChkSelectAll.Location = New System.Drawing.Point(38, 16)
        Me.ChkSelectAll.Name = "ChkSelectAll"
        Me.ChkSelectAll.Size = New System.Drawing.Size(70, 17)
        Me.ChkSelectAll.TabIndex = 20
        Me.ChkSelectAll.TabStop = False
        Me.ChkSelectAll.Text = "Select All"
        Me.ToolTip1.SetToolTip(Me.ChkSelectAll, "Select all Pulsas")
        Me.ChkSelectAll.UseVisualStyleBackColor = True
        Me.btnPrintloc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrintloc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPrintloc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrintloc.Location = New System.Drawing.Point(284, 13)
        Me.btnPrintloc.Name = "btnPrintloc"
        Me.btnPrintloc.Size = New System.Drawing.Size(105, 20)
        Me.btnPrintloc.TabIndex = 89
        Me.btnPrintloc.TabStop = False
        Me.btnPrintloc.Text = "Print Location"
        Me.ToolTip1.SetToolTip(Me.btnPrintloc, "This allows you to print current location details")
        Me.btnPrintloc.UseVisualStyleBackColor = False
        Me.ChkFoneN8.Enabled = False
        Me.ChkFoneN8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN8.Location = New System.Drawing.Point(13, 209)
        Me.ChkFoneN8.Name = "ChkFoneN8"
        Me.ChkFoneN8.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN8.TabIndex = 30
        Me.ChkFoneN8.TabStop = False
        Me.ChkFoneN8.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.ToolTip1.SetToolTip(Me.ChkFoneN8, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN8.UseVisualStyleBackColor = True
        Me.ChkFoneN7.Enabled = False
        Me.ChkFoneN7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN7.Location = New System.Drawing.Point(13, 183)
        Me.ChkFoneN7.Name = "ChkFoneN7"
        Me.ChkFoneN7.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN7.TabIndex = 29
        Me.ChkFoneN7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN7, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN7.UseVisualStyleBackColor = True
        Me.ChkFoneN6.Enabled = False
        Me.ChkFoneN6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN6.Location = New System.Drawing.Point(13, 157)
        Me.ChkFoneN6.Name = "ChkFoneN6"
        Me.ChkFoneN6.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN6.TabIndex = 28
        Me.ChkFoneN6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN6, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN6.UseVisualStyleBackColor = True
        Me.ChkFoneN5.Enabled = False
        Me.ChkFoneN5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN5.Location = New System.Drawing.Point(13, 131)
        Me.ChkFoneN5.Name = "ChkFoneN5"
        Me.ChkFoneN5.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN5.TabIndex = 27
        Me.ChkFoneN5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN5, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN5.UseVisualStyleBackColor = True
        Me.ChkFoneN4.Enabled = False
        Me.ChkFoneN4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN4.Location = New System.Drawing.Point(13, 105)
        Me.ChkFoneN4.Name = "ChkFoneN4"
        Me.ChkFoneN4.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN4.TabIndex = 26
        Me.ChkFoneN4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN4, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN4.UseVisualStyleBackColor = True
        Me.ChkFoneN3.Enabled = False
        Me.ChkFoneN3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN3.Location = New System.Drawing.Point(13, 78)
        Me.ChkFoneN3.Name = "ChkFoneN3"
        Me.ChkFoneN3.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN3.TabIndex = 25
        Me.ChkFoneN3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN3, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN3.UseVisualStyleBackColor = True
        Me.ChkFoneN2.Enabled = False
        Me.ChkFoneN2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN2.Location = New System.Drawing.Point(13, 52)
        Me.ChkFoneN2.Name = "ChkFoneN2"
        Me.ChkFoneN2.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN2.TabIndex = 24
        Me.ChkFoneN2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN2, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN2.UseVisualStyleBackColor = True
        Me.ChkFoneN1.Enabled = False
        Me.ChkFoneN1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkFoneN1.Location = New System.Drawing.Point(13, 27)
        Me.ChkFoneN1.Name = "ChkFoneN1"
        Me.ChkFoneN1.Size = New System.Drawing.Size(15, 14)
        Me.ChkFoneN1.TabIndex = 23
        Me.ChkFoneN1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChkFoneN1, "Select to send calendar or switch Pulsa on")
        Me.ChkFoneN1.UseVisualStyleBackColor = True
        Me.btnMainloc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnMainloc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMainloc.Location = New System.Drawing.Point(713, 455)
        Me.btnMainloc.Name = "btnMainloc"
        Me.btnMainloc.Size = New System.Drawing.Size(97, 21)
        Me.btnMainloc.TabIndex = 90
        Me.btnMainloc.TabStop = False
        Me.btnMainloc.Text = "Main Menu"
        Me.ToolTip1.SetToolTip(Me.btnMainloc, "This displays the Main Menu")
        Me.btnMainloc.UseVisualStyleBackColor = False
        Me.ChkComm.AutoSize = True
        Me.ChkComm.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ChkComm.Location = New System.Drawing.Point(387, 16)
        Me.ChkComm.Name = "ChkComm"
        Me.ChkComm.Size = New System.Drawing.Size(117, 17)
        Me.ChkComm.TabIndex = 108
        Me.ChkComm.TabStop = False
        Me.ChkComm.Text = "Using COMM Port :"
        Me.ToolTip1.SetToolTip(Me.ChkComm, "This selection can be used if you need to dail a number to get an outside line")
        Me.ChkComm.UseVisualStyleBackColor = True
        Me.ChkComm.Visible = False
        Me.BtnSP.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnSP.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSP.Location = New System.Drawing.Point(111, 13)
        Me.BtnSP.Name = "BtnSP"
        Me.BtnSP.Size = New System.Drawing.Size(97, 20)
        Me.BtnSP.TabIndex = 425
        Me.BtnSP.Text = "Switching Patterns"
        Me.ToolTip1.SetToolTip(Me.BtnSP, "This allows you to send calendar to AlmeZo")
        Me.BtnSP.UseVisualStyleBackColor = False
        Me.PicE1.Image = My.Resources.Resources.ConnectError
        Me.PicE1.Location = New System.Drawing.Point(7, 20)
        Me.PicE1.Name = "PicE1"
        Me.PicE1.Size = New System.Drawing.Size(31, 16)
        Me.PicE1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE1.TabIndex = 26
        Me.PicE1.TabStop = False
        Me.PicE1.Visible = False
        Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.LargeChange = 1
        Me.VScroll1.Location = New System.Drawing.Point(1088, 16)
        Me.VScroll1.Maximum = 32767
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(17, 601)
        Me.VScroll1.TabIndex = 440
        Me.VScroll1.TabStop = True
        Me.VScroll1.Visible = False
        Me.pbOuter.BackColor = System.Drawing.SystemColors.GrayText
        Me.pbOuter.Controls.Add(Me.SSTab1)
        Me.pbOuter.Controls.Add(Me.pbInner)
        Me.pbOuter.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbOuter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbOuter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pbOuter.Location = New System.Drawing.Point(0, 0)
        Me.pbOuter.Name = "pbOuter"
        Me.pbOuter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pbOuter.Size = New System.Drawing.Size(952, 511)
        Me.pbOuter.TabIndex = 0
        Me.pbOuter.TabStop = True
        Me.SSTab1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me.TabModem)
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(0, 3)
        Me.SSTab1.Multiline = True
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 2
        Me.SSTab1.Size = New System.Drawing.Size(953, 510)
        Me.SSTab1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.SSTab1.TabIndex = 30
        Me.SSTab1.TabStop = False
        Me._SSTab1_TabPage0.BackColor = System.Drawing.SystemColors.ButtonFace
        Me._SSTab1_TabPage0.Controls.Add(Me.GroupBox10)
        Me._SSTab1_TabPage0.Controls.Add(Me.Help1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Frame4)
        Me._SSTab1_TabPage0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(945, 484)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Definition"
        Me._SSTab1_TabPage0.UseVisualStyleBackColor = True
        Me.GroupBox10.Controls.Add(Me.Done)
        Me.GroupBox10.Controls.Add(Me.btnDmenu)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(713, 440)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(215, 35)
        Me.GroupBox10.TabIndex = 175
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Go To"
        Me.Done.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Done.Cursor = System.Windows.Forms.Cursors.Default
        Me.Done.Enabled = False
        Me.Done.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Done.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Done.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Done.Location = New System.Drawing.Point(112, 13)
        Me.Done.Name = "Done"
        Me.Done.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Done.Size = New System.Drawing.Size(97, 20)
        Me.Done.TabIndex = 172
        Me.Done.Text = "Calendar"
        Me.Done.UseVisualStyleBackColor = False
        Me.btnDmenu.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDmenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDmenu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDmenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDmenu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDmenu.Location = New System.Drawing.Point(6, 13)
        Me.btnDmenu.Name = "btnDmenu"
        Me.btnDmenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDmenu.Size = New System.Drawing.Size(97, 20)
        Me.btnDmenu.TabIndex = 174
        Me.btnDmenu.Text = "Main Menu"
        Me.btnDmenu.UseVisualStyleBackColor = False
        Me.Help1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Help1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Help1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Help1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Help1.Location = New System.Drawing.Point(606, 453)
        Me.Help1.Name = "Help1"
        Me.Help1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Help1.Size = New System.Drawing.Size(97, 21)
        Me.Help1.TabIndex = 173
        Me.Help1.Text = "Help"
        Me.Help1.UseVisualStyleBackColor = False
        Me.Frame4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Frame4.Controls.Add(Me._Line1_6)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_7)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_6)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_5)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_4)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_3)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_2)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_1)
        Me.Frame4.Controls.Add(Me._PatternLabelTxt_0)
        Me.Frame4.Controls.Add(Me._HourOn1_0)
        Me.Frame4.Controls.Add(Me._MinOn1_0)
        Me.Frame4.Controls.Add(Me._HourOff1_0)
        Me.Frame4.Controls.Add(Me._MinOff1_0)
        Me.Frame4.Controls.Add(Me._HourOn1_1)
        Me.Frame4.Controls.Add(Me._MinOn1_1)
        Me.Frame4.Controls.Add(Me._HourOff1_1)
        Me.Frame4.Controls.Add(Me._MinOff1_1)
        Me.Frame4.Controls.Add(Me._HourOn1_2)
        Me.Frame4.Controls.Add(Me._MinOn1_2)
        Me.Frame4.Controls.Add(Me._HourOff1_2)
        Me.Frame4.Controls.Add(Me._MinOff1_2)
        Me.Frame4.Controls.Add(Me._HourOn1_3)
        Me.Frame4.Controls.Add(Me._MinOn1_3)
        Me.Frame4.Controls.Add(Me._HourOff1_3)
        Me.Frame4.Controls.Add(Me._MinOff1_3)
        Me.Frame4.Controls.Add(Me._HourOn1_4)
        Me.Frame4.Controls.Add(Me._MinOn1_4)
        Me.Frame4.Controls.Add(Me._HourOff1_4)
        Me.Frame4.Controls.Add(Me._MinOff1_4)
        Me.Frame4.Controls.Add(Me._HourOn2_0)
        Me.Frame4.Controls.Add(Me._MinOn2_0)
        Me.Frame4.Controls.Add(Me._HourOff2_0)
        Me.Frame4.Controls.Add(Me._MinOff2_0)
        Me.Frame4.Controls.Add(Me._HourOn3_0)
        Me.Frame4.Controls.Add(Me._MinOn3_0)
        Me.Frame4.Controls.Add(Me._HourOff3_0)
        Me.Frame4.Controls.Add(Me._MinOff3_0)
        Me.Frame4.Controls.Add(Me._HourOn4_0)
        Me.Frame4.Controls.Add(Me._MinOn4_0)
        Me.Frame4.Controls.Add(Me._HourOff4_0)
        Me.Frame4.Controls.Add(Me._MinOff4_0)
        Me.Frame4.Controls.Add(Me._HourOn5_0)
        Me.Frame4.Controls.Add(Me._MinOn5_0)
        Me.Frame4.Controls.Add(Me._HourOff5_0)
        Me.Frame4.Controls.Add(Me._MinOff5_0)
        Me.Frame4.Controls.Add(Me._HourOn6_0)
        Me.Frame4.Controls.Add(Me._MinOn6_0)
        Me.Frame4.Controls.Add(Me._HourOff6_0)
        Me.Frame4.Controls.Add(Me._MinOff6_0)
        Me.Frame4.Controls.Add(Me._HourOn7_0)
        Me.Frame4.Controls.Add(Me._MinOn7_0)
        Me.Frame4.Controls.Add(Me._HourOff7_0)
        Me.Frame4.Controls.Add(Me._MinOff7_0)
        Me.Frame4.Controls.Add(Me._HourOn8_0)
        Me.Frame4.Controls.Add(Me._MinOn8_0)
        Me.Frame4.Controls.Add(Me._HourOff8_0)
        Me.Frame4.Controls.Add(Me._MinOff8_0)
        Me.Frame4.Controls.Add(Me._HourOn2_1)
        Me.Frame4.Controls.Add(Me._MinOn2_1)
        Me.Frame4.Controls.Add(Me._HourOff2_1)
        Me.Frame4.Controls.Add(Me._MinOff2_1)
        Me.Frame4.Controls.Add(Me._HourOn3_1)
        Me.Frame4.Controls.Add(Me._MinOn3_1)
        Me.Frame4.Controls.Add(Me._HourOff3_1)
        Me.Frame4.Controls.Add(Me._MinOff3_1)
        Me.Frame4.Controls.Add(Me._HourOn4_1)
        Me.Frame4.Controls.Add(Me._MinOn4_1)
        Me.Frame4.Controls.Add(Me._HourOff4_1)
        Me.Frame4.Controls.Add(Me._MinOff4_1)
        Me.Frame4.Controls.Add(Me._HourOn5_1)
        Me.Frame4.Controls.Add(Me._MinOn5_1)
        Me.Frame4.Controls.Add(Me._HourOff5_1)
        Me.Frame4.Controls.Add(Me._MinOff5_1)
        Me.Frame4.Controls.Add(Me._HourOn6_1)
        Me.Frame4.Controls.Add(Me._MinOn6_1)
        Me.Frame4.Controls.Add(Me._HourOff6_1)
        Me.Frame4.Controls.Add(Me._MinOff6_1)
        Me.Frame4.Controls.Add(Me._HourOn7_1)
        Me.Frame4.Controls.Add(Me._MinOn7_1)
        Me.Frame4.Controls.Add(Me._HourOff7_1)
        Me.Frame4.Controls.Add(Me._MinOff7_1)
        Me.Frame4.Controls.Add(Me._HourOn8_1)
        Me.Frame4.Controls.Add(Me._MinOn8_1)
        Me.Frame4.Controls.Add(Me._HourOff8_1)
        Me.Frame4.Controls.Add(Me._MinOff8_1)
        Me.Frame4.Controls.Add(Me._HourOn2_2)
        Me.Frame4.Controls.Add(Me._MinOn2_2)
        Me.Frame4.Controls.Add(Me._HourOff2_2)
        Me.Frame4.Controls.Add(Me._MinOff2_2)
        Me.Frame4.Controls.Add(Me._HourOn3_2)
        Me.Frame4.Controls.Add(Me._MinOn3_2)
        Me.Frame4.Controls.Add(Me._HourOff3_2)
        Me.Frame4.Controls.Add(Me._MinOff3_2)
        Me.Frame4.Controls.Add(Me._HourOn4_2)
        Me.Frame4.Controls.Add(Me._MinOn4_2)
        Me.Frame4.Controls.Add(Me._HourOff4_2)
        Me.Frame4.Controls.Add(Me._MinOff4_2)
        Me.Frame4.Controls.Add(Me._HourOn5_2)
        Me.Frame4.Controls.Add(Me._MinOn5_2)
        Me.Frame4.Controls.Add(Me._HourOff5_2)
        Me.Frame4.Controls.Add(Me._MinOff5_2)
        Me.Frame4.Controls.Add(Me._HourOn6_2)
        Me.Frame4.Controls.Add(Me._MinOn6_2)
        Me.Frame4.Controls.Add(Me._HourOff6_2)
        Me.Frame4.Controls.Add(Me._MinOff6_2)
        Me.Frame4.Controls.Add(Me._HourOn7_2)
        Me.Frame4.Controls.Add(Me._MinOn7_2)
        Me.Frame4.Controls.Add(Me._HourOff7_2)
        Me.Frame4.Controls.Add(Me._MinOff7_2)
        Me.Frame4.Controls.Add(Me._HourOn8_2)
        Me.Frame4.Controls.Add(Me._MinOn8_2)
        Me.Frame4.Controls.Add(Me._HourOff8_2)
        Me.Frame4.Controls.Add(Me._MinOff8_2)
        Me.Frame4.Controls.Add(Me._HourOn2_3)
        Me.Frame4.Controls.Add(Me._MinOn2_3)
        Me.Frame4.Controls.Add(Me._HourOff2_3)
        Me.Frame4.Controls.Add(Me._MinOff2_3)
        Me.Frame4.Controls.Add(Me._HourOn3_3)
        Me.Frame4.Controls.Add(Me._MinOn3_3)
        Me.Frame4.Controls.Add(Me._HourOff3_3)
        Me.Frame4.Controls.Add(Me._MinOff3_3)
        Me.Frame4.Controls.Add(Me._HourOn4_3)
        Me.Frame4.Controls.Add(Me._MinOn4_3)
        Me.Frame4.Controls.Add(Me._HourOff4_3)
        Me.Frame4.Controls.Add(Me._MinOff4_3)
        Me.Frame4.Controls.Add(Me._HourOn5_3)
        Me.Frame4.Controls.Add(Me._MinOn5_3)
        Me.Frame4.Controls.Add(Me._HourOff5_3)
        Me.Frame4.Controls.Add(Me._MinOff5_3)
        Me.Frame4.Controls.Add(Me._HourOn6_3)
        Me.Frame4.Controls.Add(Me._MinOn6_3)
        Me.Frame4.Controls.Add(Me._HourOff6_3)
        Me.Frame4.Controls.Add(Me._MinOff6_3)
        Me.Frame4.Controls.Add(Me._HourOn7_3)
        Me.Frame4.Controls.Add(Me._MinOn7_3)
        Me.Frame4.Controls.Add(Me._HourOff7_3)
        Me.Frame4.Controls.Add(Me._MinOff7_3)
        Me.Frame4.Controls.Add(Me._HourOn8_3)
        Me.Frame4.Controls.Add(Me._MinOn8_3)
        Me.Frame4.Controls.Add(Me._HourOff8_3)
        Me.Frame4.Controls.Add(Me._MinOff8_3)
        Me.Frame4.Controls.Add(Me._HourOn2_4)
        Me.Frame4.Controls.Add(Me._MinOn2_4)
        Me.Frame4.Controls.Add(Me._HourOff2_4)
        Me.Frame4.Controls.Add(Me._MinOff2_4)
        Me.Frame4.Controls.Add(Me._HourOn3_4)
        Me.Frame4.Controls.Add(Me._MinOn3_4)
        Me.Frame4.Controls.Add(Me._HourOff3_4)
        Me.Frame4.Controls.Add(Me._MinOff3_4)
        Me.Frame4.Controls.Add(Me._HourOn4_4)
        Me.Frame4.Controls.Add(Me._MinOn4_4)
        Me.Frame4.Controls.Add(Me._HourOff4_4)
        Me.Frame4.Controls.Add(Me._MinOff4_4)
        Me.Frame4.Controls.Add(Me._HourOn5_4)
        Me.Frame4.Controls.Add(Me._MinOn5_4)
        Me.Frame4.Controls.Add(Me._HourOff5_4)
        Me.Frame4.Controls.Add(Me._MinOff5_4)
        Me.Frame4.Controls.Add(Me._HourOn6_4)
        Me.Frame4.Controls.Add(Me._MinOn6_4)
        Me.Frame4.Controls.Add(Me._HourOff6_4)
        Me.Frame4.Controls.Add(Me._MinOff6_4)
        Me.Frame4.Controls.Add(Me._HourOn7_4)
        Me.Frame4.Controls.Add(Me._MinOn7_4)
        Me.Frame4.Controls.Add(Me._HourOff7_4)
        Me.Frame4.Controls.Add(Me._MinOff7_4)
        Me.Frame4.Controls.Add(Me._HourOn8_4)
        Me.Frame4.Controls.Add(Me._MinOn8_4)
        Me.Frame4.Controls.Add(Me._HourOff8_4)
        Me.Frame4.Controls.Add(Me._MinOff8_4)
        Me.Frame4.Controls.Add(Me.Label2)
        Me.Frame4.Controls.Add(Me._Label6_0)
        Me.Frame4.Controls.Add(Me._Label6_1)
        Me.Frame4.Controls.Add(Me._Label6_2)
        Me.Frame4.Controls.Add(Me._Label6_3)
        Me.Frame4.Controls.Add(Me._Label6_4)
        Me.Frame4.Controls.Add(Me._Label6_5)
        Me.Frame4.Controls.Add(Me._Label6_6)
        Me.Frame4.Controls.Add(Me._Label6_7)
        Me.Frame4.Controls.Add(Me._Label6_8)
        Me.Frame4.Controls.Add(Me._Label6_9)
        Me.Frame4.Controls.Add(Me._Label6_10)
        Me.Frame4.Controls.Add(Me._Label6_11)
        Me.Frame4.Controls.Add(Me._Label6_12)
        Me.Frame4.Controls.Add(Me._Label6_13)
        Me.Frame4.Controls.Add(Me._Label6_14)
        Me.Frame4.Controls.Add(Me._Label6_15)
        Me.Frame4.Controls.Add(Me._Label6_16)
        Me.Frame4.Controls.Add(Me._Label6_17)
        Me.Frame4.Controls.Add(Me._Label6_18)
        Me.Frame4.Controls.Add(Me._Label6_19)
        Me.Frame4.Controls.Add(Me._Label6_20)
        Me.Frame4.Controls.Add(Me._Label6_21)
        Me.Frame4.Controls.Add(Me._Label6_22)
        Me.Frame4.Controls.Add(Me._Label6_23)
        Me.Frame4.Controls.Add(Me._Label6_24)
        Me.Frame4.Controls.Add(Me._Label6_25)
        Me.Frame4.Controls.Add(Me._Label6_26)
        Me.Frame4.Controls.Add(Me._Label6_27)
        Me.Frame4.Controls.Add(Me._Label6_28)
        Me.Frame4.Controls.Add(Me._Label6_29)
        Me.Frame4.Controls.Add(Me._Label6_30)
        Me.Frame4.Controls.Add(Me._Label6_31)
        Me.Frame4.Controls.Add(Me._Label6_32)
        Me.Frame4.Controls.Add(Me._Label6_33)
        Me.Frame4.Controls.Add(Me._Label6_34)
        Me.Frame4.Controls.Add(Me._Label6_35)
        Me.Frame4.Controls.Add(Me._Label6_36)
        Me.Frame4.Controls.Add(Me._Label6_37)
        Me.Frame4.Controls.Add(Me._Label6_38)
        Me.Frame4.Controls.Add(Me._Label6_39)
        Me.Frame4.Controls.Add(Me._Label6_40)
        Me.Frame4.Controls.Add(Me._Label6_41)
        Me.Frame4.Controls.Add(Me._Label6_42)
        Me.Frame4.Controls.Add(Me._Label6_43)
        Me.Frame4.Controls.Add(Me._Label6_44)
        Me.Frame4.Controls.Add(Me._Label6_45)
        Me.Frame4.Controls.Add(Me._Label6_46)
        Me.Frame4.Controls.Add(Me._Label6_47)
        Me.Frame4.Controls.Add(Me._Label6_48)
        Me.Frame4.Controls.Add(Me._Label6_49)
        Me.Frame4.Controls.Add(Me._Label6_50)
        Me.Frame4.Controls.Add(Me._Label6_51)
        Me.Frame4.Controls.Add(Me._Label6_52)
        Me.Frame4.Controls.Add(Me._Label6_53)
        Me.Frame4.Controls.Add(Me._Label6_54)
        Me.Frame4.Controls.Add(Me._Label6_55)
        Me.Frame4.Controls.Add(Me._Label6_56)
        Me.Frame4.Controls.Add(Me._Label6_57)
        Me.Frame4.Controls.Add(Me._Label6_58)
        Me.Frame4.Controls.Add(Me._Label6_59)
        Me.Frame4.Controls.Add(Me._Label6_60)
        Me.Frame4.Controls.Add(Me._Label6_61)
        Me.Frame4.Controls.Add(Me._Label6_62)
        Me.Frame4.Controls.Add(Me._Label6_63)
        Me.Frame4.Controls.Add(Me._Label6_64)
        Me.Frame4.Controls.Add(Me._Label6_65)
        Me.Frame4.Controls.Add(Me._Label6_66)
        Me.Frame4.Controls.Add(Me._Label6_67)
        Me.Frame4.Controls.Add(Me._Label6_68)
        Me.Frame4.Controls.Add(Me._Label6_69)
        Me.Frame4.Controls.Add(Me._Label6_70)
        Me.Frame4.Controls.Add(Me._Label6_71)
        Me.Frame4.Controls.Add(Me._Label6_72)
        Me.Frame4.Controls.Add(Me._Label6_73)
        Me.Frame4.Controls.Add(Me._Label6_74)
        Me.Frame4.Controls.Add(Me._Label6_75)
        Me.Frame4.Controls.Add(Me._Label6_76)
        Me.Frame4.Controls.Add(Me._Label6_77)
        Me.Frame4.Controls.Add(Me._Label6_78)
        Me.Frame4.Controls.Add(Me._Label6_79)
        Me.Frame4.Controls.Add(Me._Line1_0)
        Me.Frame4.Controls.Add(Me._Line1_2)
        Me.Frame4.Controls.Add(Me._Line1_3)
        Me.Frame4.Controls.Add(Me._Line1_4)
        Me.Frame4.Controls.Add(Me._Line1_5)
        Me.Frame4.Controls.Add(Me._Line1_7)
        Me.Frame4.Controls.Add(Me.Label8)
        Me.Frame4.Controls.Add(Me.PicError2)
        Me.Frame4.Controls.Add(Me.PicError3)
        Me.Frame4.Controls.Add(Me.PicError4)
        Me.Frame4.Controls.Add(Me.PicError5)
        Me.Frame4.Controls.Add(Me.PicError6)
        Me.Frame4.Controls.Add(Me.PicError7)
        Me.Frame4.Controls.Add(Me.PicError8)
        Me.Frame4.Controls.Add(Me.PicError1)
        Me.Frame4.Controls.Add(Me._Label1_0)
        Me.Frame4.Controls.Add(Me._Label1_1)
        Me.Frame4.Controls.Add(Me._Label1_2)
        Me.Frame4.Controls.Add(Me._Label1_3)
        Me.Frame4.Controls.Add(Me._Label1_4)
        Me.Frame4.Controls.Add(Me._Label1_5)
        Me.Frame4.Controls.Add(Me._Label1_6)
        Me.Frame4.Controls.Add(Me._Label1_7)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Frame4.Location = New System.Drawing.Point(14, 3)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(911, 432)
        Me.Frame4.TabIndex = 162
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Switching Pattern Definitions"
        Me._Line1_6.BackColor = System.Drawing.SystemColors.GrayText
        Me.Line1.SetIndex(Me._Line1_6, CType(6, Short))
        Me._Line1_6.Location = New System.Drawing.Point(34, 328)
        Me._Line1_6.Name = "_Line1_6"
        Me._Line1_6.Size = New System.Drawing.Size(810, 1)
        Me._Line1_6.TabIndex = 428
        Me._HourOn1_0.AllowPromptAsInput = False
        Me._HourOn1_0.BeepOnError = True
        Me._HourOn1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HourOn1_0.HidePromptOnLeave = True
        Me.HourOn1.SetIndex(Me._HourOn1_0, CType(0, Short))
        Me._HourOn1_0.Location = New System.Drawing.Point(269, 40)
        Me._HourOn1_0.Mask = "99"
        Me._HourOn1_0.Name = "_HourOn1_0"
        Me._HourOn1_0.Size = New System.Drawing.Size(21, 20)
        Me._HourOn1_0.TabIndex = 2
        Me._HourOn1_0.Tag = "h"
        Me._HourOn1_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOn1_0.AllowPromptAsInput = False
        Me._MinOn1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MinOn1_0.HidePromptOnLeave = True
        Me.MinOn1.SetIndex(Me._MinOn1_0, CType(0, Short))
        Me._MinOn1_0.Location = New System.Drawing.Point(293, 40)
        Me._MinOn1_0.Mask = "99"
        Me._MinOn1_0.Name = "_MinOn1_0"
        Me._MinOn1_0.Size = New System.Drawing.Size(21, 20)
        Me._MinOn1_0.TabIndex = 3
        Me._MinOn1_0.Tag = "m"
        Me._MinOn1_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOff1_0.AllowPromptAsInput = False
        Me._HourOff1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HourOff1_0.HidePromptOnLeave = True
        Me.HourOff1.SetIndex(Me._HourOff1_0, CType(0, Short))
        Me._HourOff1_0.Location = New System.Drawing.Point(269, 62)
        Me._HourOff1_0.Mask = "99"
        Me._HourOff1_0.Name = "_HourOff1_0"
        Me._HourOff1_0.Size = New System.Drawing.Size(21, 20)
        Me._HourOff1_0.TabIndex = 4
        Me._HourOff1_0.Tag = "h"
        Me._HourOff1_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOff1_0.AllowPromptAsInput = False
        Me._MinOff1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MinOff1_0.HidePromptOnLeave = True
        Me.MinOff1.SetIndex(Me._MinOff1_0, CType(0, Short))
        Me._MinOff1_0.Location = New System.Drawing.Point(293, 62)
        Me._MinOff1_0.Mask = "99"
        Me._MinOff1_0.Name = "_MinOff1_0"
        Me._MinOff1_0.Size = New System.Drawing.Size(21, 20)
        Me._MinOff1_0.TabIndex = 5
        Me._MinOff1_0.Tag = "m"
        Me._MinOff1_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOn1_1.AllowPromptAsInput = False
        Me._HourOn1_1.HidePromptOnLeave = True
        Me.HourOn1.SetIndex(Me._HourOn1_1, CType(1, Short))
        Me._HourOn1_1.Location = New System.Drawing.Point(388, 40)
        Me._HourOn1_1.Mask = "99"
        Me._HourOn1_1.Name = "_HourOn1_1"
        Me._HourOn1_1.Size = New System.Drawing.Size(21, 20)
        Me._HourOn1_1.TabIndex = 6
        Me._HourOn1_1.Tag = "h"
        Me._HourOn1_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOn1_1.AllowPromptAsInput = False
        Me._MinOn1_1.HidePromptOnLeave = True
        Me.MinOn1.SetIndex(Me._MinOn1_1, CType(1, Short))
        Me._MinOn1_1.Location = New System.Drawing.Point(412, 40)
        Me._MinOn1_1.Mask = "99"
        Me._MinOn1_1.Name = "_MinOn1_1"
        Me._MinOn1_1.Size = New System.Drawing.Size(21, 20)
        Me._MinOn1_1.TabIndex = 7
        Me._MinOn1_1.Tag = "m"
        Me._MinOn1_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOff1_1.AllowPromptAsInput = False
        Me._HourOff1_1.HidePromptOnLeave = True
        Me.HourOff1.SetIndex(Me._HourOff1_1, CType(1, Short))
        Me._HourOff1_1.Location = New System.Drawing.Point(388, 62)
        Me._HourOff1_1.Mask = "99"
        Me._HourOff1_1.Name = "_HourOff1_1"
        Me._HourOff1_1.Size = New System.Drawing.Size(21, 20)
        Me._HourOff1_1.TabIndex = 8
        Me._HourOff1_1.Tag = "h"
        Me._HourOff1_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOff1_1.AllowPromptAsInput = False
        Me._MinOff1_1.HidePromptOnLeave = True
        Me.MinOff1.SetIndex(Me._MinOff1_1, CType(1, Short))
        Me._MinOff1_1.Location = New System.Drawing.Point(412, 62)
        Me._MinOff1_1.Mask = "99"
        Me._MinOff1_1.Name = "_MinOff1_1"
        Me._MinOff1_1.Size = New System.Drawing.Size(21, 20)
        Me._MinOff1_1.TabIndex = 9
        Me._MinOff1_1.Tag = "m"
        Me._MinOff1_1.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOn1_2.AllowPromptAsInput = False
        Me._HourOn1_2.HidePromptOnLeave = True
        Me.HourOn1.SetIndex(Me._HourOn1_2, CType(2, Short))
        Me._HourOn1_2.Location = New System.Drawing.Point(514, 40)
        Me._HourOn1_2.Mask = "99"
        Me._HourOn1_2.Name = "_HourOn1_2"
        Me._HourOn1_2.Size = New System.Drawing.Size(21, 20)
        Me._HourOn1_2.TabIndex = 10
        Me._HourOn1_2.Tag = "h"
        Me._HourOn1_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOn1_2.AllowPromptAsInput = False
        Me._MinOn1_2.HidePromptOnLeave = True
        Me.MinOn1.SetIndex(Me._MinOn1_2, CType(2, Short))
        Me._MinOn1_2.Location = New System.Drawing.Point(538, 40)
        Me._MinOn1_2.Mask = "99"
        Me._MinOn1_2.Name = "_MinOn1_2"
        Me._MinOn1_2.Size = New System.Drawing.Size(21, 20)
        Me._MinOn1_2.TabIndex = 11
        Me._MinOn1_2.Tag = "m"
        Me._MinOn1_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOff1_2.AllowPromptAsInput = False
        Me._HourOff1_2.HidePromptOnLeave = True
        Me.HourOff1.SetIndex(Me._HourOff1_2, CType(2, Short))
        Me._HourOff1_2.Location = New System.Drawing.Point(514, 62)
        Me._HourOff1_2.Mask = "99"
        Me._HourOff1_2.Name = "_HourOff1_2"
        Me._HourOff1_2.Size = New System.Drawing.Size(21, 20)
        Me._HourOff1_2.TabIndex = 12
        Me._HourOff1_2.Tag = "h"
        Me._HourOff1_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOff1_2.AllowPromptAsInput = False
        Me._MinOff1_2.HidePromptOnLeave = True
        Me.MinOff1.SetIndex(Me._MinOff1_2, CType(2, Short))
        Me._MinOff1_2.Location = New System.Drawing.Point(538, 62)
        Me._MinOff1_2.Mask = "99"
        Me._MinOff1_2.Name = "_MinOff1_2"
        Me._MinOff1_2.Size = New System.Drawing.Size(21, 20)
        Me._MinOff1_2.TabIndex = 13
        Me._MinOff1_2.Tag = "m"
        Me._MinOff1_2.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOn1_3.AllowPromptAsInput = False
        Me._HourOn1_3.HidePromptOnLeave = True
        Me.HourOn1.SetIndex(Me._HourOn1_3, CType(3, Short))
        Me._HourOn1_3.Location = New System.Drawing.Point(640, 40)
        Me._HourOn1_3.Mask = "99"
        Me._HourOn1_3.Name = "_HourOn1_3"
        Me._HourOn1_3.Size = New System.Drawing.Size(21, 20)
        Me._HourOn1_3.TabIndex = 14
        Me._HourOn1_3.Tag = "h"
        Me._HourOn1_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOn1_3.AllowPromptAsInput = False
        Me._MinOn1_3.HidePromptOnLeave = True
        Me.MinOn1.SetIndex(Me._MinOn1_3, CType(3, Short))
        Me._MinOn1_3.Location = New System.Drawing.Point(664, 40)
        Me._MinOn1_3.Mask = "99"
        Me._MinOn1_3.Name = "_MinOn1_3"
        Me._MinOn1_3.Size = New System.Drawing.Size(21, 20)
        Me._MinOn1_3.TabIndex = 15
        Me._MinOn1_3.Tag = "m"
        Me._MinOn1_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOff1_3.AllowPromptAsInput = False
        Me._HourOff1_3.HidePromptOnLeave = True
        Me.HourOff1.SetIndex(Me._HourOff1_3, CType(3, Short))
        Me._HourOff1_3.Location = New System.Drawing.Point(640, 62)
        Me._HourOff1_3.Mask = "99"
        Me._HourOff1_3.Name = "_HourOff1_3"
        Me._HourOff1_3.Size = New System.Drawing.Size(21, 20)
        Me._HourOff1_3.TabIndex = 16
        Me._HourOff1_3.Tag = "h"
        Me._HourOff1_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOff1_3.AllowPromptAsInput = False
        Me._MinOff1_3.HidePromptOnLeave = True
        Me.MinOff1.SetIndex(Me._MinOff1_3, CType(3, Short))
        Me._MinOff1_3.Location = New System.Drawing.Point(664, 62)
        Me._MinOff1_3.Mask = "99"
        Me._MinOff1_3.Name = "_MinOff1_3"
        Me._MinOff1_3.Size = New System.Drawing.Size(21, 20)
        Me._MinOff1_3.TabIndex = 17
        Me._MinOff1_3.Tag = "m"
        Me._MinOff1_3.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOn1_4.AllowPromptAsInput = False
        Me._HourOn1_4.HidePromptOnLeave = True
        Me.HourOn1.SetIndex(Me._HourOn1_4, CType(4, Short))
        Me._HourOn1_4.Location = New System.Drawing.Point(764, 40)
        Me._HourOn1_4.Mask = "99"
        Me._HourOn1_4.Name = "_HourOn1_4"
        Me._HourOn1_4.Size = New System.Drawing.Size(21, 20)
        Me._HourOn1_4.TabIndex = 18
        Me._HourOn1_4.Tag = "h"
        Me._HourOn1_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOn1_4.AllowPromptAsInput = False
        Me._MinOn1_4.HidePromptOnLeave = True
        Me.MinOn1.SetIndex(Me._MinOn1_4, CType(4, Short))
        Me._MinOn1_4.Location = New System.Drawing.Point(788, 40)
        Me._MinOn1_4.Mask = "99"
        Me._MinOn1_4.Name = "_MinOn1_4"
        Me._MinOn1_4.Size = New System.Drawing.Size(21, 20)
        Me._MinOn1_4.TabIndex = 19
        Me._MinOn1_4.Tag = "m"
        Me._MinOn1_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOff1_4.AllowPromptAsInput = False
        Me._HourOff1_4.HidePromptOnLeave = True
        Me.HourOff1.SetIndex(Me._HourOff1_4, CType(4, Short))
        Me._HourOff1_4.Location = New System.Drawing.Point(764, 62)
        Me._HourOff1_4.Mask = "99"
        Me._HourOff1_4.Name = "_HourOff1_4"
        Me._HourOff1_4.Size = New System.Drawing.Size(21, 20)
        Me._HourOff1_4.TabIndex = 20
        Me._HourOff1_4.Tag = "h"
        Me._HourOff1_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOff1_4.AllowPromptAsInput = False
        Me._MinOff1_4.HidePromptOnLeave = True
        Me.MinOff1.SetIndex(Me._MinOff1_4, CType(4, Short))
        Me._MinOff1_4.Location = New System.Drawing.Point(788, 62)
        Me._MinOff1_4.Mask = "99"
        Me._MinOff1_4.Name = "_MinOff1_4"
        Me._MinOff1_4.Size = New System.Drawing.Size(21, 20)
        Me._MinOff1_4.TabIndex = 21
        Me._MinOff1_4.Tag = "m"
        Me._MinOff1_4.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOn2_0.AllowPromptAsInput = False
        Me._HourOn2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HourOn2_0.HidePromptOnLeave = True
        Me.HourOn2.SetIndex(Me._HourOn2_0, CType(0, Short))
        Me._HourOn2_0.Location = New System.Drawing.Point(269, 89)
        Me._HourOn2_0.Mask = "99"
        Me._HourOn2_0.Name = "_HourOn2_0"
        Me._HourOn2_0.Size = New System.Drawing.Size(21, 20)
        Me._HourOn2_0.TabIndex = 23
        Me._HourOn2_0.Tag = "h"
        Me._HourOn2_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOn2_0.AllowPromptAsInput = False
        Me._MinOn2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MinOn2_0.HidePromptOnLeave = True
        Me.MinOn2.SetIndex(Me._MinOn2_0, CType(0, Short))
        Me._MinOn2_0.Location = New System.Drawing.Point(293, 89)
        Me._MinOn2_0.Mask = "99"
        Me._MinOn2_0.Name = "_MinOn2_0"
        Me._MinOn2_0.Size = New System.Drawing.Size(21, 20)
        Me._MinOn2_0.TabIndex = 24
        Me._MinOn2_0.Tag = "m"
        Me._MinOn2_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOff2_0.AllowPromptAsInput = False
        Me._HourOff2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HourOff2_0.HidePromptOnLeave = True
        Me.HourOff2.SetIndex(Me._HourOff2_0, CType(0, Short))
        Me._HourOff2_0.Location = New System.Drawing.Point(269, 112)
        Me._HourOff2_0.Mask = "99"
        Me._HourOff2_0.Name = "_HourOff2_0"
        Me._HourOff2_0.Size = New System.Drawing.Size(21, 20)
        Me._HourOff2_0.TabIndex = 25
        Me._HourOff2_0.Tag = "h"
        Me._HourOff2_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._MinOff2_0.AllowPromptAsInput = False
        Me._MinOff2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MinOff2_0.HidePromptOnLeave = True
        Me.MinOff2.SetIndex(Me._MinOff2_0, CType(0, Short))
        Me._MinOff2_0.Location = New System.Drawing.Point(293, 112)
        Me._MinOff2_0.Mask = "99"
        Me._MinOff2_0.Name = "_MinOff2_0"
        Me._MinOff2_0.Size = New System.Drawing.Size(21, 20)
        Me._MinOff2_0.TabIndex = 26
        Me._MinOff2_0.Tag = "m"
        Me._MinOff2_0.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me._HourOn3_0.AllowPromptAsInput = False
        Me._HourOn3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
