Partial Class mainWindow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me._ItemLbl_5.Location = New System.Drawing.Point(16, 165)
        Me._ItemLbl_5.Name = "_ItemLbl_5"
        Me._ItemLbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_5.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_5.TabIndex = 41
        Me._ItemLbl_5.Text = "6 :"
        Me._TimeLbl_5.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_5, CType(5, Short))
        Me._TimeLbl_5.Location = New System.Drawing.Point(48, 165)
        Me._TimeLbl_5.Name = "_TimeLbl_5"
        Me._TimeLbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_5.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_5.TabIndex = 40
        Me._TimeLbl_5.Text = "Label11"
        Me._FileLbl_5.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_5, CType(5, Short))
        Me._FileLbl_5.Location = New System.Drawing.Point(216, 165)
        Me._FileLbl_5.Name = "_FileLbl_5"
        Me._FileLbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_5.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_5.TabIndex = 39
        Me._FileLbl_5.Text = "Label12"
        Me._ItemLbl_6.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_6, CType(6, Short))
        Me._ItemLbl_6.Location = New System.Drawing.Point(16, 189)
        Me._ItemLbl_6.Name = "_ItemLbl_6"
        Me._ItemLbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_6.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_6.TabIndex = 38
        Me._ItemLbl_6.Text = "7 :"
        Me._TimeLbl_6.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_6, CType(6, Short))
        Me._TimeLbl_6.Location = New System.Drawing.Point(48, 189)
        Me._TimeLbl_6.Name = "_TimeLbl_6"
        Me._TimeLbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_6.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_6.TabIndex = 37
        Me._TimeLbl_6.Text = "Label11"
        Me._FileLbl_6.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_6, CType(6, Short))
        Me._FileLbl_6.Location = New System.Drawing.Point(216, 189)
        Me._FileLbl_6.Name = "_FileLbl_6"
        Me._FileLbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_6.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_6.TabIndex = 36
        Me._FileLbl_6.Text = "Label12"
        Me._lbl1_7.BackColor = System.Drawing.SystemColors.Control
        Me._lbl1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lbl1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_7, CType(7, Short))
        Me._lbl1_7.Location = New System.Drawing.Point(16, 24)
        Me._lbl1_7.Name = "_lbl1_7"
        Me._lbl1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_7.Size = New System.Drawing.Size(30, 17)
        Me._lbl1_7.TabIndex = 35
        Me._lbl1_7.Text = "Slot"
        Me._lbl3_7.BackColor = System.Drawing.SystemColors.Control
        Me._lbl3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lbl3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl3.SetIndex(Me._lbl3_7, CType(7, Short))
        Me._lbl3_7.Location = New System.Drawing.Point(216, 24)
        Me._lbl3_7.Name = "_lbl3_7"
        Me._lbl3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl3_7.Size = New System.Drawing.Size(105, 17)
        Me._lbl3_7.TabIndex = 33
        Me._lbl3_7.Text = "File Name"
        Me._FileLbl_7.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_7, CType(7, Short))
        Me._FileLbl_7.Location = New System.Drawing.Point(216, 213)
        Me._FileLbl_7.Name = "_FileLbl_7"
        Me._FileLbl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_7.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_7.TabIndex = 31
        Me._FileLbl_7.Text = "Label12"
        Me._TimeLbl_7.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_7, CType(7, Short))
        Me._TimeLbl_7.Location = New System.Drawing.Point(48, 213)
        Me._TimeLbl_7.Name = "_TimeLbl_7"
        Me._TimeLbl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_7.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_7.TabIndex = 32
        Me._TimeLbl_7.Text = "Label11"
        Me._ItemLbl_7.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_7, CType(7, Short))
        Me._ItemLbl_7.Location = New System.Drawing.Point(16, 213)
        Me._ItemLbl_7.Name = "_ItemLbl_7"
        Me._ItemLbl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_7.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_7.TabIndex = 33
        Me._ItemLbl_7.Text = "8 :"
        Me._ItemLbl_8.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_8, CType(8, Short))
        Me._ItemLbl_8.Location = New System.Drawing.Point(16, 237)
        Me._ItemLbl_8.Name = "_ItemLbl_8"
        Me._ItemLbl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_8.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_8.TabIndex = 30
        Me._ItemLbl_8.Text = "9 :"
        Me._ItemLbl_9.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_9, CType(9, Short))
        Me._ItemLbl_9.Location = New System.Drawing.Point(16, 261)
        Me._ItemLbl_9.Name = "_ItemLbl_9"
        Me._ItemLbl_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_9.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_9.TabIndex = 27
        Me._ItemLbl_9.Text = "10 :"
        Me._ItemLbl_10.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_10, CType(10, Short))
        Me._ItemLbl_10.Location = New System.Drawing.Point(16, 285)
        Me._ItemLbl_10.Name = "_ItemLbl_10"
        Me._ItemLbl_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_10.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_10.TabIndex = 24
        Me._ItemLbl_10.Text = "11 :"
        Me._ItemLbl_11.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_11, CType(11, Short))
        Me._ItemLbl_11.Location = New System.Drawing.Point(16, 309)
        Me._ItemLbl_11.Name = "_ItemLbl_11"
        Me._ItemLbl_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_11.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_11.TabIndex = 21
        Me._ItemLbl_11.Text = "12 :"
        Me._ItemLbl_12.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_12, CType(12, Short))
        Me._ItemLbl_12.Location = New System.Drawing.Point(16, 333)
        Me._ItemLbl_12.Name = "_ItemLbl_12"
        Me._ItemLbl_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_12.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_12.TabIndex = 18
        Me._ItemLbl_12.Text = "13 :"
        Me._ItemLbl_13.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_13, CType(13, Short))
        Me._ItemLbl_13.Location = New System.Drawing.Point(16, 357)
        Me._ItemLbl_13.Name = "_ItemLbl_13"
        Me._ItemLbl_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_13.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_13.TabIndex = 15
        Me._ItemLbl_13.Text = "14 :"
        Me._ItemLbl_14.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_14, CType(14, Short))
        Me._ItemLbl_14.Location = New System.Drawing.Point(16, 381)
        Me._ItemLbl_14.Name = "_ItemLbl_14"
        Me._ItemLbl_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_14.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_14.TabIndex = 12
        Me._ItemLbl_14.Text = "15 :"
        Me._ItemLbl_15.BackColor = System.Drawing.SystemColors.Control
        Me._ItemLbl_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ItemLbl_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ItemLbl_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ItemLbl.SetIndex(Me._ItemLbl_15, CType(15, Short))
        Me._ItemLbl_15.Location = New System.Drawing.Point(16, 405)
        Me._ItemLbl_15.Name = "_ItemLbl_15"
        Me._ItemLbl_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ItemLbl_15.Size = New System.Drawing.Size(25, 17)
        Me._ItemLbl_15.TabIndex = 9
        Me._ItemLbl_15.Text = "16 :"
        Me._TimeLbl_8.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_8, CType(8, Short))
        Me._TimeLbl_8.Location = New System.Drawing.Point(48, 237)
        Me._TimeLbl_8.Name = "_TimeLbl_8"
        Me._TimeLbl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_8.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_8.TabIndex = 29
        Me._TimeLbl_8.Text = "Label11"
        Me._FileLbl_8.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_8, CType(8, Short))
        Me._FileLbl_8.Location = New System.Drawing.Point(216, 237)
        Me._FileLbl_8.Name = "_FileLbl_8"
        Me._FileLbl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_8.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_8.TabIndex = 28
        Me._FileLbl_8.Text = "Label12"
        Me._FileLbl_9.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_9, CType(9, Short))
        Me._FileLbl_9.Location = New System.Drawing.Point(216, 261)
        Me._FileLbl_9.Name = "_FileLbl_9"
        Me._FileLbl_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_9.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_9.TabIndex = 25
        Me._FileLbl_9.Text = "Label12"
        Me._FileLbl_10.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_10, CType(10, Short))
        Me._FileLbl_10.Location = New System.Drawing.Point(216, 285)
        Me._FileLbl_10.Name = "_FileLbl_10"
        Me._FileLbl_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_10.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_10.TabIndex = 22
        Me._FileLbl_10.Text = "Label12"
        Me._FileLbl_11.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_11, CType(11, Short))
        Me._FileLbl_11.Location = New System.Drawing.Point(216, 309)
        Me._FileLbl_11.Name = "_FileLbl_11"
        Me._FileLbl_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_11.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_11.TabIndex = 19
        Me._FileLbl_11.Text = "Label12"
        Me._FileLbl_12.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_12, CType(12, Short))
        Me._FileLbl_12.Location = New System.Drawing.Point(216, 333)
        Me._FileLbl_12.Name = "_FileLbl_12"
        Me._FileLbl_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_12.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_12.TabIndex = 16
        Me._FileLbl_12.Text = "Label12"
        Me._FileLbl_13.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_13, CType(13, Short))
        Me._FileLbl_13.Location = New System.Drawing.Point(216, 357)
        Me._FileLbl_13.Name = "_FileLbl_13"
        Me._FileLbl_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_13.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_13.TabIndex = 13
        Me._FileLbl_13.Text = "Label12"
        Me._FileLbl_14.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_14, CType(14, Short))
        Me._FileLbl_14.Location = New System.Drawing.Point(216, 381)
        Me._FileLbl_14.Name = "_FileLbl_14"
        Me._FileLbl_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_14.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_14.TabIndex = 10
        Me._FileLbl_14.Text = "Label12"
        Me._FileLbl_15.BackColor = System.Drawing.SystemColors.Control
        Me._FileLbl_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._FileLbl_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FileLbl_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileLbl.SetIndex(Me._FileLbl_15, CType(15, Short))
        Me._FileLbl_15.Location = New System.Drawing.Point(216, 405)
        Me._FileLbl_15.Name = "_FileLbl_15"
        Me._FileLbl_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FileLbl_15.Size = New System.Drawing.Size(139, 17)
        Me._FileLbl_15.TabIndex = 7
        Me._FileLbl_15.Text = "Label12"
        Me._TimeLbl_9.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_9, CType(9, Short))
        Me._TimeLbl_9.Location = New System.Drawing.Point(48, 261)
        Me._TimeLbl_9.Name = "_TimeLbl_9"
        Me._TimeLbl_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_9.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_9.TabIndex = 26
        Me._TimeLbl_9.Text = "Label11"
        Me._TimeLbl_10.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_10, CType(10, Short))
        Me._TimeLbl_10.Location = New System.Drawing.Point(48, 285)
        Me._TimeLbl_10.Name = "_TimeLbl_10"
        Me._TimeLbl_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_10.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_10.TabIndex = 23
        Me._TimeLbl_10.Text = "Label11"
        Me._TimeLbl_11.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_11, CType(11, Short))
        Me._TimeLbl_11.Location = New System.Drawing.Point(48, 309)
        Me._TimeLbl_11.Name = "_TimeLbl_11"
        Me._TimeLbl_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_11.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_11.TabIndex = 20
        Me._TimeLbl_11.Text = "Label11"
        Me._TimeLbl_12.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_12, CType(12, Short))
        Me._TimeLbl_12.Location = New System.Drawing.Point(48, 333)
        Me._TimeLbl_12.Name = "_TimeLbl_12"
        Me._TimeLbl_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_12.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_12.TabIndex = 17
        Me._TimeLbl_12.Text = "Label11"
        Me._TimeLbl_13.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_13, CType(13, Short))
        Me._TimeLbl_13.Location = New System.Drawing.Point(48, 357)
        Me._TimeLbl_13.Name = "_TimeLbl_13"
        Me._TimeLbl_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_13.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_13.TabIndex = 14
        Me._TimeLbl_13.Text = "Label11"
        Me._TimeLbl_14.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_14, CType(14, Short))
        Me._TimeLbl_14.Location = New System.Drawing.Point(48, 381)
        Me._TimeLbl_14.Name = "_TimeLbl_14"
        Me._TimeLbl_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_14.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_14.TabIndex = 11
        Me._TimeLbl_14.Text = "Label11"
        Me._TimeLbl_15.BackColor = System.Drawing.SystemColors.Control
        Me._TimeLbl_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._TimeLbl_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimeLbl_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeLbl.SetIndex(Me._TimeLbl_15, CType(15, Short))
        Me._TimeLbl_15.Location = New System.Drawing.Point(48, 405)
        Me._TimeLbl_15.Name = "_TimeLbl_15"
        Me._TimeLbl_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TimeLbl_15.Size = New System.Drawing.Size(153, 17)
        Me._TimeLbl_15.TabIndex = 8
        Me._TimeLbl_15.Text = "Label11"
        Me.progress.Location = New System.Drawing.Point(16, 446)
        Me.progress.Name = "progress"
        Me.progress.Size = New System.Drawing.Size(628, 13)
        Me.progress.TabIndex = 77
        Me.TabModem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabModem.Controls.Add(Me.GroupBox6)
        Me.TabModem.Location = New System.Drawing.Point(4, 22)
        Me.TabModem.Name = "TabModem"
        Me.TabModem.Size = New System.Drawing.Size(945, 484)
        Me.TabModem.TabIndex = 3
        Me.TabModem.Text = "GSM"
        Me.TabModem.UseVisualStyleBackColor = True
        Me.GroupBox6.Controls.Add(Me.lblinfo)
        Me.GroupBox6.Controls.Add(Me.lblinterr)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox12)
        Me.GroupBox6.Controls.Add(Me.GroupBox13)
        Me.GroupBox6.Controls.Add(Me.GroupBDeploy)
        Me.GroupBox6.Controls.Add(Me.Grouptimer)
        Me.GroupBox6.Controls.Add(Me.GroupBDest)
        Me.GroupBox6.Controls.Add(Me.btnMainloc)
        Me.GroupBox6.Controls.Add(Me.ProgressGSm)
        Me.GroupBox6.Controls.Add(Me.BtnMback)
        Me.GroupBox6.Controls.Add(Me.lblon)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(937, 481)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.lblinfo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblinfo.Location = New System.Drawing.Point(414, 114)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(515, 20)
        Me.lblinfo.TabIndex = 1
        Me.lblinterr.AutoSize = True
        Me.lblinterr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinterr.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblinterr.Location = New System.Drawing.Point(806, 12)
        Me.lblinterr.Name = "lblinterr"
        Me.lblinterr.Size = New System.Drawing.Size(117, 13)
        Me.lblinterr.TabIndex = 2
        Me.lblinterr.Text = "Interrogation Mode"
        Me.GroupBox7.Controls.Add(Me.CboTime)
        Me.GroupBox7.Controls.Add(Me.Label91)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.BtnTimer)
        Me.GroupBox7.Location = New System.Drawing.Point(362, 412)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(258, 40)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.CboTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTime.Enabled = False
        Me.CboTime.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90"})
        Me.CboTime.Location = New System.Drawing.Point(70, 10)
        Me.CboTime.Name = "CboTime"
        Me.CboTime.Size = New System.Drawing.Size(45, 21)
        Me.CboTime.TabIndex = 1
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 14)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(60, 13)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Switch on :"
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(118, 14)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(43, 13)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "minutes"
        Me.GroupBox12.Controls.Add(Me.GroupFilter)
        Me.GroupBox12.Controls.Add(Me.Panel4)
        Me.GroupBox12.Controls.Add(Me.Label134)
        Me.GroupBox12.Location = New System.Drawing.Point(414, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(384, 104)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Select Location"
        Me.GroupFilter.Controls.Add(Me.TxtSearchAll)
        Me.GroupFilter.Controls.Add(Me.BtnSearchAll)
        Me.GroupFilter.Controls.Add(Me.Button14)
        Me.GroupFilter.Location = New System.Drawing.Point(6, 14)
        Me.GroupFilter.Name = "GroupFilter"
        Me.GroupFilter.Size = New System.Drawing.Size(340, 48)
        Me.GroupFilter.TabIndex = 0
        Me.GroupFilter.TabStop = False
        Me.GroupFilter.Text = "Location name or telephone number"
        Me.Panel4.Controls.Add(Me.lblNoOfrecords)
        Me.Panel4.Controls.Add(Me.txtpositionNo)
        Me.Panel4.Controls.Add(Me.btnLrecord)
        Me.Panel4.Controls.Add(Me.btnNext)
        Me.Panel4.Controls.Add(Me.btnFrecord)
        Me.Panel4.Controls.Add(Me.btnBack)
        Me.Panel4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel4.Location = New System.Drawing.Point(52, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(326, 29)
        Me.Panel4.TabIndex = 2
        Me.lblNoOfrecords.AutoSize = True
        Me.lblNoOfrecords.Location = New System.Drawing.Point(221, 8)
        Me.lblNoOfrecords.Name = "lblNoOfrecords"
        Me.lblNoOfrecords.Size = New System.Drawing.Size(33, 13)
        Me.lblNoOfrecords.TabIndex = 7
        Me.lblNoOfrecords.Text = "of {0}"
        Me.txtpositionNo.BackColor = System.Drawing.SystemColors.Control
        Me.txtpositionNo.Location = New System.Drawing.Point(79, 5)
        Me.txtpositionNo.Name = "txtpositionNo"
        Me.txtpositionNo.ReadOnly = True
        Me.txtpositionNo.Size = New System.Drawing.Size(59, 20)
        Me.txtpositionNo.TabIndex = 6
        Me.txtpositionNo.TabStop = False
        Me.Label134.AutoSize = True
        Me.Label134.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label134.Location = New System.Drawing.Point(6, 76)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(48, 13)
        Me.Label134.TabIndex = 1
        Me.Label134.Text = "Record :"
        Me.GroupBox13.Controls.Add(Me.txtLocName)
        Me.GroupBox13.Controls.Add(Me.txtLocAd)
        Me.GroupBox13.Controls.Add(Me.txtCName)
        Me.GroupBox13.Controls.Add(Me.mskCTelno)
        Me.GroupBox13.Controls.Add(Me.btnPrintloc)
        Me.GroupBox13.Controls.Add(Me.lblloc)
        Me.GroupBox13.Controls.Add(Me.Label89)
        Me.GroupBox13.Controls.Add(Me.PortsList)
        Me.GroupBox13.Controls.Add(Me.Label87)
        Me.GroupBox13.Controls.Add(Me.Label88)
        Me.GroupBox13.Controls.Add(Me.Label92)
        Me.GroupBox13.Controls.Add(Me.Label93)
        Me.GroupBox13.Controls.Add(Me.Panelnav)
        Me.GroupBox13.Controls.Add(Me.TextBox16)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(400, 134)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Location Details"
        Me.lblloc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblloc.Location = New System.Drawing.Point(326, 42)
        Me.lblloc.Name = "lblloc"
        Me.lblloc.Size = New System.Drawing.Size(60, 13)
        Me.lblloc.TabIndex = 6
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label89.Location = New System.Drawing.Point(245, 42)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(75, 13)
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "Location No :"
        Me.PortsList.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4", "COM5", "COM6", "COM7", "COM8", "COM9", "COM10"})
        Me.PortsList.Location = New System.Drawing.Point(245, 58)
        Me.PortsList.Name = "PortsList"
        Me.PortsList.Size = New System.Drawing.Size(140, 19)
        Me.PortsList.TabIndex = 7
        Me.PortsList.TabStop = False
        Me.PortsList.Visible = False
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label87.Location = New System.Drawing.Point(8, 16)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(54, 13)
        Me.Label87.TabIndex = 8
        Me.Label87.Text = "Location :"
        Me.Label88.AutoSize = True
        Me.Label88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label88.Location = New System.Drawing.Point(8, 39)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(51, 13)
        Me.Label88.TabIndex = 9
        Me.Label88.Text = "Address :"
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label92.Location = New System.Drawing.Point(8, 83)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(50, 13)
        Me.Label92.TabIndex = 10
        Me.Label92.Text = "Contact :"
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label93.Location = New System.Drawing.Point(240, 83)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(44, 13)
        Me.Label93.TabIndex = 11
        Me.Label93.Text = "Tel No :"
        Me.Panelnav.Controls.Add(Me.btnNew)
        Me.Panelnav.Controls.Add(Me.btnAmend)
        Me.Panelnav.Controls.Add(Me.btnDelete)
        Me.Panelnav.Controls.Add(Me.btnSave)
        Me.Panelnav.Controls.Add(Me.btnCancel)
        Me.Panelnav.Location = New System.Drawing.Point(22, 104)
        Me.Panelnav.Name = "Panelnav"
        Me.Panelnav.Size = New System.Drawing.Size(350, 26)
        Me.Panelnav.TabIndex = 4
        Me.TextBox16.Location = New System.Drawing.Point(378, 106)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(16, 20)
        Me.TextBox16.TabIndex = 12
        Me.TextBox16.TabStop = False
        Me.TextBox16.Visible = False
        Me.GroupBDeploy.Controls.Add(Me.txtfn)
        Me.GroupBDeploy.Controls.Add(Me.Label73)
        Me.GroupBDeploy.Controls.Add(Me.BtnMdeploy)
        Me.GroupBDeploy.Location = New System.Drawing.Point(8, 412)
        Me.GroupBDeploy.Name = "GroupBDeploy"
        Me.GroupBDeploy.Size = New System.Drawing.Size(322, 46)
        Me.GroupBDeploy.TabIndex = 4
        Me.GroupBDeploy.TabStop = False
        Me.GroupBDeploy.Text = "Deploy Calendar"
        Me.GroupBDeploy.Visible = False
        Me.txtfn.Enabled = False
        Me.txtfn.Location = New System.Drawing.Point(95, 16)
        Me.txtfn.MaxLength = 12
        Me.txtfn.Name = "txtfn"
        Me.txtfn.Size = New System.Drawing.Size(128, 20)
        Me.txtfn.TabIndex = 1
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label73.Location = New System.Drawing.Point(6, 19)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(58, 13)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "File name :"
        Me.Grouptimer.Controls.Add(Me.lblTimer)
        Me.Grouptimer.Controls.Add(Me.Label97)
        Me.Grouptimer.Location = New System.Drawing.Point(626, 412)
        Me.Grouptimer.Name = "Grouptimer"
        Me.Grouptimer.Size = New System.Drawing.Size(110, 40)
        Me.Grouptimer.TabIndex = 6
        Me.Grouptimer.TabStop = False
        Me.lblTimer.AutoSize = True
        Me.lblTimer.Location = New System.Drawing.Point(66, 16)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(34, 13)
        Me.lblTimer.TabIndex = 1
        Me.lblTimer.Text = "0:0:0"
        Me.Label97.AutoSize = True
        Me.Label97.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label97.Location = New System.Drawing.Point(6, 16)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(58, 13)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Call time :"
        Me.GroupBDest.Controls.Add(Me.ChkSelectAll)
        Me.GroupBDest.Controls.Add(Me.Chkext)
        Me.GroupBDest.Controls.Add(Me.ChkComm)
        Me.GroupBDest.Controls.Add(Me.MskExt)
        Me.GroupBDest.Controls.Add(Me.pInventory)
        Me.GroupBDest.Controls.Add(Me.MskComm)
        Me.GroupBDest.Controls.Add(Me.Panelsentto)
        Me.GroupBDest.Controls.Add(Me.lblresp)
        Me.GroupBDest.Controls.Add(Me.Label90)
        Me.GroupBDest.Controls.Add(Me.Panel5)
        Me.GroupBDest.Controls.Add(Me.Panel2)
        Me.GroupBDest.Location = New System.Drawing.Point(8, 140)
        Me.GroupBDest.Name = "GroupBDest"
        Me.GroupBDest.Size = New System.Drawing.Size(923, 270)
        Me.GroupBDest.TabIndex = 7
        Me.GroupBDest.TabStop = False
        Me.GroupBDest.Text = "Pulsas"
        Me.MskExt.AllowPromptAsInput = False
        Me.MskExt.HidePromptOnLeave = True
        Me.MskExt.Location = New System.Drawing.Point(310, 14)
        Me.MskExt.Mask = "00"
        Me.MskExt.Name = "MskExt"
        Me.MskExt.Size = New System.Drawing.Size(24, 20)
        Me.MskExt.TabIndex = 22
        Me.MskExt.TabStop = False
        Me.MskExt.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.pInventory.Controls.Add(Me.SPic3i)
        Me.pInventory.Controls.Add(Me.SPic8i)
        Me.pInventory.Controls.Add(Me.SPic7i)
        Me.pInventory.Controls.Add(Me.SPic6i)
        Me.pInventory.Controls.Add(Me.SPic5i)
        Me.pInventory.Controls.Add(Me.txtid1)
        Me.pInventory.Controls.Add(Me.SPic4i)
        Me.pInventory.Controls.Add(Me.Label150)
        Me.pInventory.Controls.Add(Me.txtid2)
        Me.pInventory.Controls.Add(Me.txtid3)
        Me.pInventory.Controls.Add(Me.txtid4)
        Me.pInventory.Controls.Add(Me.SPic2i)
        Me.pInventory.Controls.Add(Me.txtid5)
        Me.pInventory.Controls.Add(Me.txtid6)
        Me.pInventory.Controls.Add(Me.SPic1i)
        Me.pInventory.Controls.Add(Me.txtid7)
        Me.pInventory.Controls.Add(Me.txtid8)
        Me.pInventory.Location = New System.Drawing.Point(78, 33)
        Me.pInventory.Name = "pInventory"
        Me.pInventory.Size = New System.Drawing.Size(100, 232)
        Me.pInventory.TabIndex = 3
        Me.SPic3i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic3i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic3i.Location = New System.Drawing.Point(6, 76)
        Me.SPic3i.Name = "SPic3i"
        Me.SPic3i.Size = New System.Drawing.Size(17, 21)
        Me.SPic3i.TabIndex = 202
        Me.SPic3i.TabStop = False
        Me.SPic3i.Visible = False
        Me.SPic8i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic8i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic8i.Location = New System.Drawing.Point(6, 208)
        Me.SPic8i.Name = "SPic8i"
        Me.SPic8i.Size = New System.Drawing.Size(17, 21)
        Me.SPic8i.TabIndex = 207
        Me.SPic8i.TabStop = False
        Me.SPic8i.Visible = False
        Me.SPic7i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic7i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic7i.Location = New System.Drawing.Point(6, 181)
        Me.SPic7i.Name = "SPic7i"
        Me.SPic7i.Size = New System.Drawing.Size(17, 21)
        Me.SPic7i.TabIndex = 206
        Me.SPic7i.TabStop = False
        Me.SPic7i.Visible = False
        Me.SPic6i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic6i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic6i.Location = New System.Drawing.Point(6, 155)
        Me.SPic6i.Name = "SPic6i"
        Me.SPic6i.Size = New System.Drawing.Size(17, 21)
        Me.SPic6i.TabIndex = 205
        Me.SPic6i.TabStop = False
        Me.SPic6i.Visible = False
        Me.SPic5i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic5i.Image = My.Resources.Resources.RightArrow2HS
    End Sub

End Class
