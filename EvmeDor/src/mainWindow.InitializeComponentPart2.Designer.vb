Partial Class mainWindow
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainWindow))
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerFV = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCount = New System.Windows.Forms.Timer(Me.components)
        Me.timhangup = New System.Windows.Forms.Timer(Me.components)
        Me.Timermenu = New System.Windows.Forms.Timer(Me.components)
        Me.timeexit = New System.Windows.Forms.Timer(Me.components)
        Me.Printlocdoc = New System.Drawing.Printing.PrintDocument
        CType(Me._pattern_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._pattern_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicError2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pbOuter.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Plegend4.SuspendLayout()
        Me.Plegend2.SuspendLayout()
        Me.Plegend3.SuspendLayout()
        Me.Plegend1.SuspendLayout()
        Me.Plegend6.SuspendLayout()
        Me.Plegend8.SuspendLayout()
        Me.Plegend7.SuspendLayout()
        Me.Plegend5.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame10.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame9.SuspendLayout()
        Me.TabModem.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupFilter.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panelnav.SuspendLayout()
        Me.GroupBDeploy.SuspendLayout()
        Me.Grouptimer.SuspendLayout()
        Me.GroupBDest.SuspendLayout()
        Me.pInventory.SuspendLayout()
        CType(Me.SPic3i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic8i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic7i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic6i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic5i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic4i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic2i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic1i, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelsentto.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelPic.SuspendLayout()
        CType(Me.PicE8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.Panelstatus.SuspendLayout()
        CType(Me.SPic5v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic4v, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.SPic3v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.SPic2v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.SPic1v, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.SPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic6v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic7v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPic8v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AprLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AugLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Description, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FebLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOff8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HourOn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JanLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JulLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JunLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Legend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MayLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOff8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinOn8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModeOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NovLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OctLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatternCover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatternLabelTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SepLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeLbl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pattern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl46
        '
        Me.lbl46.AutoSize = True
        Me.lbl46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl46.Location = New System.Drawing.Point(174, 3)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(34, 13)
        Me.lbl46.TabIndex = 8
        Me.lbl46.Text = "00:00"
        '
        'lbl45
        '
        Me.lbl45.AutoSize = True
        Me.lbl45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl45.Location = New System.Drawing.Point(122, 18)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(34, 13)
        Me.lbl45.TabIndex = 5
        Me.lbl45.Text = "00:00"
        '
        'lbl44
        '
        Me.lbl44.AutoSize = True
        Me.lbl44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl44.Location = New System.Drawing.Point(122, 3)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(34, 13)
        Me.lbl44.TabIndex = 4
        Me.lbl44.Text = "00:00"
        '
        'ProgressGSm
        '
        Me.ProgressGSm.Location = New System.Drawing.Point(8, 462)
        Me.ProgressGSm.Name = "ProgressGSm"
        Me.ProgressGSm.Size = New System.Drawing.Size(698, 13)
        Me.ProgressGSm.TabIndex = 190
        '
        '_Legend_7
        '
        Me._Legend_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Legend_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_7.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Legend.SetIndex(Me._Legend_7, CType(7, Short))
        Me._Legend_7.Location = New System.Drawing.Point(238, 120)
        Me._Legend_7.Name = "_Legend_7"
        Me._Legend_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_7.Size = New System.Drawing.Size(25, 25)
        Me._Legend_7.TabIndex = 431
        Me._Legend_7.Text = "8"
        Me._Legend_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_7, "Define these patterns in the definition tab")
        '
        '_Legend_6
        '
        Me._Legend_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Legend_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Legend.SetIndex(Me._Legend_6, CType(6, Short))
        Me._Legend_6.Location = New System.Drawing.Point(238, 88)
        Me._Legend_6.Name = "_Legend_6"
        Me._Legend_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_6.Size = New System.Drawing.Size(25, 25)
        Me._Legend_6.TabIndex = 430
        Me._Legend_6.Text = "7"
        Me._Legend_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_6, "Define these patterns in the definition tab")
        '
        '_Legend_5
        '
        Me._Legend_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Legend_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Legend.SetIndex(Me._Legend_5, CType(5, Short))
        Me._Legend_5.Location = New System.Drawing.Point(238, 56)
        Me._Legend_5.Name = "_Legend_5"
        Me._Legend_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_5.Size = New System.Drawing.Size(25, 25)
        Me._Legend_5.TabIndex = 429
        Me._Legend_5.Text = "6"
        Me._Legend_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_5, "Define these patterns in the definition tab")
        '
        '_Legend_4
        '
        Me._Legend_4.BackColor = System.Drawing.Color.Cyan
        Me._Legend_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Legend.SetIndex(Me._Legend_4, CType(4, Short))
        Me._Legend_4.Location = New System.Drawing.Point(238, 24)
        Me._Legend_4.Name = "_Legend_4"
        Me._Legend_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_4.Size = New System.Drawing.Size(25, 25)
        Me._Legend_4.TabIndex = 428
        Me._Legend_4.Text = "5"
        Me._Legend_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_4, "Define these patterns in the definition tab")
        '
        '_Legend_3
        '
        Me._Legend_3.BackColor = System.Drawing.Color.Lime
        Me._Legend_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Legend.SetIndex(Me._Legend_3, CType(3, Short))
        Me._Legend_3.Location = New System.Drawing.Point(16, 120)
        Me._Legend_3.Name = "_Legend_3"
        Me._Legend_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_3.Size = New System.Drawing.Size(25, 25)
        Me._Legend_3.TabIndex = 427
        Me._Legend_3.Text = "4"
        Me._Legend_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_3, "Define these patterns in the definition tab")
        '
        '_Legend_2
        '
        Me._Legend_2.BackColor = System.Drawing.Color.Yellow
        Me._Legend_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Legend.SetIndex(Me._Legend_2, CType(2, Short))
        Me._Legend_2.Location = New System.Drawing.Point(16, 88)
        Me._Legend_2.Name = "_Legend_2"
        Me._Legend_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_2.Size = New System.Drawing.Size(25, 25)
        Me._Legend_2.TabIndex = 426
        Me._Legend_2.Text = "3"
        Me._Legend_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_2, "Define these patterns in the definition tab")
        '
        '_Legend_1
        '
        Me._Legend_1.BackColor = System.Drawing.Color.Blue
        Me._Legend_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_1.ForeColor = System.Drawing.Color.LightGray
        Me.Legend.SetIndex(Me._Legend_1, CType(1, Short))
        Me._Legend_1.Location = New System.Drawing.Point(16, 56)
        Me._Legend_1.Name = "_Legend_1"
        Me._Legend_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_1.Size = New System.Drawing.Size(25, 25)
        Me._Legend_1.TabIndex = 425
        Me._Legend_1.Text = "2"
        Me._Legend_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_1, "Define these patterns in the definition tab")
        '
        '_Legend_0
        '
        Me._Legend_0.BackColor = System.Drawing.Color.Red
        Me._Legend_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Legend_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Legend_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Legend.SetIndex(Me._Legend_0, CType(0, Short))
        Me._Legend_0.Location = New System.Drawing.Point(16, 24)
        Me._Legend_0.Name = "_Legend_0"
        Me._Legend_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Legend_0.Size = New System.Drawing.Size(25, 25)
        Me._Legend_0.TabIndex = 424
        Me._Legend_0.Text = "1"
        Me._Legend_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._Legend_0, "Define these patterns in the definition tab")
        '
        '_pattern_0
        '
        Me._pattern_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_0.Image = CType(resources.GetObject("_pattern_0.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_0, CType(0, Short))
        Me._pattern_0.Location = New System.Drawing.Point(16, 24)
        Me._pattern_0.Name = "_pattern_0"
        Me._pattern_0.Size = New System.Drawing.Size(37, 37)
        Me._pattern_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_0.TabIndex = 162
        Me._pattern_0.TabStop = False
        Me._pattern_0.Tag = "255"
        Me.ToolTip1.SetToolTip(Me._pattern_0, " Double click to apply a pattern to a selection.")
        '
        '_pattern_1
        '
        Me._pattern_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_1.Image = CType(resources.GetObject("_pattern_1.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_1, CType(1, Short))
        Me._pattern_1.Location = New System.Drawing.Point(63, 24)
        Me._pattern_1.Name = "_pattern_1"
        Me._pattern_1.Size = New System.Drawing.Size(37, 37)
        Me._pattern_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_1.TabIndex = 163
        Me._pattern_1.TabStop = False
        Me._pattern_1.Tag = "33023"
        Me.ToolTip1.SetToolTip(Me._pattern_1, "Double click to apply a pattern to a selection.")
        '
        '_pattern_2
        '
        Me._pattern_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_2.Image = CType(resources.GetObject("_pattern_2.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_2, CType(2, Short))
        Me._pattern_2.Location = New System.Drawing.Point(108, 24)
        Me._pattern_2.Name = "_pattern_2"
        Me._pattern_2.Size = New System.Drawing.Size(37, 37)
        Me._pattern_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_2.TabIndex = 164
        Me._pattern_2.TabStop = False
        Me._pattern_2.Tag = "65535"
        Me.ToolTip1.SetToolTip(Me._pattern_2, "Double click to apply a pattern to a selection.")
        '
        '_pattern_3
        '
        Me._pattern_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_3.Image = CType(resources.GetObject("_pattern_3.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_3, CType(3, Short))
        Me._pattern_3.Location = New System.Drawing.Point(154, 24)
        Me._pattern_3.Name = "_pattern_3"
        Me._pattern_3.Size = New System.Drawing.Size(37, 37)
        Me._pattern_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_3.TabIndex = 165
        Me._pattern_3.TabStop = False
        Me._pattern_3.Tag = "65280"
        Me.ToolTip1.SetToolTip(Me._pattern_3, "Double click to apply a pattern to a selection.")
        '
        '_pattern_4
        '
        Me._pattern_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_4.Image = CType(resources.GetObject("_pattern_4.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_4, CType(4, Short))
        Me._pattern_4.Location = New System.Drawing.Point(199, 24)
        Me._pattern_4.Name = "_pattern_4"
        Me._pattern_4.Size = New System.Drawing.Size(37, 37)
        Me._pattern_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_4.TabIndex = 166
        Me._pattern_4.TabStop = False
        Me._pattern_4.Tag = "16776960"
        Me.ToolTip1.SetToolTip(Me._pattern_4, "Double click to apply a pattern to a selection.")
        '
        '_pattern_5
        '
        Me._pattern_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_5.Image = CType(resources.GetObject("_pattern_5.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_5, CType(5, Short))
        Me._pattern_5.Location = New System.Drawing.Point(242, 24)
        Me._pattern_5.Name = "_pattern_5"
        Me._pattern_5.Size = New System.Drawing.Size(37, 37)
        Me._pattern_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_5.TabIndex = 167
        Me._pattern_5.TabStop = False
        Me._pattern_5.Tag = "16711680"
        Me.ToolTip1.SetToolTip(Me._pattern_5, "Double click to apply a pattern to a selection.")
        '
        '_pattern_6
        '
        Me._pattern_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_6.Image = CType(resources.GetObject("_pattern_6.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_6, CType(6, Short))
        Me._pattern_6.Location = New System.Drawing.Point(290, 24)
        Me._pattern_6.Name = "_pattern_6"
        Me._pattern_6.Size = New System.Drawing.Size(37, 37)
        Me._pattern_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_6.TabIndex = 168
        Me._pattern_6.TabStop = False
        Me._pattern_6.Tag = "16744703"
        Me.ToolTip1.SetToolTip(Me._pattern_6, "Double click to apply a pattern to a selection.")
        '
        '_pattern_7
        '
        Me._pattern_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._pattern_7.Image = CType(resources.GetObject("_pattern_7.Image"), System.Drawing.Image)
        Me.pattern.SetIndex(Me._pattern_7, CType(7, Short))
        Me._pattern_7.Location = New System.Drawing.Point(336, 24)
        Me._pattern_7.Name = "_pattern_7"
        Me._pattern_7.Size = New System.Drawing.Size(37, 37)
        Me._pattern_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me._pattern_7.TabIndex = 169
        Me._pattern_7.TabStop = False
        Me._pattern_7.Tag = "8388736"
        Me.ToolTip1.SetToolTip(Me._pattern_7, "Double click to apply a pattern to a selection.")
        '
        '_PatternCover_0
        '
        Me._PatternCover_0.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_0, CType(0, Short))
        Me._PatternCover_0.Location = New System.Drawing.Point(16, 24)
        Me._PatternCover_0.Name = "_PatternCover_0"
        Me._PatternCover_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_0.Size = New System.Drawing.Size(37, 37)
        Me._PatternCover_0.TabIndex = 160
        Me._PatternCover_0.Text = "1"
        Me._PatternCover_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_0, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_1
        '
        Me._PatternCover_1.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_1, CType(1, Short))
        Me._PatternCover_1.Location = New System.Drawing.Point(63, 24)
        Me._PatternCover_1.Name = "_PatternCover_1"
        Me._PatternCover_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_1.Size = New System.Drawing.Size(37, 37)
        Me._PatternCover_1.TabIndex = 159
        Me._PatternCover_1.Text = "2"
        Me._PatternCover_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_1, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_2
        '
        Me._PatternCover_2.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_2, CType(2, Short))
        Me._PatternCover_2.Location = New System.Drawing.Point(108, 24)
        Me._PatternCover_2.Name = "_PatternCover_2"
        Me._PatternCover_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_2.Size = New System.Drawing.Size(37, 37)
        Me._PatternCover_2.TabIndex = 158
        Me._PatternCover_2.Text = "3"
        Me._PatternCover_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_2, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_3
        '
        Me._PatternCover_3.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_3, CType(3, Short))
        Me._PatternCover_3.Location = New System.Drawing.Point(154, 24)
        Me._PatternCover_3.Name = "_PatternCover_3"
        Me._PatternCover_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_3.Size = New System.Drawing.Size(37, 37)
        Me._PatternCover_3.TabIndex = 157
        Me._PatternCover_3.Text = "4"
        Me._PatternCover_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_3, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_4
        '
        Me._PatternCover_4.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_4, CType(4, Short))
        Me._PatternCover_4.Location = New System.Drawing.Point(199, 26)
        Me._PatternCover_4.Name = "_PatternCover_4"
        Me._PatternCover_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_4.Size = New System.Drawing.Size(37, 35)
        Me._PatternCover_4.TabIndex = 156
        Me._PatternCover_4.Text = "5"
        Me._PatternCover_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_4, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_5
        '
        Me._PatternCover_5.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_5, CType(5, Short))
        Me._PatternCover_5.Location = New System.Drawing.Point(243, 24)
        Me._PatternCover_5.Name = "_PatternCover_5"
        Me._PatternCover_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_5.Size = New System.Drawing.Size(37, 37)
        Me._PatternCover_5.TabIndex = 155
        Me._PatternCover_5.Text = "6"
        Me._PatternCover_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_5, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_6
        '
        Me._PatternCover_6.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_6, CType(6, Short))
        Me._PatternCover_6.Location = New System.Drawing.Point(290, 24)
        Me._PatternCover_6.Name = "_PatternCover_6"
        Me._PatternCover_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_6.Size = New System.Drawing.Size(37, 37)
        Me._PatternCover_6.TabIndex = 154
        Me._PatternCover_6.Text = "7"
        Me._PatternCover_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_6, "This pattern has not yet been defined - go to the definition tab")
        '
        '_PatternCover_7
        '
        Me._PatternCover_7.BackColor = System.Drawing.SystemColors.Control
        Me._PatternCover_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._PatternCover_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._PatternCover_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PatternCover_7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.PatternCover.SetIndex(Me._PatternCover_7, CType(7, Short))
        Me._PatternCover_7.Location = New System.Drawing.Point(336, 24)
        Me._PatternCover_7.Name = "_PatternCover_7"
        Me._PatternCover_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._PatternCover_7.Size = New System.Drawing.Size(37, 38)
        Me._PatternCover_7.TabIndex = 153
        Me._PatternCover_7.Text = "8"
        Me._PatternCover_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me._PatternCover_7, "This pattern has not yet been defined - go to the definition tab")
        '
        'DaySelectionCbo
        '
        Me.DaySelectionCbo.BackColor = System.Drawing.SystemColors.Window
        Me.DaySelectionCbo.Cursor = System.Windows.Forms.Cursors.Default
        Me.DaySelectionCbo.Enabled = False
        Me.DaySelectionCbo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DaySelectionCbo.Location = New System.Drawing.Point(48, 30)
        Me.DaySelectionCbo.Name = "DaySelectionCbo"
        Me.DaySelectionCbo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DaySelectionCbo.Size = New System.Drawing.Size(85, 21)
        Me.DaySelectionCbo.TabIndex = 149
        Me.ToolTip1.SetToolTip(Me.DaySelectionCbo, "This section allows you to select particular days in the date range")
        '
        'Go1Cbt
        '
        Me.Go1Cbt.BackColor = System.Drawing.SystemColors.Control
        Me.Go1Cbt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Go1Cbt.Enabled = False
        Me.Go1Cbt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Go1Cbt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Go1Cbt.Location = New System.Drawing.Point(367, 29)
        Me.Go1Cbt.Name = "Go1Cbt"
        Me.Go1Cbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Go1Cbt.Size = New System.Drawing.Size(31, 22)
        Me.Go1Cbt.TabIndex = 151
        Me.Go1Cbt.Text = "Go!"
        Me.ToolTip1.SetToolTip(Me.Go1Cbt, "This section allows you to select particular days in the date range")
        Me.Go1Cbt.UseVisualStyleBackColor = False
        '
        'ResetCbt
        '
        Me.ResetCbt.BackColor = System.Drawing.SystemColors.Control
        Me.ResetCbt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetCbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetCbt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetCbt.Location = New System.Drawing.Point(336, 13)
        Me.ResetCbt.Name = "ResetCbt"
        Me.ResetCbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetCbt.Size = New System.Drawing.Size(97, 21)
        Me.ResetCbt.TabIndex = 81
        Me.ResetCbt.Text = "Clear Selected"
        Me.ToolTip1.SetToolTip(Me.ResetCbt, "De-allocate  any cells which are selected")
        Me.ResetCbt.UseVisualStyleBackColor = False
        '
        'ClearAllocationCbt
        '
        Me.ClearAllocationCbt.BackColor = System.Drawing.SystemColors.Control
        Me.ClearAllocationCbt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearAllocationCbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllocationCbt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearAllocationCbt.Location = New System.Drawing.Point(228, 14)
        Me.ClearAllocationCbt.Name = "ClearAllocationCbt"
        Me.ClearAllocationCbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearAllocationCbt.Size = New System.Drawing.Size(97, 21)
        Me.ClearAllocationCbt.TabIndex = 80
        Me.ClearAllocationCbt.Text = "Clear Calendar"
        Me.ToolTip1.SetToolTip(Me.ClearAllocationCbt, "Reset this year's calendar")
        Me.ClearAllocationCbt.UseVisualStyleBackColor = False
        '
        'ClearSelectionCbt
        '
        Me.ClearSelectionCbt.BackColor = System.Drawing.SystemColors.Control
        Me.ClearSelectionCbt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClearSelectionCbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearSelectionCbt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClearSelectionCbt.Location = New System.Drawing.Point(446, 13)
        Me.ClearSelectionCbt.Name = "ClearSelectionCbt"
        Me.ClearSelectionCbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClearSelectionCbt.Size = New System.Drawing.Size(97, 21)
        Me.ClearSelectionCbt.TabIndex = 79
        Me.ClearSelectionCbt.Text = "Cancel Selection"
        Me.ToolTip1.SetToolTip(Me.ClearSelectionCbt, "Remove the selection")
        Me.ClearSelectionCbt.UseVisualStyleBackColor = False
        '
        'YearCbo
        '
        Me.YearCbo.BackColor = System.Drawing.SystemColors.Window
        Me.YearCbo.Cursor = System.Windows.Forms.Cursors.Default
        Me.YearCbo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearCbo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.YearCbo.Location = New System.Drawing.Point(745, 13)
        Me.YearCbo.Name = "YearCbo"
        Me.YearCbo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YearCbo.Size = New System.Drawing.Size(62, 21)
        Me.YearCbo.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.YearCbo, "Select the year you want to configure")
        '
        '_JanLbl_0
        '
        Me._JanLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._JanLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._JanLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._JanLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._JanLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._JanLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JanLbl.SetIndex(Me._JanLbl_0, CType(0, Short))
        Me._JanLbl_0.Location = New System.Drawing.Point(49, 65)
        Me._JanLbl_0.Name = "_JanLbl_0"
        Me._JanLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._JanLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._JanLbl_0.TabIndex = 108
        Me._JanLbl_0.Tag = ""
        Me._JanLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._JanLbl_0, "Click to select or unselect this cell")
        Me._JanLbl_0.UseCompatibleTextRendering = True
        '
        '_FebLbl_0
        '
        Me._FebLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._FebLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._FebLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._FebLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._FebLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FebLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FebLbl.SetIndex(Me._FebLbl_0, CType(0, Short))
        Me._FebLbl_0.Location = New System.Drawing.Point(49, 82)
        Me._FebLbl_0.Name = "_FebLbl_0"
        Me._FebLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FebLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._FebLbl_0.TabIndex = 94
        Me._FebLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._FebLbl_0, "Click to select or unselect this cell")
        Me._FebLbl_0.UseCompatibleTextRendering = True
        '
        '_MarLbl_0
        '
        Me._MarLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._MarLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MarLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MarLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._MarLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MarLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MarLbl.SetIndex(Me._MarLbl_0, CType(0, Short))
        Me._MarLbl_0.Location = New System.Drawing.Point(49, 99)
        Me._MarLbl_0.Name = "_MarLbl_0"
        Me._MarLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MarLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._MarLbl_0.TabIndex = 93
        Me._MarLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._MarLbl_0, "Click to select or unselect this cell")
        Me._MarLbl_0.UseCompatibleTextRendering = True
        '
        '_AprLbl_0
        '
        Me._AprLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._AprLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._AprLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AprLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._AprLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AprLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AprLbl.SetIndex(Me._AprLbl_0, CType(0, Short))
        Me._AprLbl_0.Location = New System.Drawing.Point(49, 116)
        Me._AprLbl_0.Name = "_AprLbl_0"
        Me._AprLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AprLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._AprLbl_0.TabIndex = 92
        Me._AprLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._AprLbl_0, "Click to select or unselect this cell")
        Me._AprLbl_0.UseCompatibleTextRendering = True
        '
        '_MayLbl_0
        '
        Me._MayLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._MayLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MayLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._MayLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._MayLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._MayLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MayLbl.SetIndex(Me._MayLbl_0, CType(0, Short))
        Me._MayLbl_0.Location = New System.Drawing.Point(49, 133)
        Me._MayLbl_0.Name = "_MayLbl_0"
        Me._MayLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MayLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._MayLbl_0.TabIndex = 91
        Me._MayLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._MayLbl_0, "Click to select or unselect this cell")
        Me._MayLbl_0.UseCompatibleTextRendering = True
        '
        '_JunLbl_0
        '
        Me._JunLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._JunLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._JunLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._JunLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._JunLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._JunLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JunLbl.SetIndex(Me._JunLbl_0, CType(0, Short))
        Me._JunLbl_0.Location = New System.Drawing.Point(49, 150)
        Me._JunLbl_0.Name = "_JunLbl_0"
        Me._JunLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._JunLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._JunLbl_0.TabIndex = 90
        Me._JunLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._JunLbl_0, "Click to select or unselect this cell")
        Me._JunLbl_0.UseCompatibleTextRendering = True
        '
        '_JulLbl_0
        '
        Me._JulLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._JulLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._JulLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._JulLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._JulLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._JulLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.JulLbl.SetIndex(Me._JulLbl_0, CType(0, Short))
        Me._JulLbl_0.Location = New System.Drawing.Point(49, 167)
        Me._JulLbl_0.Name = "_JulLbl_0"
        Me._JulLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._JulLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._JulLbl_0.TabIndex = 89
        Me._JulLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._JulLbl_0, "Click to select or unselect this cell")
        Me._JulLbl_0.UseCompatibleTextRendering = True
        '
        '_AugLbl_0
        '
        Me._AugLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._AugLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._AugLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AugLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._AugLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AugLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AugLbl.SetIndex(Me._AugLbl_0, CType(0, Short))
        Me._AugLbl_0.Location = New System.Drawing.Point(49, 184)
        Me._AugLbl_0.Name = "_AugLbl_0"
        Me._AugLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AugLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._AugLbl_0.TabIndex = 88
        Me._AugLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._AugLbl_0, "Click to select or unselect this cell")
        Me._AugLbl_0.UseCompatibleTextRendering = True
        '
        '_SepLbl_0
        '
        Me._SepLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._SepLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._SepLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._SepLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._SepLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._SepLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SepLbl.SetIndex(Me._SepLbl_0, CType(0, Short))
        Me._SepLbl_0.Location = New System.Drawing.Point(49, 201)
        Me._SepLbl_0.Name = "_SepLbl_0"
        Me._SepLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SepLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._SepLbl_0.TabIndex = 87
        Me._SepLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._SepLbl_0, "Click to select or unselect this cell")
        Me._SepLbl_0.UseCompatibleTextRendering = True
        '
        '_OctLbl_0
        '
        Me._OctLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._OctLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._OctLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OctLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._OctLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OctLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OctLbl.SetIndex(Me._OctLbl_0, CType(0, Short))
        Me._OctLbl_0.Location = New System.Drawing.Point(49, 218)
        Me._OctLbl_0.Name = "_OctLbl_0"
        Me._OctLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OctLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._OctLbl_0.TabIndex = 86
        Me._OctLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._OctLbl_0, "Click to select or unselect this cell")
        Me._OctLbl_0.UseCompatibleTextRendering = True
        '
        '_NovLbl_0
        '
        Me._NovLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._NovLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._NovLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NovLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._NovLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NovLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NovLbl.SetIndex(Me._NovLbl_0, CType(0, Short))
        Me._NovLbl_0.Location = New System.Drawing.Point(49, 235)
        Me._NovLbl_0.Name = "_NovLbl_0"
        Me._NovLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NovLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._NovLbl_0.TabIndex = 85
        Me._NovLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._NovLbl_0, "Click to select or unselect this cell")
        Me._NovLbl_0.UseCompatibleTextRendering = True
        '
        '_DecLbl_0
        '
        Me._DecLbl_0.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me._DecLbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._DecLbl_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._DecLbl_0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me._DecLbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DecLbl_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DecLbl.SetIndex(Me._DecLbl_0, CType(0, Short))
        Me._DecLbl_0.Location = New System.Drawing.Point(49, 252)
        Me._DecLbl_0.Name = "_DecLbl_0"
        Me._DecLbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DecLbl_0.Size = New System.Drawing.Size(22, 17)
        Me._DecLbl_0.TabIndex = 84
        Me._DecLbl_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._DecLbl_0, "Click to select or unselect this cell")
        Me._DecLbl_0.UseCompatibleTextRendering = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CausesValidation = False
        Me.DateTimePicker1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DateTimePicker1.CustomFormat = ""
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(193, 30)
        Me.DateTimePicker1.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(2005, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(72, 20)
        Me.DateTimePicker1.TabIndex = 154
        Me.ToolTip1.SetToolTip(Me.DateTimePicker1, "This selection allows you to select the start date of the switch pattern")
        Me.DateTimePicker1.Value = New Date(2007, 10, 2, 11, 52, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CausesValidation = False
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(289, 30)
        Me.DateTimePicker2.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker2.MinDate = New Date(2005, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(72, 20)
        Me.DateTimePicker2.TabIndex = 155
        Me.ToolTip1.SetToolTip(Me.DateTimePicker2, "This selection allows you to select the end date of the switch pattern")
        Me.DateTimePicker2.Value = New Date(2010, 12, 31, 0, 0, 0, 0)
        '
        'PicError1
        '
        Me.PicError1.Image = Global.EvmeDor.My.Resources.Resources.error1
    End Sub
End Class
