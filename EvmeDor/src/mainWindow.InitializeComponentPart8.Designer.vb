Partial Class mainWindow
	Inherits System.Windows.Forms.Form
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart8()
		Me._Label3_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
		Me._Label3_23.Location = New System.Drawing.Point(585, 41)
		Me._Label3_23.Name = "_Label3_23"
		Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_23.Size = New System.Drawing.Size(17, 17)
		Me._Label3_23.TabIndex = 131
		Me._Label3_23.Text = "M"
		Me._Label3_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_22.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_22.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
		Me._Label3_22.Location = New System.Drawing.Point(561, 41)
		Me._Label3_22.Name = "_Label3_22"
		Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_22.Size = New System.Drawing.Size(17, 17)
		Me._Label3_22.TabIndex = 130
		Me._Label3_22.Text = "S"
		Me._Label3_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_21.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_21.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
		Me._Label3_21.Location = New System.Drawing.Point(537, 41)
		Me._Label3_21.Name = "_Label3_21"
		Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_21.Size = New System.Drawing.Size(17, 17)
		Me._Label3_21.TabIndex = 129
		Me._Label3_21.Text = "S"
		Me._Label3_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_20.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
		Me._Label3_20.Location = New System.Drawing.Point(513, 41)
		Me._Label3_20.Name = "_Label3_20"
		Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_20.Size = New System.Drawing.Size(17, 17)
		Me._Label3_20.TabIndex = 128
		Me._Label3_20.Text = "F"
		Me._Label3_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_19.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
		Me._Label3_19.Location = New System.Drawing.Point(489, 41)
		Me._Label3_19.Name = "_Label3_19"
		Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_19.Size = New System.Drawing.Size(17, 17)
		Me._Label3_19.TabIndex = 127
		Me._Label3_19.Text = "T"
		Me._Label3_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_18.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
		Me._Label3_18.Location = New System.Drawing.Point(465, 41)
		Me._Label3_18.Name = "_Label3_18"
		Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_18.Size = New System.Drawing.Size(17, 17)
		Me._Label3_18.TabIndex = 126
		Me._Label3_18.Text = "W"
		Me._Label3_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
		Me._Label3_17.Location = New System.Drawing.Point(441, 41)
		Me._Label3_17.Name = "_Label3_17"
		Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_17.Size = New System.Drawing.Size(17, 17)
		Me._Label3_17.TabIndex = 125
		Me._Label3_17.Text = "T"
		Me._Label3_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
		Me._Label3_16.Location = New System.Drawing.Point(417, 41)
		Me._Label3_16.Name = "_Label3_16"
		Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_16.Size = New System.Drawing.Size(17, 17)
		Me._Label3_16.TabIndex = 124
		Me._Label3_16.Text = "M"
		Me._Label3_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_15.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
		Me._Label3_15.Location = New System.Drawing.Point(393, 41)
		Me._Label3_15.Name = "_Label3_15"
		Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_15.Size = New System.Drawing.Size(17, 17)
		Me._Label3_15.TabIndex = 123
		Me._Label3_15.Text = "S"
		Me._Label3_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_14.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(369, 41)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(17, 17)
		Me._Label3_14.TabIndex = 122
		Me._Label3_14.Text = "S"
		Me._Label3_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(345, 41)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(17, 17)
		Me._Label3_13.TabIndex = 121
		Me._Label3_13.Text = "F"
		Me._Label3_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(321, 41)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(17, 17)
		Me._Label3_12.TabIndex = 120
		Me._Label3_12.Text = "T"
		Me._Label3_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
		Me._Label3_11.Location = New System.Drawing.Point(297, 41)
		Me._Label3_11.Name = "_Label3_11"
		Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_11.Size = New System.Drawing.Size(17, 17)
		Me._Label3_11.TabIndex = 119
		Me._Label3_11.Text = "W"
		Me._Label3_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
		Me._Label3_10.Location = New System.Drawing.Point(273, 41)
		Me._Label3_10.Name = "_Label3_10"
		Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_10.Size = New System.Drawing.Size(17, 17)
		Me._Label3_10.TabIndex = 118
		Me._Label3_10.Text = "T"
		Me._Label3_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(249, 41)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(17, 17)
		Me._Label3_9.TabIndex = 117
		Me._Label3_9.Text = "M"
		Me._Label3_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_8.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(225, 41)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(17, 17)
		Me._Label3_8.TabIndex = 116
		Me._Label3_8.Text = "S"
		Me._Label3_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_7.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(201, 41)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(17, 17)
		Me._Label3_7.TabIndex = 115
		Me._Label3_7.Text = "S"
		Me._Label3_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(177, 41)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(17, 17)
		Me._Label3_6.TabIndex = 114
		Me._Label3_6.Text = "F"
		Me._Label3_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(153, 41)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(17, 17)
		Me._Label3_5.TabIndex = 113
		Me._Label3_5.Text = "T"
		Me._Label3_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(129, 41)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(17, 17)
		Me._Label3_4.TabIndex = 112
		Me._Label3_4.Text = "W"
		Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(105, 41)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(17, 17)
		Me._Label3_3.TabIndex = 111
		Me._Label3_3.Text = "T"
		Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(89, 41)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(17, 17)
		Me._Label3_2.TabIndex = 110
		Me._Label3_2.Text = "M"
		Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(73, 41)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(17, 17)
		Me._Label3_1.TabIndex = 109
		Me._Label3_1.Text = "S"
		Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.Color.Red
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(49, 41)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(17, 17)
		Me._Label3_0.TabIndex = 107
		Me._Label3_0.Text = "S"
		Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_12, CType(12, Short))
		Me._Label_12.Location = New System.Drawing.Point(17, 184)
		Me._Label_12.Name = "_Label_12"
		Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_12.Size = New System.Drawing.Size(41, 17)
		Me._Label_12.TabIndex = 106
		Me._Label_12.Text = "Aug"
		Me._Label_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_11, CType(11, Short))
		Me._Label_11.Location = New System.Drawing.Point(18, 252)
		Me._Label_11.Name = "_Label_11"
		Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_11.Size = New System.Drawing.Size(41, 17)
		Me._Label_11.TabIndex = 105
		Me._Label_11.Text = "Dec"
		Me._Label_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_10, CType(10, Short))
		Me._Label_10.Location = New System.Drawing.Point(18, 235)
		Me._Label_10.Name = "_Label_10"
		Me._Label_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_10.Size = New System.Drawing.Size(41, 17)
		Me._Label_10.TabIndex = 104
		Me._Label_10.Text = "Nov"
		Me._Label_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_9, CType(9, Short))
		Me._Label_9.Location = New System.Drawing.Point(18, 219)
		Me._Label_9.Name = "_Label_9"
		Me._Label_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_9.Size = New System.Drawing.Size(25, 17)
		Me._Label_9.TabIndex = 103
		Me._Label_9.Text = "Oct"
		Me._Label_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_8, CType(8, Short))
		Me._Label_8.Location = New System.Drawing.Point(17, 201)
		Me._Label_8.Name = "_Label_8"
		Me._Label_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_8.Size = New System.Drawing.Size(41, 17)
		Me._Label_8.TabIndex = 102
		Me._Label_8.Text = "Sep"
		Me._Label_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_7, CType(7, Short))
		Me._Label_7.Location = New System.Drawing.Point(17, 167)
		Me._Label_7.Name = "_Label_7"
		Me._Label_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_7.Size = New System.Drawing.Size(25, 17)
		Me._Label_7.TabIndex = 101
		Me._Label_7.Text = "Jul"
		Me._Label_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_6, CType(6, Short))
		Me._Label_6.Location = New System.Drawing.Point(18, 150)
		Me._Label_6.Name = "_Label_6"
		Me._Label_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_6.Size = New System.Drawing.Size(25, 17)
		Me._Label_6.TabIndex = 100
		Me._Label_6.Text = "Jun"
		Me._Label_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_5, CType(5, Short))
		Me._Label_5.Location = New System.Drawing.Point(17, 133)
		Me._Label_5.Name = "_Label_5"
		Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_5.Size = New System.Drawing.Size(41, 17)
		Me._Label_5.TabIndex = 99
		Me._Label_5.Text = "May"
		Me._Label_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_4, CType(4, Short))
		Me._Label_4.Location = New System.Drawing.Point(17, 117)
		Me._Label_4.Name = "_Label_4"
		Me._Label_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_4.Size = New System.Drawing.Size(25, 17)
		Me._Label_4.TabIndex = 98
		Me._Label_4.Text = "Apr"
		Me._Label_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_3, CType(3, Short))
		Me._Label_3.Location = New System.Drawing.Point(17, 100)
		Me._Label_3.Name = "_Label_3"
		Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_3.Size = New System.Drawing.Size(41, 17)
		Me._Label_3.TabIndex = 97
		Me._Label_3.Text = "Mar"
		Me._Label_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_2, CType(2, Short))
		Me._Label_2.Location = New System.Drawing.Point(17, 83)
		Me._Label_2.Name = "_Label_2"
		Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_2.Size = New System.Drawing.Size(25, 17)
		Me._Label_2.TabIndex = 96
		Me._Label_2.Text = "Feb"
		Me._Label_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.SetIndex(Me._Label_0, CType(0, Short))
		Me._Label_0.Location = New System.Drawing.Point(17, 65)
		Me._Label_0.Name = "_Label_0"
		Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_0.Size = New System.Drawing.Size(25, 17)
		Me._Label_0.TabIndex = 95
		Me._Label_0.Text = "Jan"
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(690, 17)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(49, 17)
		Me.Label4.TabIndex = 83
		Me.Label4.Text = "Year :"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.Plegend4)
		Me.Frame7.Controls.Add(Me.Plegend2)
		Me.Frame7.Controls.Add(Me.Plegend3)
		Me.Frame7.Controls.Add(Me.Plegend1)
		Me.Frame7.Controls.Add(Me.Plegend6)
		Me.Frame7.Controls.Add(Me.Plegend8)
		Me.Frame7.Controls.Add(Me.Plegend7)
		Me.Frame7.Controls.Add(Me.Plegend5)
		Me.Frame7.Controls.Add(Me._Description_6)
		Me.Frame7.Controls.Add(Me._Description_5)
		Me.Frame7.Controls.Add(Me._Description_4)
		Me.Frame7.Controls.Add(Me._Description_3)
		Me.Frame7.Controls.Add(Me._Description_2)
		Me.Frame7.Controls.Add(Me._Description_1)
		Me.Frame7.Controls.Add(Me._Description_0)
		Me.Frame7.Controls.Add(Me._Legend_7)
		Me.Frame7.Controls.Add(Me._Legend_6)
		Me.Frame7.Controls.Add(Me._Legend_5)
		Me.Frame7.Controls.Add(Me._Legend_4)
		Me.Frame7.Controls.Add(Me._Legend_3)
		Me.Frame7.Controls.Add(Me._Legend_2)
		Me.Frame7.Controls.Add(Me._Legend_1)
		Me.Frame7.Controls.Add(Me._Legend_0)
		Me.Frame7.Controls.Add(Me._Description_7)
		Me.Frame7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame7.ForeColor = System.Drawing.Color.DodgerBlue
		Me.Frame7.Location = New System.Drawing.Point(450, 3)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(449, 156)
		Me.Frame7.TabIndex = 423
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "Legend"
		Me.Plegend4.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Plegend4.Controls.Add(Me.lbl32)
		Me.Plegend4.Controls.Add(Me.Label129)
		Me.Plegend4.Controls.Add(Me.Label130)
		Me.Plegend4.Controls.Add(Me.Label131)
		Me.Plegend4.Controls.Add(Me.Label132)
		Me.Plegend4.Controls.Add(Me.Label133)
		Me.Plegend4.Controls.Add(Me.Label135)
		Me.Plegend4.Controls.Add(Me.Label136)
		Me.Plegend4.Controls.Add(Me.Label137)
		Me.Plegend4.Controls.Add(Me.Label138)
		Me.Plegend4.Controls.Add(Me.Label139)
		Me.Plegend4.Controls.Add(Me.lbl39)
		Me.Plegend4.Controls.Add(Me.lbl36)
		Me.Plegend4.Controls.Add(Me.lbl37)
		Me.Plegend4.Controls.Add(Me.lbl38)
		Me.Plegend4.Controls.Add(Me.lbl35)
		Me.Plegend4.Controls.Add(Me.lbl34)
		Me.Plegend4.Controls.Add(Me.lbl33)
		Me.Plegend4.Controls.Add(Me.lbl31)
		Me.Plegend4.Controls.Add(Me.lbl30)
		Me.Plegend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Plegend4.ForeColor = System.Drawing.Color.Lime
		Me.Plegend4.Location = New System.Drawing.Point(10, 120)
		Me.Plegend4.Name = "Plegend4"
		Me.Plegend4.Size = New System.Drawing.Size(275, 35)
		Me.Plegend4.TabIndex = 443
		Me.Plegend4.Visible = False
		Me.lbl32.AutoSize = True
		Me.lbl32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl32.Location = New System.Drawing.Point(71, 3)
		Me.lbl32.Name = "lbl32"
		Me.lbl32.Size = New System.Drawing.Size(34, 13)
		Me.lbl32.TabIndex = 2
		Me.lbl32.Text = "__:__"
		Me.Label129.AutoSize = True
		Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label129.Location = New System.Drawing.Point(211, 17)
		Me.Label129.Name = "Label129"
		Me.Label129.Size = New System.Drawing.Size(19, 12)
		Me.Label129.TabIndex = 19
		Me.Label129.Text = "off:"
		Me.Label130.AutoSize = True
		Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label130.Location = New System.Drawing.Point(211, 2)
		Me.Label130.Name = "Label130"
		Me.Label130.Size = New System.Drawing.Size(18, 12)
		Me.Label130.TabIndex = 18
		Me.Label130.Text = "on:"
		Me.Label131.AutoSize = True
		Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label131.Location = New System.Drawing.Point(155, 17)
		Me.Label131.Name = "Label131"
		Me.Label131.Size = New System.Drawing.Size(19, 12)
		Me.Label131.TabIndex = 17
		Me.Label131.Text = "off:"
		Me.Label132.AutoSize = True
		Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label132.Location = New System.Drawing.Point(156, 2)
		Me.Label132.Name = "Label132"
		Me.Label132.Size = New System.Drawing.Size(18, 12)
		Me.Label132.TabIndex = 16
		Me.Label132.Text = "on:"
		Me.Label133.AutoSize = True
		Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label133.Location = New System.Drawing.Point(105, 17)
		Me.Label133.Name = "Label133"
		Me.Label133.Size = New System.Drawing.Size(19, 12)
		Me.Label133.TabIndex = 15
		Me.Label133.Text = "off:"
		Me.Label135.AutoSize = True
		Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label135.Location = New System.Drawing.Point(106, 2)
		Me.Label135.Name = "Label135"
		Me.Label135.Size = New System.Drawing.Size(18, 12)
		Me.Label135.TabIndex = 14
		Me.Label135.Text = "on:"
		Me.Label136.AutoSize = True
		Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label136.Location = New System.Drawing.Point(56, 17)
		Me.Label136.Name = "Label136"
		Me.Label136.Size = New System.Drawing.Size(19, 12)
		Me.Label136.TabIndex = 13
		Me.Label136.Text = "off:"
		Me.Label137.AutoSize = True
		Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label137.Location = New System.Drawing.Point(56, 2)
		Me.Label137.Name = "Label137"
		Me.Label137.Size = New System.Drawing.Size(18, 12)
		Me.Label137.TabIndex = 12
		Me.Label137.Text = "on:"
		Me.Label138.AutoSize = True
		Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label138.Location = New System.Drawing.Point(3, 18)
		Me.Label138.Name = "Label138"
		Me.Label138.Size = New System.Drawing.Size(19, 12)
		Me.Label138.TabIndex = 11
		Me.Label138.Text = "off:"
		Me.Label139.AutoSize = True
		Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label139.Location = New System.Drawing.Point(3, 2)
		Me.Label139.Name = "Label139"
		Me.Label139.Size = New System.Drawing.Size(18, 12)
		Me.Label139.TabIndex = 10
		Me.Label139.Text = "on:"
		Me.lbl39.AutoSize = True
		Me.lbl39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl39.Location = New System.Drawing.Point(227, 18)
		Me.lbl39.Name = "lbl39"
		Me.lbl39.Size = New System.Drawing.Size(34, 13)
		Me.lbl39.TabIndex = 9
		Me.lbl39.Text = "00:00"
		Me.lbl36.AutoSize = True
		Me.lbl36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl36.Location = New System.Drawing.Point(174, 3)
		Me.lbl36.Name = "lbl36"
		Me.lbl36.Size = New System.Drawing.Size(34, 13)
		Me.lbl36.TabIndex = 8
		Me.lbl36.Text = "__:__"
		Me.lbl37.AutoSize = True
		Me.lbl37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl37.Location = New System.Drawing.Point(174, 17)
		Me.lbl37.Name = "lbl37"
		Me.lbl37.Size = New System.Drawing.Size(34, 13)
		Me.lbl37.TabIndex = 7
		Me.lbl37.Text = "00:00"
		Me.lbl38.AutoSize = True
		Me.lbl38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl38.Location = New System.Drawing.Point(227, 3)
		Me.lbl38.Name = "lbl38"
		Me.lbl38.Size = New System.Drawing.Size(34, 13)
		Me.lbl38.TabIndex = 6
		Me.lbl38.Text = "__:__"
		Me.lbl35.AutoSize = True
		Me.lbl35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl35.Location = New System.Drawing.Point(122, 18)
		Me.lbl35.Name = "lbl35"
		Me.lbl35.Size = New System.Drawing.Size(34, 13)
		Me.lbl35.TabIndex = 5
		Me.lbl35.Text = "00:00"
		Me.lbl34.AutoSize = True
		Me.lbl34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl34.Location = New System.Drawing.Point(122, 3)
		Me.lbl34.Name = "lbl34"
		Me.lbl34.Size = New System.Drawing.Size(34, 13)
		Me.lbl34.TabIndex = 4
		Me.lbl34.Text = "__:__"
		Me.lbl33.AutoSize = True
		Me.lbl33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl33.Location = New System.Drawing.Point(71, 18)
		Me.lbl33.Name = "lbl33"
		Me.lbl33.Size = New System.Drawing.Size(34, 13)
		Me.lbl33.TabIndex = 3
		Me.lbl33.Text = "00:00"
		Me.lbl31.AutoSize = True
		Me.lbl31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl31.Location = New System.Drawing.Point(22, 18)
		Me.lbl31.Name = "lbl31"
		Me.lbl31.Size = New System.Drawing.Size(34, 13)
		Me.lbl31.TabIndex = 1
		Me.lbl31.Text = "00:00"
		Me.lbl30.AutoSize = True
		Me.lbl30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl30.Location = New System.Drawing.Point(22, 3)
		Me.lbl30.Name = "lbl30"
		Me.lbl30.Size = New System.Drawing.Size(34, 13)
		Me.lbl30.TabIndex = 0
		Me.lbl30.Text = "__:__"
		Me.Plegend2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Plegend2.Controls.Add(Me.lbl12)
		Me.Plegend2.Controls.Add(Me.Label98)
		Me.Plegend2.Controls.Add(Me.Label99)
		Me.Plegend2.Controls.Add(Me.Label100)
		Me.Plegend2.Controls.Add(Me.Label101)
		Me.Plegend2.Controls.Add(Me.Label102)
		Me.Plegend2.Controls.Add(Me.Label103)
		Me.Plegend2.Controls.Add(Me.Label104)
		Me.Plegend2.Controls.Add(Me.Label105)
		Me.Plegend2.Controls.Add(Me.Label106)
		Me.Plegend2.Controls.Add(Me.Label117)
		Me.Plegend2.Controls.Add(Me.lbl19)
		Me.Plegend2.Controls.Add(Me.lbl16)
		Me.Plegend2.Controls.Add(Me.lbl17)
		Me.Plegend2.Controls.Add(Me.lbl18)
		Me.Plegend2.Controls.Add(Me.lbl15)
		Me.Plegend2.Controls.Add(Me.lbl14)
		Me.Plegend2.Controls.Add(Me.lbl13)
		Me.Plegend2.Controls.Add(Me.lbl11)
		Me.Plegend2.Controls.Add(Me.lbl10)
		Me.Plegend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Plegend2.ForeColor = System.Drawing.Color.DarkOrange
		Me.Plegend2.Location = New System.Drawing.Point(10, 49)
		Me.Plegend2.Name = "Plegend2"
		Me.Plegend2.Size = New System.Drawing.Size(275, 35)
		Me.Plegend2.TabIndex = 441
		Me.Plegend2.Visible = False
		Me.lbl12.AutoSize = True
		Me.lbl12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl12.Location = New System.Drawing.Point(71, 3)
		Me.lbl12.Name = "lbl12"
		Me.lbl12.Size = New System.Drawing.Size(34, 13)
		Me.lbl12.TabIndex = 2
		Me.lbl12.Text = "__:__"
		Me.Label98.AutoSize = True
		Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label98.ForeColor = System.Drawing.Color.Blue
		Me.Label98.Location = New System.Drawing.Point(211, 17)
		Me.Label98.Name = "Label98"
		Me.Label98.Size = New System.Drawing.Size(19, 12)
		Me.Label98.TabIndex = 19
		Me.Label98.Text = "off:"
		Me.Label99.AutoSize = True
		Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label99.ForeColor = System.Drawing.Color.Blue
		Me.Label99.Location = New System.Drawing.Point(211, 2)
		Me.Label99.Name = "Label99"
		Me.Label99.Size = New System.Drawing.Size(18, 12)
		Me.Label99.TabIndex = 18
		Me.Label99.Text = "on:"
		Me.Label100.AutoSize = True
		Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label100.ForeColor = System.Drawing.Color.Blue
		Me.Label100.Location = New System.Drawing.Point(155, 17)
		Me.Label100.Name = "Label100"
		Me.Label100.Size = New System.Drawing.Size(19, 12)
		Me.Label100.TabIndex = 17
		Me.Label100.Text = "off:"
		Me.Label101.AutoSize = True
		Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label101.ForeColor = System.Drawing.Color.Blue
		Me.Label101.Location = New System.Drawing.Point(156, 2)
		Me.Label101.Name = "Label101"
		Me.Label101.Size = New System.Drawing.Size(18, 12)
		Me.Label101.TabIndex = 16
		Me.Label101.Text = "on:"
		Me.Label102.AutoSize = True
		Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label102.ForeColor = System.Drawing.Color.Blue
		Me.Label102.Location = New System.Drawing.Point(105, 17)
		Me.Label102.Name = "Label102"
		Me.Label102.Size = New System.Drawing.Size(19, 12)
		Me.Label102.TabIndex = 15
		Me.Label102.Text = "off:"
		Me.Label103.AutoSize = True
		Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label103.ForeColor = System.Drawing.Color.Blue
		Me.Label103.Location = New System.Drawing.Point(106, 2)
		Me.Label103.Name = "Label103"
		Me.Label103.Size = New System.Drawing.Size(18, 12)
		Me.Label103.TabIndex = 14
		Me.Label103.Text = "on:"
		Me.Label104.AutoSize = True
		Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label104.ForeColor = System.Drawing.Color.Blue
		Me.Label104.Location = New System.Drawing.Point(56, 17)
		Me.Label104.Name = "Label104"
		Me.Label104.Size = New System.Drawing.Size(19, 12)
		Me.Label104.TabIndex = 13
		Me.Label104.Text = "off:"
		Me.Label105.AutoSize = True
		Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label105.ForeColor = System.Drawing.Color.Blue
		Me.Label105.Location = New System.Drawing.Point(56, 2)
		Me.Label105.Name = "Label105"
		Me.Label105.Size = New System.Drawing.Size(18, 12)
		Me.Label105.TabIndex = 12
		Me.Label105.Text = "on:"
		Me.Label106.AutoSize = True
		Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label106.ForeColor = System.Drawing.Color.Blue
		Me.Label106.Location = New System.Drawing.Point(3, 18)
		Me.Label106.Name = "Label106"
		Me.Label106.Size = New System.Drawing.Size(19, 12)
		Me.Label106.TabIndex = 11
		Me.Label106.Text = "off:"
		Me.Label117.AutoSize = True
		Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label117.ForeColor = System.Drawing.Color.Blue
		Me.Label117.Location = New System.Drawing.Point(3, 2)
		Me.Label117.Name = "Label117"
		Me.Label117.Size = New System.Drawing.Size(18, 12)
		Me.Label117.TabIndex = 10
		Me.Label117.Text = "on:"
		Me.lbl19.AutoSize = True
		Me.lbl19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl19.Location = New System.Drawing.Point(227, 18)
		Me.lbl19.Name = "lbl19"
		Me.lbl19.Size = New System.Drawing.Size(34, 13)
		Me.lbl19.TabIndex = 9
		Me.lbl19.Text = "__:__"
		Me.lbl16.AutoSize = True
		Me.lbl16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl16.Location = New System.Drawing.Point(174, 3)
		Me.lbl16.Name = "lbl16"
		Me.lbl16.Size = New System.Drawing.Size(34, 13)
		Me.lbl16.TabIndex = 8
		Me.lbl16.Text = "__:__"
		Me.lbl17.AutoSize = True
		Me.lbl17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl17.Location = New System.Drawing.Point(174, 17)
		Me.lbl17.Name = "lbl17"
		Me.lbl17.Size = New System.Drawing.Size(34, 13)
		Me.lbl17.TabIndex = 7
		Me.lbl17.Text = "__:__"
		Me.lbl18.AutoSize = True
		Me.lbl18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl18.Location = New System.Drawing.Point(227, 3)
		Me.lbl18.Name = "lbl18"
		Me.lbl18.Size = New System.Drawing.Size(34, 13)
		Me.lbl18.TabIndex = 6
		Me.lbl18.Text = "__:__"
		Me.lbl15.AutoSize = True
		Me.lbl15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl15.Location = New System.Drawing.Point(122, 18)
		Me.lbl15.Name = "lbl15"
		Me.lbl15.Size = New System.Drawing.Size(34, 13)
		Me.lbl15.TabIndex = 5
		Me.lbl15.Text = "__:__"
		Me.lbl14.AutoSize = True
		Me.lbl14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl14.Location = New System.Drawing.Point(122, 3)
		Me.lbl14.Name = "lbl14"
		Me.lbl14.Size = New System.Drawing.Size(34, 13)
		Me.lbl14.TabIndex = 4
		Me.lbl14.Text = "__:__"
		Me.lbl13.AutoSize = True
		Me.lbl13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl13.Location = New System.Drawing.Point(71, 18)
		Me.lbl13.Name = "lbl13"
		Me.lbl13.Size = New System.Drawing.Size(34, 13)
		Me.lbl13.TabIndex = 3
		Me.lbl13.Text = "__:__"
		Me.lbl11.AutoSize = True
		Me.lbl11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl11.Location = New System.Drawing.Point(22, 18)
		Me.lbl11.Name = "lbl11"
		Me.lbl11.Size = New System.Drawing.Size(34, 13)
		Me.lbl11.TabIndex = 1
		Me.lbl11.Text = "__:__"
		Me.lbl10.AutoSize = True
		Me.lbl10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl10.Location = New System.Drawing.Point(22, 3)
		Me.lbl10.Name = "lbl10"
		Me.lbl10.Size = New System.Drawing.Size(34, 13)
		Me.lbl10.TabIndex = 0
		Me.lbl10.Text = "__:__"
		Me.Plegend3.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Plegend3.Controls.Add(Me.lbl22)
		Me.Plegend3.Controls.Add(Me.Label118)
	End Sub
End Class
