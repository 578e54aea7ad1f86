Partial Class mainWindow
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        _Label6_38.Text = "Off"
        _Label6_39.BackColor = System.Drawing.SystemColors.Control
        _Label6_39.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_39.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_39, CType(39, Short))
        _Label6_39.Location = New System.Drawing.Point(490, 92)
        _Label6_39.Name = "_Label6_39"
        _Label6_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_39.Size = New System.Drawing.Size(25, 17)
        _Label6_39.TabIndex = 374
        _Label6_39.Text = "On"
        _Label6_40.BackColor = System.Drawing.SystemColors.Control
        _Label6_40.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_40.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_40, CType(40, Short))
        _Label6_40.Location = New System.Drawing.Point(490, 165)
        _Label6_40.Name = "_Label6_40"
        _Label6_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_40.Size = New System.Drawing.Size(25, 14)
        _Label6_40.TabIndex = 373
        _Label6_40.Text = "Off"
        _Label6_41.BackColor = System.Drawing.SystemColors.Control
        _Label6_41.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_41.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_41, CType(41, Short))
        _Label6_41.Location = New System.Drawing.Point(490, 141)
        _Label6_41.Name = "_Label6_41"
        _Label6_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_41.Size = New System.Drawing.Size(25, 17)
        _Label6_41.TabIndex = 372
        _Label6_41.Text = "On"
        _Label6_42.BackColor = System.Drawing.SystemColors.Control
        _Label6_42.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_42.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_42, CType(42, Short))
        _Label6_42.Location = New System.Drawing.Point(490, 212)
        _Label6_42.Name = "_Label6_42"
        _Label6_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_42.Size = New System.Drawing.Size(25, 17)
        _Label6_42.TabIndex = 371
        _Label6_42.Text = "Off"
        _Label6_43.BackColor = System.Drawing.SystemColors.Control
        _Label6_43.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_43.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_43, CType(43, Short))
        _Label6_43.Location = New System.Drawing.Point(490, 188)
        _Label6_43.Name = "_Label6_43"
        _Label6_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_43.Size = New System.Drawing.Size(25, 17)
        _Label6_43.TabIndex = 370
        _Label6_43.Text = "On"
        _Label6_44.BackColor = System.Drawing.SystemColors.Control
        _Label6_44.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_44.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_44, CType(44, Short))
        _Label6_44.Location = New System.Drawing.Point(490, 261)
        _Label6_44.Name = "_Label6_44"
        _Label6_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_44.Size = New System.Drawing.Size(25, 17)
        _Label6_44.TabIndex = 369
        _Label6_44.Text = "Off"
        _Label6_45.BackColor = System.Drawing.SystemColors.Control
        _Label6_45.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_45.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_45, CType(45, Short))
        _Label6_45.Location = New System.Drawing.Point(490, 237)
        _Label6_45.Name = "_Label6_45"
        _Label6_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_45.Size = New System.Drawing.Size(25, 17)
        _Label6_45.TabIndex = 368
        _Label6_45.Text = "On"
        _Label6_46.BackColor = System.Drawing.SystemColors.Control
        _Label6_46.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_46.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_46, CType(46, Short))
        _Label6_46.Location = New System.Drawing.Point(490, 311)
        _Label6_46.Name = "_Label6_46"
        _Label6_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_46.Size = New System.Drawing.Size(25, 17)
        _Label6_46.TabIndex = 367
        _Label6_46.Text = "Off"
        _Label6_47.BackColor = System.Drawing.SystemColors.Control
        _Label6_47.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_47.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_47, CType(47, Short))
        _Label6_47.Location = New System.Drawing.Point(490, 287)
        _Label6_47.Name = "_Label6_47"
        _Label6_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_47.Size = New System.Drawing.Size(25, 17)
        _Label6_47.TabIndex = 366
        _Label6_47.Text = "On"
        _Label6_48.BackColor = System.Drawing.SystemColors.Control
        _Label6_48.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_48.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_48, CType(48, Short))
        _Label6_48.Location = New System.Drawing.Point(490, 360)
        _Label6_48.Name = "_Label6_48"
        _Label6_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_48.Size = New System.Drawing.Size(25, 17)
        _Label6_48.TabIndex = 365
        _Label6_48.Text = "Off"
        _Label6_49.BackColor = System.Drawing.SystemColors.Control
        _Label6_49.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_49.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_49, CType(49, Short))
        _Label6_49.Location = New System.Drawing.Point(490, 336)
        _Label6_49.Name = "_Label6_49"
        _Label6_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_49.Size = New System.Drawing.Size(25, 17)
        _Label6_49.TabIndex = 364
        _Label6_49.Text = "On"
        _Label6_50.BackColor = System.Drawing.SystemColors.Control
        _Label6_50.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_50.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_50, CType(50, Short))
        _Label6_50.Location = New System.Drawing.Point(490, 408)
        _Label6_50.Name = "_Label6_50"
        _Label6_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_50.Size = New System.Drawing.Size(25, 17)
        _Label6_50.TabIndex = 363
        _Label6_50.Text = "Off"
        _Label6_51.BackColor = System.Drawing.SystemColors.Control
        _Label6_51.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_51.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_51, CType(51, Short))
        _Label6_51.Location = New System.Drawing.Point(490, 381)
        _Label6_51.Name = "_Label6_51"
        _Label6_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_51.Size = New System.Drawing.Size(25, 17)
        _Label6_51.TabIndex = 362
        _Label6_51.Text = "On"
        _Label6_52.BackColor = System.Drawing.SystemColors.Control
        _Label6_52.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_52.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_52, CType(52, Short))
        _Label6_52.Location = New System.Drawing.Point(616, 116)
        _Label6_52.Name = "_Label6_52"
        _Label6_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_52.Size = New System.Drawing.Size(27, 17)
        _Label6_52.TabIndex = 361
        _Label6_52.Text = "Off"
        _Label6_53.BackColor = System.Drawing.SystemColors.Control
        _Label6_53.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_53.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_53, CType(53, Short))
        _Label6_53.Location = New System.Drawing.Point(616, 92)
        _Label6_53.Name = "_Label6_53"
        _Label6_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_53.Size = New System.Drawing.Size(27, 17)
        _Label6_53.TabIndex = 360
        _Label6_53.Text = "On"
        _Label6_54.BackColor = System.Drawing.SystemColors.Control
        _Label6_54.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_54.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_54, CType(54, Short))
        _Label6_54.Location = New System.Drawing.Point(616, 165)
        _Label6_54.Name = "_Label6_54"
        _Label6_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_54.Size = New System.Drawing.Size(27, 13)
        _Label6_54.TabIndex = 359
        _Label6_54.Text = "Off"
        _Label6_55.BackColor = System.Drawing.SystemColors.Control
        _Label6_55.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_55.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_55, CType(55, Short))
        _Label6_55.Location = New System.Drawing.Point(616, 141)
        _Label6_55.Name = "_Label6_55"
        _Label6_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_55.Size = New System.Drawing.Size(27, 17)
        _Label6_55.TabIndex = 358
        _Label6_55.Text = "On"
        _Label6_56.BackColor = System.Drawing.SystemColors.Control
        _Label6_56.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_56.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_56, CType(56, Short))
        _Label6_56.Location = New System.Drawing.Point(616, 212)
        _Label6_56.Name = "_Label6_56"
        _Label6_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_56.Size = New System.Drawing.Size(27, 17)
        _Label6_56.TabIndex = 357
        _Label6_56.Text = "Off"
        _Label6_57.BackColor = System.Drawing.SystemColors.Control
        _Label6_57.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_57.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_57, CType(57, Short))
        _Label6_57.Location = New System.Drawing.Point(616, 188)
        _Label6_57.Name = "_Label6_57"
        _Label6_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_57.Size = New System.Drawing.Size(27, 17)
        _Label6_57.TabIndex = 356
        _Label6_57.Text = "On"
        _Label6_58.BackColor = System.Drawing.SystemColors.Control
        _Label6_58.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_58.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_58, CType(58, Short))
        _Label6_58.Location = New System.Drawing.Point(616, 261)
        _Label6_58.Name = "_Label6_58"
        _Label6_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_58.Size = New System.Drawing.Size(27, 17)
        _Label6_58.TabIndex = 355
        _Label6_58.Text = "Off"
        _Label6_59.BackColor = System.Drawing.SystemColors.Control
        _Label6_59.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_59.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_59, CType(59, Short))
        _Label6_59.Location = New System.Drawing.Point(616, 237)
        _Label6_59.Name = "_Label6_59"
        _Label6_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_59.Size = New System.Drawing.Size(27, 17)
        _Label6_59.TabIndex = 354
        _Label6_59.Text = "On"
        _Label6_60.BackColor = System.Drawing.SystemColors.Control
        _Label6_60.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_60.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_60, CType(60, Short))
        _Label6_60.Location = New System.Drawing.Point(616, 311)
        _Label6_60.Name = "_Label6_60"
        _Label6_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_60.Size = New System.Drawing.Size(27, 17)
        _Label6_60.TabIndex = 353
        _Label6_60.Text = "Off"
        _Label6_61.BackColor = System.Drawing.SystemColors.Control
        _Label6_61.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_61.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_61, CType(61, Short))
        _Label6_61.Location = New System.Drawing.Point(616, 287)
        _Label6_61.Name = "_Label6_61"
        _Label6_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_61.Size = New System.Drawing.Size(27, 17)
        _Label6_61.TabIndex = 352
        _Label6_61.Text = "On"
        _Label6_62.BackColor = System.Drawing.SystemColors.Control
        _Label6_62.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_62.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_62, CType(62, Short))
        _Label6_62.Location = New System.Drawing.Point(616, 360)
        _Label6_62.Name = "_Label6_62"
        _Label6_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_62.Size = New System.Drawing.Size(27, 17)
        _Label6_62.TabIndex = 351
        _Label6_62.Text = "Off"
        _Label6_63.BackColor = System.Drawing.SystemColors.Control
        _Label6_63.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_63.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_63, CType(63, Short))
        _Label6_63.Location = New System.Drawing.Point(616, 336)
        _Label6_63.Name = "_Label6_63"
        _Label6_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_63.Size = New System.Drawing.Size(27, 17)
        _Label6_63.TabIndex = 350
        _Label6_63.Text = "On"
        _Label6_64.BackColor = System.Drawing.SystemColors.Control
        _Label6_64.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_64.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_64, CType(64, Short))
        _Label6_64.Location = New System.Drawing.Point(616, 408)
        _Label6_64.Name = "_Label6_64"
        _Label6_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_64.Size = New System.Drawing.Size(27, 17)
        _Label6_64.TabIndex = 349
        _Label6_64.Text = "Off"
        _Label6_65.BackColor = System.Drawing.SystemColors.Control
        _Label6_65.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_65.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_65, CType(65, Short))
        _Label6_65.Location = New System.Drawing.Point(616, 381)
        _Label6_65.Name = "_Label6_65"
        _Label6_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_65.Size = New System.Drawing.Size(27, 17)
        _Label6_65.TabIndex = 348
        _Label6_65.Text = "On"
        _Label6_66.BackColor = System.Drawing.SystemColors.Control
        _Label6_66.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_66.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_66, CType(66, Short))
        _Label6_66.Location = New System.Drawing.Point(740, 116)
        _Label6_66.Name = "_Label6_66"
        _Label6_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_66.Size = New System.Drawing.Size(26, 17)
        _Label6_66.TabIndex = 347
        _Label6_66.Text = "Off"
        _Label6_67.BackColor = System.Drawing.SystemColors.Control
        _Label6_67.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_67.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_67, CType(67, Short))
        _Label6_67.Location = New System.Drawing.Point(740, 92)
        _Label6_67.Name = "_Label6_67"
        _Label6_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_67.Size = New System.Drawing.Size(26, 17)
        _Label6_67.TabIndex = 346
        _Label6_67.Text = "On"
        _Label6_68.BackColor = System.Drawing.SystemColors.Control
        _Label6_68.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_68.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_68, CType(68, Short))
        _Label6_68.Location = New System.Drawing.Point(740, 165)
        _Label6_68.Name = "_Label6_68"
        _Label6_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_68.Size = New System.Drawing.Size(26, 13)
        _Label6_68.TabIndex = 345
        _Label6_68.Text = "Off"
        _Label6_69.BackColor = System.Drawing.SystemColors.Control
        _Label6_69.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_69.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_69, CType(69, Short))
        _Label6_69.Location = New System.Drawing.Point(740, 141)
        _Label6_69.Name = "_Label6_69"
        _Label6_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_69.Size = New System.Drawing.Size(26, 17)
        _Label6_69.TabIndex = 344
        _Label6_69.Text = "On"
        _Label6_70.BackColor = System.Drawing.SystemColors.Control
        _Label6_70.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_70.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_70, CType(70, Short))
        _Label6_70.Location = New System.Drawing.Point(740, 212)
        _Label6_70.Name = "_Label6_70"
        _Label6_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_70.Size = New System.Drawing.Size(26, 17)
        _Label6_70.TabIndex = 343
        _Label6_70.Text = "Off"
        _Label6_71.BackColor = System.Drawing.SystemColors.Control
        _Label6_71.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_71.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_71, CType(71, Short))
        _Label6_71.Location = New System.Drawing.Point(740, 188)
        _Label6_71.Name = "_Label6_71"
        _Label6_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_71.Size = New System.Drawing.Size(26, 17)
        _Label6_71.TabIndex = 342
        _Label6_71.Text = "On"
        _Label6_72.BackColor = System.Drawing.SystemColors.Control
        _Label6_72.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_72.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_72, CType(72, Short))
        _Label6_72.Location = New System.Drawing.Point(740, 261)
        _Label6_72.Name = "_Label6_72"
        _Label6_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_72.Size = New System.Drawing.Size(26, 17)
        _Label6_72.TabIndex = 341
        _Label6_72.Text = "Off"
        _Label6_73.BackColor = System.Drawing.SystemColors.Control
        _Label6_73.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_73.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_73, CType(73, Short))
        _Label6_73.Location = New System.Drawing.Point(740, 237)
        _Label6_73.Name = "_Label6_73"
        _Label6_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_73.Size = New System.Drawing.Size(26, 17)
        _Label6_73.TabIndex = 340
        _Label6_73.Text = "On"
        _Label6_74.BackColor = System.Drawing.SystemColors.Control
        _Label6_74.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_74.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_74, CType(74, Short))
        _Label6_74.Location = New System.Drawing.Point(740, 311)
        _Label6_74.Name = "_Label6_74"
        _Label6_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_74.Size = New System.Drawing.Size(26, 17)
        _Label6_74.TabIndex = 339
        _Label6_74.Text = "Off"
        _Label6_75.BackColor = System.Drawing.SystemColors.Control
        _Label6_75.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_75.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_75, CType(75, Short))
        _Label6_75.Location = New System.Drawing.Point(740, 287)
        _Label6_75.Name = "_Label6_75"
        _Label6_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_75.Size = New System.Drawing.Size(26, 17)
        _Label6_75.TabIndex = 338
        _Label6_75.Text = "On"
        _Label6_76.BackColor = System.Drawing.SystemColors.Control
        _Label6_76.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_76.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_76, CType(76, Short))
        _Label6_76.Location = New System.Drawing.Point(740, 360)
        _Label6_76.Name = "_Label6_76"
        _Label6_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_76.Size = New System.Drawing.Size(26, 17)
        _Label6_76.TabIndex = 337
        _Label6_76.Text = "Off"
        _Label6_77.BackColor = System.Drawing.SystemColors.Control
        _Label6_77.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_77.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_77, CType(77, Short))
        _Label6_77.Location = New System.Drawing.Point(740, 336)
        _Label6_77.Name = "_Label6_77"
        _Label6_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_77.Size = New System.Drawing.Size(26, 17)
        _Label6_77.TabIndex = 336
        _Label6_77.Text = "On"
        _Label6_78.BackColor = System.Drawing.SystemColors.Control
        _Label6_78.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_78.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_78, CType(78, Short))
        _Label6_78.Location = New System.Drawing.Point(740, 408)
        _Label6_78.Name = "_Label6_78"
        _Label6_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_78.Size = New System.Drawing.Size(26, 17)
        _Label6_78.TabIndex = 335
        _Label6_78.Text = "Off"
        _Label6_79.BackColor = System.Drawing.SystemColors.Control
        _Label6_79.Cursor = System.Windows.Forms.Cursors.Default
        _Label6_79.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.SetIndex(_Label6_79, CType(79, Short))
        _Label6_79.Location = New System.Drawing.Point(740, 381)
        _Label6_79.Name = "_Label6_79"
        _Label6_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label6_79.Size = New System.Drawing.Size(26, 17)
        _Label6_79.TabIndex = 334
        _Label6_79.Text = "On"
        _Line1_0.BackColor = System.Drawing.SystemColors.GrayText
        Line1.SetIndex(_Line1_0, CType(0, Short))
        _Line1_0.Location = New System.Drawing.Point(31, 85)
        _Line1_0.Name = "_Line1_0"
        _Line1_0.Size = New System.Drawing.Size(810, 1)
        _Line1_0.TabIndex = 423
        _Line1_2.BackColor = System.Drawing.SystemColors.GrayText
        Line1.SetIndex(_Line1_2, CType(2, Short))
        _Line1_2.Location = New System.Drawing.Point(33, 135)
        _Line1_2.Name = "_Line1_2"
        _Line1_2.Size = New System.Drawing.Size(810, 1)
        _Line1_2.TabIndex = 424
        _Line1_3.BackColor = System.Drawing.SystemColors.GrayText
        Line1.SetIndex(_Line1_3, CType(3, Short))
        _Line1_3.Location = New System.Drawing.Point(34, 183)
        _Line1_3.Name = "_Line1_3"
        _Line1_3.Size = New System.Drawing.Size(810, 1)
        _Line1_3.TabIndex = 425
        _Line1_4.BackColor = System.Drawing.SystemColors.GrayText
        Line1.SetIndex(_Line1_4, CType(4, Short))
        _Line1_4.Location = New System.Drawing.Point(33, 231)
        _Line1_4.Name = "_Line1_4"
        _Line1_4.Size = New System.Drawing.Size(810, 1)
        _Line1_4.TabIndex = 426
        _Line1_5.BackColor = System.Drawing.SystemColors.GrayText
        Line1.SetIndex(_Line1_5, CType(5, Short))
        _Line1_5.Location = New System.Drawing.Point(33, 279)
        _Line1_5.Name = "_Line1_5"
        _Line1_5.Size = New System.Drawing.Size(810, 1)
        _Line1_5.TabIndex = 427
        _Line1_7.BackColor = System.Drawing.SystemColors.GrayText
        Line1.SetIndex(_Line1_7, CType(7, Short))
        _Line1_7.Location = New System.Drawing.Point(33, 377)
        _Line1_7.Name = "_Line1_7"
        _Line1_7.Size = New System.Drawing.Size(810, 1)
        _Line1_7.TabIndex = 429
        Label8.BackColor = System.Drawing.SystemColors.Control
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Label8.Location = New System.Drawing.Point(176, 16)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(347, 13)
        Label8.TabIndex = 333
        Label8.Text = "Use arrow keys or mouse wheeler to increment and decrement times"
        _Label1_0.BackColor = System.Drawing.SystemColors.Control
        _Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_0, CType(0, Short))
        _Label1_0.Location = New System.Drawing.Point(5, 58)
        _Label1_0.Name = "_Label1_0"
        _Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_0.Size = New System.Drawing.Size(21, 17)
        _Label1_0.TabIndex = 414
        _Label1_0.Text = "1 :"
        _Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_1.BackColor = System.Drawing.SystemColors.Control
        _Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_1, CType(1, Short))
        _Label1_1.Location = New System.Drawing.Point(5, 110)
        _Label1_1.Name = "_Label1_1"
        _Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_1.Size = New System.Drawing.Size(21, 17)
        _Label1_1.TabIndex = 415
        _Label1_1.Text = "2 :"
        _Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_2.BackColor = System.Drawing.SystemColors.Control
        _Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_2, CType(2, Short))
        _Label1_2.Location = New System.Drawing.Point(5, 153)
        _Label1_2.Name = "_Label1_2"
        _Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_2.Size = New System.Drawing.Size(21, 17)
        _Label1_2.TabIndex = 416
        _Label1_2.Text = "3 :"
        _Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_3.BackColor = System.Drawing.SystemColors.Control
        _Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_3, CType(3, Short))
        _Label1_3.Location = New System.Drawing.Point(5, 205)
        _Label1_3.Name = "_Label1_3"
        _Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_3.Size = New System.Drawing.Size(21, 17)
        _Label1_3.TabIndex = 417
        _Label1_3.Text = "4 :"
        _Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_4.BackColor = System.Drawing.SystemColors.Control
        _Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_4, CType(4, Short))
        _Label1_4.Location = New System.Drawing.Point(5, 254)
        _Label1_4.Name = "_Label1_4"
        _Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_4.Size = New System.Drawing.Size(21, 17)
        _Label1_4.TabIndex = 418
        _Label1_4.Text = "5 :"
        _Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_5.BackColor = System.Drawing.SystemColors.Control
        _Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_5, CType(5, Short))
        _Label1_5.Location = New System.Drawing.Point(5, 303)
        _Label1_5.Name = "_Label1_5"
        _Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_5.Size = New System.Drawing.Size(21, 17)
        _Label1_5.TabIndex = 419
        _Label1_5.Text = "6 :"
        _Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_6.BackColor = System.Drawing.SystemColors.Control
        _Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_6, CType(6, Short))
        _Label1_6.Location = New System.Drawing.Point(5, 350)
        _Label1_6.Name = "_Label1_6"
        _Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_6.Size = New System.Drawing.Size(21, 17)
        _Label1_6.TabIndex = 420
        _Label1_6.Text = "7 :"
        _Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label1_7.BackColor = System.Drawing.SystemColors.Control
        _Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        _Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.SetIndex(_Label1_7, CType(7, Short))
        _Label1_7.Location = New System.Drawing.Point(5, 398)
        _Label1_7.Name = "_Label1_7"
        _Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label1_7.Size = New System.Drawing.Size(21, 17)
        _Label1_7.TabIndex = 421
        _Label1_7.Text = "8 :"
        _Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _SSTab1_TabPage1.BackColor = System.Drawing.SystemColors.ButtonFace
        _SSTab1_TabPage1.Controls.Add(GroupBox9)
        _SSTab1_TabPage1.Controls.Add(GroupBox8)
        _SSTab1_TabPage1.Controls.Add(Frame3)
        _SSTab1_TabPage1.Controls.Add(Frame7)
        _SSTab1_TabPage1.Controls.Add(Frame1)
        _SSTab1_TabPage1.Controls.Add(Frame2)
        _SSTab1_TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        _SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        _SSTab1_TabPage1.Size = New System.Drawing.Size(945, 484)
        _SSTab1_TabPage1.TabIndex = 1
        _SSTab1_TabPage1.Text = " "
        _SSTab1_TabPage1.UseVisualStyleBackColor = True
        GroupBox9.Controls.Add(btnMainCal)
        GroupBox9.Controls.Add(BtnSP)
        GroupBox9.Location = New System.Drawing.Point(463, 439)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(215, 35)
        GroupBox9.TabIndex = 428
        GroupBox9.TabStop = False
        GroupBox9.Text = "Go To"
        btnMainCal.Location = New System.Drawing.Point(11, 13)
        btnMainCal.Name = "btnMainCal"
        btnMainCal.Size = New System.Drawing.Size(97, 20)
        btnMainCal.TabIndex = 427
        btnMainCal.Text = "Main Menu"
        btnMainCal.UseVisualStyleBackColor = False
        GroupBox8.Controls.Add(GotoDeployCBT)
        GroupBox8.Controls.Add(BtnModem)
        GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox8.Location = New System.Drawing.Point(687, 439)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(215, 35)
        GroupBox8.TabIndex = 424
        GroupBox8.TabStop = False
        GroupBox8.Text = "Deployment"
        Frame3.BackColor = System.Drawing.SystemColors.Control
        Frame3.Controls.Add(btnpower)
        Frame3.Controls.Add(_JanLbl_0)
        Frame3.Controls.Add(_FebLbl_0)
        Frame3.Controls.Add(_MarLbl_0)
        Frame3.Controls.Add(_AprLbl_0)
        Frame3.Controls.Add(_MayLbl_0)
        Frame3.Controls.Add(_JunLbl_0)
        Frame3.Controls.Add(_JulLbl_0)
        Frame3.Controls.Add(_AugLbl_0)
        Frame3.Controls.Add(_SepLbl_0)
        Frame3.Controls.Add(_OctLbl_0)
        Frame3.Controls.Add(_NovLbl_0)
        Frame3.Controls.Add(_DecLbl_0)
        Frame3.Controls.Add(Help2)
        Frame3.Controls.Add(ResetCbt)
        Frame3.Controls.Add(ClearAllocationCbt)
        Frame3.Controls.Add(ClearSelectionCbt)
        Frame3.Controls.Add(YearCbo)
        Frame3.Controls.Add(_selectLabel_0)
        Frame3.Controls.Add(_Label3_36)
        Frame3.Controls.Add(_Label3_35)
        Frame3.Controls.Add(_Label3_34)
        Frame3.Controls.Add(_Label3_33)
        Frame3.Controls.Add(_Label3_32)
        Frame3.Controls.Add(_Label3_31)
        Frame3.Controls.Add(_Label3_30)
        Frame3.Controls.Add(_Label3_29)
        Frame3.Controls.Add(_Label3_28)
        Frame3.Controls.Add(_Label3_27)
        Frame3.Controls.Add(_Label3_26)
        Frame3.Controls.Add(_Label3_25)
        Frame3.Controls.Add(_Label3_24)
        Frame3.Controls.Add(_Label3_23)
        Frame3.Controls.Add(_Label3_22)
        Frame3.Controls.Add(_Label3_21)
        Frame3.Controls.Add(_Label3_20)
        Frame3.Controls.Add(_Label3_19)
        Frame3.Controls.Add(_Label3_18)
        Frame3.Controls.Add(_Label3_17)
        Frame3.Controls.Add(_Label3_16)
        Frame3.Controls.Add(_Label3_15)
        Frame3.Controls.Add(_Label3_14)
        Frame3.Controls.Add(_Label3_13)
        Frame3.Controls.Add(_Label3_12)
        Frame3.Controls.Add(_Label3_11)
        Frame3.Controls.Add(_Label3_10)
        Frame3.Controls.Add(_Label3_9)
        Frame3.Controls.Add(_Label3_8)
        Frame3.Controls.Add(_Label3_7)
        Frame3.Controls.Add(_Label3_6)
        Frame3.Controls.Add(_Label3_5)
        Frame3.Controls.Add(_Label3_4)
        Frame3.Controls.Add(_Label3_3)
        Frame3.Controls.Add(_Label3_2)
        Frame3.Controls.Add(_Label3_1)
        Frame3.Controls.Add(_Label3_0)
        Frame3.Controls.Add(_Label_12)
        Frame3.Controls.Add(_Label_11)
        Frame3.Controls.Add(_Label_10)
        Frame3.Controls.Add(_Label_9)
        Frame3.Controls.Add(_Label_8)
        Frame3.Controls.Add(_Label_7)
        Frame3.Controls.Add(_Label_6)
        Frame3.Controls.Add(_Label_5)
        Frame3.Controls.Add(_Label_4)
        Frame3.Controls.Add(_Label_3)
        Frame3.Controls.Add(_Label_2)
        Frame3.Controls.Add(_Label_0)
        Frame3.Controls.Add(Label4)
        Frame3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Frame3.ForeColor = System.Drawing.Color.DodgerBlue
        Frame3.Location = New System.Drawing.Point(28, 161)
        Frame3.Name = "Frame3"
        Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame3.Size = New System.Drawing.Size(874, 274)
        Frame3.TabIndex = 75
        Frame3.TabStop = False
        Frame3.Text = "Calendar"
        Frame3.UseCompatibleTextRendering = True
        _selectLabel_0.BackColor = System.Drawing.Color.Transparent
        _selectLabel_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        _selectLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        _selectLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        selectLabel.SetIndex(_selectLabel_0, CType(0, Short))
        _selectLabel_0.Location = New System.Drawing.Point(-104, 128)
        _selectLabel_0.Name = "_selectLabel_0"
        _selectLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _selectLabel_0.Size = New System.Drawing.Size(41, 57)
        _selectLabel_0.TabIndex = 145
        _Label3_36.BackColor = System.Drawing.SystemColors.Control
        _Label3_36.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_36.ForeColor = System.Drawing.Color.Red
        Label3.SetIndex(_Label3_36, CType(36, Short))
        _Label3_36.Location = New System.Drawing.Point(873, 41)
        _Label3_36.Name = "_Label3_36"
        _Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_36.Size = New System.Drawing.Size(17, 17)
        _Label3_36.TabIndex = 144
        _Label3_36.Text = "S"
        _Label3_36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_35.BackColor = System.Drawing.SystemColors.Control
        _Label3_35.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_35.ForeColor = System.Drawing.Color.Red
        Label3.SetIndex(_Label3_35, CType(35, Short))
        _Label3_35.Location = New System.Drawing.Point(857, 41)
        _Label3_35.Name = "_Label3_35"
        _Label3_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_35.Size = New System.Drawing.Size(17, 17)
        _Label3_35.TabIndex = 143
        _Label3_35.Text = "S"
        _Label3_35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_34.BackColor = System.Drawing.SystemColors.Control
        _Label3_34.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_34.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_34, CType(34, Short))
        _Label3_34.Location = New System.Drawing.Point(841, 41)
        _Label3_34.Name = "_Label3_34"
        _Label3_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_34.Size = New System.Drawing.Size(17, 17)
        _Label3_34.TabIndex = 142
        _Label3_34.Text = "F"
        _Label3_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_33.BackColor = System.Drawing.SystemColors.Control
        _Label3_33.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_33.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_33, CType(33, Short))
        _Label3_33.Location = New System.Drawing.Point(825, 41)
        _Label3_33.Name = "_Label3_33"
        _Label3_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_33.Size = New System.Drawing.Size(17, 17)
        _Label3_33.TabIndex = 141
        _Label3_33.Text = "T"
        _Label3_33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_32.BackColor = System.Drawing.SystemColors.Control
        _Label3_32.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_32, CType(32, Short))
        _Label3_32.Location = New System.Drawing.Point(801, 41)
        _Label3_32.Name = "_Label3_32"
        _Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_32.Size = New System.Drawing.Size(25, 17)
        _Label3_32.TabIndex = 140
        _Label3_32.Text = "W"
        _Label3_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_31.BackColor = System.Drawing.SystemColors.Control
        _Label3_31.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_31.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_31, CType(31, Short))
        _Label3_31.Location = New System.Drawing.Point(777, 41)
        _Label3_31.Name = "_Label3_31"
        _Label3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_31.Size = New System.Drawing.Size(17, 17)
        _Label3_31.TabIndex = 139
        _Label3_31.Text = "T"
        _Label3_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_30.BackColor = System.Drawing.SystemColors.Control
        _Label3_30.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_30, CType(30, Short))
        _Label3_30.Location = New System.Drawing.Point(753, 41)
        _Label3_30.Name = "_Label3_30"
        _Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_30.Size = New System.Drawing.Size(17, 17)
        _Label3_30.TabIndex = 138
        _Label3_30.Text = "M"
        _Label3_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_29.BackColor = System.Drawing.SystemColors.Control
        _Label3_29.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_29.ForeColor = System.Drawing.Color.Red
        Label3.SetIndex(_Label3_29, CType(29, Short))
        _Label3_29.Location = New System.Drawing.Point(729, 41)
        _Label3_29.Name = "_Label3_29"
        _Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_29.Size = New System.Drawing.Size(17, 17)
        _Label3_29.TabIndex = 137
        _Label3_29.Text = "S"
        _Label3_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_28.BackColor = System.Drawing.SystemColors.Control
        _Label3_28.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_28.ForeColor = System.Drawing.Color.Red
        Label3.SetIndex(_Label3_28, CType(28, Short))
        _Label3_28.Location = New System.Drawing.Point(705, 41)
        _Label3_28.Name = "_Label3_28"
        _Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_28.Size = New System.Drawing.Size(17, 17)
        _Label3_28.TabIndex = 136
        _Label3_28.Text = "S"
        _Label3_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_27.BackColor = System.Drawing.SystemColors.Control
        _Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_27, CType(27, Short))
        _Label3_27.Location = New System.Drawing.Point(681, 41)
        _Label3_27.Name = "_Label3_27"
        _Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_27.Size = New System.Drawing.Size(17, 17)
        _Label3_27.TabIndex = 135
        _Label3_27.Text = "F"
        _Label3_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_26.BackColor = System.Drawing.SystemColors.Control
        _Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_26, CType(26, Short))
        _Label3_26.Location = New System.Drawing.Point(657, 41)
        _Label3_26.Name = "_Label3_26"
        _Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_26.Size = New System.Drawing.Size(17, 17)
        _Label3_26.TabIndex = 134
        _Label3_26.Text = "T"
        _Label3_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_25.BackColor = System.Drawing.SystemColors.Control
        _Label3_25.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_25, CType(25, Short))
        _Label3_25.Location = New System.Drawing.Point(633, 41)
        _Label3_25.Name = "_Label3_25"
        _Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_25.Size = New System.Drawing.Size(17, 17)
        _Label3_25.TabIndex = 133
        _Label3_25.Text = "W"
        _Label3_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_24.BackColor = System.Drawing.SystemColors.Control
        _Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        _Label3_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
        Label3.SetIndex(_Label3_24, CType(24, Short))
        _Label3_24.Location = New System.Drawing.Point(609, 41)
        _Label3_24.Name = "_Label3_24"
        _Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label3_24.Size = New System.Drawing.Size(17, 17)
        _Label3_24.TabIndex = 132
        _Label3_24.Text = "T"
        _Label3_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _Label3_23.BackColor = System.Drawing.SystemColors.Control
        _Label3_23.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
#End Region 
End Class
