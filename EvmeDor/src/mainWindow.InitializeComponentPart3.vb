Partial Friend Class mainWindow
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainWindow))
		Me.PicError1.Location = New System.Drawing.Point(3, 49)
		Me.PicError1.Name = "PicError1"
		Me.PicError1.Size = New System.Drawing.Size(23, 26)
		Me.PicError1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError1.TabIndex = 431
		Me.PicError1.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError1, "Please complete one set of Switching Pattern before the next")
		Me.PicError1.Visible = False
		Me.PicError8.Image = My.Resources.Resources.error1
		Me.PicError8.Location = New System.Drawing.Point(3, 389)
		Me.PicError8.Name = "PicError8"
		Me.PicError8.Size = New System.Drawing.Size(23, 26)
		Me.PicError8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError8.TabIndex = 438
		Me.PicError8.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError8, "Please complete one set of Switching Pattern before the next.")
		Me.PicError8.Visible = False
		Me.PicError7.Image = My.Resources.Resources.error1
		Me.PicError7.Location = New System.Drawing.Point(3, 340)
		Me.PicError7.Name = "PicError7"
		Me.PicError7.Size = New System.Drawing.Size(23, 26)
		Me.PicError7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError7.TabIndex = 437
		Me.PicError7.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError7, "Please complete one set of Switching Pattern before the next.")
		Me.PicError7.Visible = False
		Me.PicError6.Image = My.Resources.Resources.error1
		Me.PicError6.Location = New System.Drawing.Point(3, 294)
		Me.PicError6.Name = "PicError6"
		Me.PicError6.Size = New System.Drawing.Size(23, 26)
		Me.PicError6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError6.TabIndex = 436
		Me.PicError6.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError6, "Please complete one set of Switching Pattern before the next.")
		Me.PicError6.Visible = False
		Me.PicError5.Image = My.Resources.Resources.error1
		Me.PicError5.Location = New System.Drawing.Point(3, 243)
		Me.PicError5.Name = "PicError5"
		Me.PicError5.Size = New System.Drawing.Size(23, 26)
		Me.PicError5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError5.TabIndex = 435
		Me.PicError5.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError5, "Please complete one set of Switching Pattern before the next.")
		Me.PicError5.Visible = False
		Me.PicError4.Image = My.Resources.Resources.error1
		Me.PicError4.Location = New System.Drawing.Point(3, 195)
		Me.PicError4.Name = "PicError4"
		Me.PicError4.Size = New System.Drawing.Size(23, 26)
		Me.PicError4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError4.TabIndex = 434
		Me.PicError4.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError4, "Please complete one set of Switching Pattern before the next.")
		Me.PicError4.Visible = False
		Me.PicError3.Image = My.Resources.Resources.error1
		Me.PicError3.Location = New System.Drawing.Point(3, 144)
		Me.PicError3.Name = "PicError3"
		Me.PicError3.Size = New System.Drawing.Size(23, 26)
		Me.PicError3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError3.TabIndex = 433
		Me.PicError3.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError3, "Please complete one set of Switching Pattern before the next.")
		Me.PicError3.Visible = False
		Me.PicError2.BackgroundImage = My.Resources.Resources.error1
		Me.PicError2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.PicError2.Location = New System.Drawing.Point(3, 100)
		Me.PicError2.Name = "PicError2"
		Me.PicError2.Size = New System.Drawing.Size(23, 26)
		Me.PicError2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PicError2.TabIndex = 432
		Me.PicError2.TabStop = False
		Me.ToolTip1.SetToolTip(Me.PicError2, "Please complete one set of Switching Pattern before the next.")
		Me.PicError2.Visible = False
		Me.btnLrecord.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnLrecord.Image = My.Resources.Resources.DataContainer_MoveLastHS
		Me.btnLrecord.Location = New System.Drawing.Point(183, 3)
		Me.btnLrecord.Name = "btnLrecord"
		Me.btnLrecord.Size = New System.Drawing.Size(32, 23)
		Me.btnLrecord.TabIndex = 53
		Me.ToolTip1.SetToolTip(Me.btnLrecord, "Last Record")
		Me.btnLrecord.UseVisualStyleBackColor = False
		Me.btnNext.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnNext.Image = My.Resources.Resources.DataContainer_MoveNextHS
		Me.btnNext.Location = New System.Drawing.Point(144, 3)
		Me.btnNext.Name = "btnNext"
		Me.btnNext.Size = New System.Drawing.Size(32, 23)
		Me.btnNext.TabIndex = 52
		Me.ToolTip1.SetToolTip(Me.btnNext, "Next")
		Me.btnNext.UseVisualStyleBackColor = False
		Me.btnFrecord.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnFrecord.Image = My.Resources.Resources.DataContainer_MoveFirstHS
		Me.btnFrecord.Location = New System.Drawing.Point(3, 3)
		Me.btnFrecord.Name = "btnFrecord"
		Me.btnFrecord.Size = New System.Drawing.Size(32, 23)
		Me.btnFrecord.TabIndex = 50
		Me.ToolTip1.SetToolTip(Me.btnFrecord, "First Record")
		Me.btnFrecord.UseVisualStyleBackColor = False
		Me.btnBack.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnBack.Image = My.Resources.Resources.DataContainer_MovePreviousHS
		Me.btnBack.Location = New System.Drawing.Point(41, 3)
		Me.btnBack.Name = "btnBack"
		Me.btnBack.Size = New System.Drawing.Size(32, 23)
		Me.btnBack.TabIndex = 51
		Me.ToolTip1.SetToolTip(Me.btnBack, "Back")
		Me.btnBack.UseVisualStyleBackColor = False
		Me.btnDelete.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDelete.Location = New System.Drawing.Point(145, 3)
		Me.btnDelete.Name = "btnDelete"
		Me.btnDelete.Size = New System.Drawing.Size(62, 20)
		Me.btnDelete.TabIndex = 56
		Me.btnDelete.Text = "Delete"
		Me.ToolTip1.SetToolTip(Me.btnDelete, "This allows you to delete current location")
		Me.btnDelete.UseVisualStyleBackColor = False
		Me.Label85.AutoEllipsis = True
		Me.Label85.AutoSize = True
		Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label85.ForeColor = System.Drawing.Color.MidnightBlue
		Me.Label85.Location = New System.Drawing.Point(1, 4)
		Me.Label85.Name = "Label85"
		Me.Label85.Size = New System.Drawing.Size(102, 12)
		Me.Label85.TabIndex = 47
		Me.Label85.Text = "Interrogation/Download"
		Me.ToolTip1.SetToolTip(Me.Label85, "Interrogation")
		Me.BtnTimer.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.BtnTimer.Enabled = False
		Me.BtnTimer.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnTimer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BtnTimer.Location = New System.Drawing.Point(187, 10)
		Me.BtnTimer.Name = "BtnTimer"
		Me.BtnTimer.Size = New System.Drawing.Size(62, 20)
		Me.BtnTimer.TabIndex = 62
		Me.BtnTimer.TabStop = False
		Me.BtnTimer.Text = "Timer On"
		Me.ToolTip1.SetToolTip(Me.BtnTimer, "This allows you to turn Pulsa on")
		Me.BtnTimer.UseVisualStyleBackColor = False
		Me.BtnSearchAll.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.BtnSearchAll.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnSearchAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnSearchAll.Location = New System.Drawing.Point(198, 19)
		Me.BtnSearchAll.Name = "BtnSearchAll"
		Me.BtnSearchAll.Size = New System.Drawing.Size(62, 20)
		Me.BtnSearchAll.TabIndex = 48
		Me.BtnSearchAll.Text = "Filter"
		Me.ToolTip1.SetToolTip(Me.BtnSearchAll, "This allows you to search a location name or telephone number you have entered")
		Me.BtnSearchAll.UseVisualStyleBackColor = False
		Me.Button14.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button14.Location = New System.Drawing.Point(266, 19)
		Me.Button14.Name = "Button14"
		Me.Button14.Size = New System.Drawing.Size(62, 20)
		Me.Button14.TabIndex = 49
		Me.Button14.Text = "Clear filter"
		Me.ToolTip1.SetToolTip(Me.Button14, "This allows you to clear filter and return all locations")
		Me.Button14.UseVisualStyleBackColor = False
		Me.btnNew.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNew.Location = New System.Drawing.Point(10, 3)
		Me.btnNew.Name = "btnNew"
		Me.btnNew.Size = New System.Drawing.Size(62, 20)
		Me.btnNew.TabIndex = 54
		Me.btnNew.Text = "New"
		Me.ToolTip1.SetToolTip(Me.btnNew, "This allows you to add a new location")
		Me.btnNew.UseVisualStyleBackColor = False
		Me.btnAmend.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnAmend.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnAmend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnAmend.Location = New System.Drawing.Point(78, 3)
		Me.btnAmend.Name = "btnAmend"
		Me.btnAmend.Size = New System.Drawing.Size(62, 20)
		Me.btnAmend.TabIndex = 55
		Me.btnAmend.Text = "Amend"
		Me.ToolTip1.SetToolTip(Me.btnAmend, "This allows you to amend an existing location")
		Me.btnAmend.UseVisualStyleBackColor = False
		Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnCancel.Enabled = False
		Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCancel.Location = New System.Drawing.Point(281, 3)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(62, 20)
		Me.btnCancel.TabIndex = 58
		Me.btnCancel.Text = "Cancel"
		Me.ToolTip1.SetToolTip(Me.btnCancel, "Cancel current activity")
		Me.btnCancel.UseVisualStyleBackColor = False
		Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnSave.Enabled = False
		Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSave.Location = New System.Drawing.Point(213, 3)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(62, 20)
		Me.btnSave.TabIndex = 57
		Me.btnSave.Text = "Add"
		Me.ToolTip1.SetToolTip(Me.btnSave, "Add current location")
		Me.btnSave.UseVisualStyleBackColor = False
		Me.BtnMdeploy.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.BtnMdeploy.Enabled = False
		Me.BtnMdeploy.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnMdeploy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnMdeploy.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnMdeploy.Image = CType(resources.GetObject("BtnMdeploy.Image"), System.Drawing.Image)
		Me.BtnMdeploy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.BtnMdeploy.Location = New System.Drawing.Point(229, 16)
		Me.BtnMdeploy.Name = "BtnMdeploy"
		Me.BtnMdeploy.Size = New System.Drawing.Size(83, 20)
		Me.BtnMdeploy.TabIndex = 60
		Me.BtnMdeploy.TabStop = False
		Me.BtnMdeploy.Text = "Deploy"
		Me.BtnMdeploy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.BtnMdeploy, "This allows you to send calendar to Pulsa through modem")
		Me.BtnMdeploy.UseVisualStyleBackColor = False
		Me.btnDwload8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload8.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload8.Enabled = False
		Me.btnDwload8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload8.Location = New System.Drawing.Point(52, 204)
		Me.btnDwload8.Name = "btnDwload8"
		Me.btnDwload8.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload8.TabIndex = 46
		Me.btnDwload8.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload8, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload8.UseVisualStyleBackColor = False
		Me.btnDwload7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload7.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload7.Enabled = False
		Me.btnDwload7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload7.Location = New System.Drawing.Point(52, 178)
		Me.btnDwload7.Name = "btnDwload7"
		Me.btnDwload7.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload7.TabIndex = 44
		Me.btnDwload7.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload7, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload7.UseVisualStyleBackColor = False
		Me.btnDwload6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload6.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload6.Enabled = False
		Me.btnDwload6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload6.Location = New System.Drawing.Point(52, 152)
		Me.btnDwload6.Name = "btnDwload6"
		Me.btnDwload6.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload6.TabIndex = 42
		Me.btnDwload6.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload6, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload6.UseVisualStyleBackColor = False
		Me.btnDwload5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload5.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload5.Enabled = False
		Me.btnDwload5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload5.Location = New System.Drawing.Point(52, 126)
		Me.btnDwload5.Name = "btnDwload5"
		Me.btnDwload5.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload5.TabIndex = 40
		Me.btnDwload5.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload5, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload5.UseVisualStyleBackColor = False
		Me.btnDwload4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload4.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload4.Enabled = False
		Me.btnDwload4.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload4.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload4.Location = New System.Drawing.Point(52, 100)
		Me.btnDwload4.Name = "btnDwload4"
		Me.btnDwload4.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload4.TabIndex = 38
		Me.btnDwload4.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload4, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload4.UseVisualStyleBackColor = False
		Me.btnDwload3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload3.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload3.Enabled = False
		Me.btnDwload3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload3.Location = New System.Drawing.Point(52, 73)
		Me.btnDwload3.Name = "btnDwload3"
		Me.btnDwload3.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload3.TabIndex = 36
		Me.btnDwload3.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload3, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload3.UseVisualStyleBackColor = False
		Me.btnDwload2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload2.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload2.Enabled = False
		Me.btnDwload2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload2.Location = New System.Drawing.Point(52, 47)
		Me.btnDwload2.Name = "btnDwload2"
		Me.btnDwload2.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload2.TabIndex = 34
		Me.btnDwload2.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload2, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload2.UseVisualStyleBackColor = False
		Me.btnDwload1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.btnDwload1.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnDwload1.Enabled = False
		Me.btnDwload1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnDwload1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDwload1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
		Me.btnDwload1.Location = New System.Drawing.Point(52, 22)
		Me.btnDwload1.Name = "btnDwload1"
		Me.btnDwload1.Size = New System.Drawing.Size(44, 19)
		Me.btnDwload1.TabIndex = 32
		Me.btnDwload1.Text = "DL"
		Me.ToolTip1.SetToolTip(Me.btnDwload1, "This allows you to download the current calendar on Pulsa")
		Me.btnDwload1.UseVisualStyleBackColor = False
		Me.btnIntero8.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero8.Enabled = False
		Me.btnIntero8.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero8.Location = New System.Drawing.Point(2, 204)
		Me.btnIntero8.Name = "btnIntero8"
		Me.btnIntero8.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero8.TabIndex = 45
		Me.btnIntero8.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero8, "This allows you to get current information on Pulsa")
		Me.btnIntero8.UseVisualStyleBackColor = False
		Me.btnIntero7.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero7.Enabled = False
		Me.btnIntero7.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero7.Location = New System.Drawing.Point(3, 178)
		Me.btnIntero7.Name = "btnIntero7"
		Me.btnIntero7.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero7.TabIndex = 43
		Me.btnIntero7.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero7, "This allows you to get current information on Pulsa")
		Me.btnIntero7.UseVisualStyleBackColor = False
		Me.btnIntero6.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero6.Enabled = False
		Me.btnIntero6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero6.Location = New System.Drawing.Point(3, 153)
		Me.btnIntero6.Name = "btnIntero6"
		Me.btnIntero6.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero6.TabIndex = 41
		Me.btnIntero6.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero6, "This allows you to get current information on Pulsa")
		Me.btnIntero6.UseVisualStyleBackColor = False
		Me.btnIntero5.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero5.Enabled = False
		Me.btnIntero5.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero5.Location = New System.Drawing.Point(3, 127)
		Me.btnIntero5.Name = "btnIntero5"
		Me.btnIntero5.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero5.TabIndex = 39
		Me.btnIntero5.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero5, "This allows you to get current information on Pulsa")
		Me.btnIntero5.UseVisualStyleBackColor = False
		Me.btnIntero4.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero4.Enabled = False
		Me.btnIntero4.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero4.Location = New System.Drawing.Point(3, 100)
		Me.btnIntero4.Name = "btnIntero4"
		Me.btnIntero4.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero4.TabIndex = 37
		Me.btnIntero4.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero4, "This allows you to get current information on Pulsa")
		Me.btnIntero4.UseVisualStyleBackColor = False
		Me.btnIntero3.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero3.Enabled = False
		Me.btnIntero3.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero3.Location = New System.Drawing.Point(3, 74)
		Me.btnIntero3.Name = "btnIntero3"
		Me.btnIntero3.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero3.TabIndex = 35
		Me.btnIntero3.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero3, "This allows you to get current information on Pulsa")
		Me.btnIntero3.UseVisualStyleBackColor = False
		Me.btnIntero2.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero2.Enabled = False
		Me.btnIntero2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero2.Location = New System.Drawing.Point(3, 48)
		Me.btnIntero2.Name = "btnIntero2"
		Me.btnIntero2.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero2.TabIndex = 33
		Me.btnIntero2.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero2, "This allows you to get current information on Pulsa")
		Me.btnIntero2.UseVisualStyleBackColor = False
		Me.btnIntero1.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnIntero1.Enabled = False
		Me.btnIntero1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.btnIntero1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnIntero1.Location = New System.Drawing.Point(3, 22)
		Me.btnIntero1.Name = "btnIntero1"
		Me.btnIntero1.Size = New System.Drawing.Size(42, 19)
		Me.btnIntero1.TabIndex = 31
		Me.btnIntero1.Text = "INT"
		Me.ToolTip1.SetToolTip(Me.btnIntero1, "This allows you to get current information on Pulsa")
		Me.btnIntero1.UseVisualStyleBackColor = False
		Me._PatternLabelTxt_7.AcceptsReturn = True
		Me._PatternLabelTxt_7.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_7, CType(7, Short))
		Me._PatternLabelTxt_7.Location = New System.Drawing.Point(28, 395)
		Me._PatternLabelTxt_7.MaxLength = 16
		Me._PatternLabelTxt_7.Name = "_PatternLabelTxt_7"
		Me._PatternLabelTxt_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_7.Size = New System.Drawing.Size(164, 20)
		Me._PatternLabelTxt_7.TabIndex = 148
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_7, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_6.AcceptsReturn = True
		Me._PatternLabelTxt_6.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_6, CType(6, Short))
		Me._PatternLabelTxt_6.Location = New System.Drawing.Point(28, 347)
		Me._PatternLabelTxt_6.MaxLength = 16
		Me._PatternLabelTxt_6.Name = "_PatternLabelTxt_6"
		Me._PatternLabelTxt_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_6.Size = New System.Drawing.Size(164, 20)
		Me._PatternLabelTxt_6.TabIndex = 127
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_6, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_5.AcceptsReturn = True
		Me._PatternLabelTxt_5.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_5, CType(5, Short))
		Me._PatternLabelTxt_5.Location = New System.Drawing.Point(27, 300)
		Me._PatternLabelTxt_5.MaxLength = 16
		Me._PatternLabelTxt_5.Name = "_PatternLabelTxt_5"
		Me._PatternLabelTxt_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_5.Size = New System.Drawing.Size(165, 20)
		Me._PatternLabelTxt_5.TabIndex = 106
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_5, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_4.AcceptsReturn = True
		Me._PatternLabelTxt_4.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_4, CType(4, Short))
		Me._PatternLabelTxt_4.Location = New System.Drawing.Point(28, 251)
		Me._PatternLabelTxt_4.MaxLength = 16
		Me._PatternLabelTxt_4.Name = "_PatternLabelTxt_4"
		Me._PatternLabelTxt_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_4.Size = New System.Drawing.Size(164, 20)
		Me._PatternLabelTxt_4.TabIndex = 85
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_4, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_3.AcceptsReturn = True
		Me._PatternLabelTxt_3.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_3, CType(3, Short))
		Me._PatternLabelTxt_3.Location = New System.Drawing.Point(27, 202)
		Me._PatternLabelTxt_3.MaxLength = 16
		Me._PatternLabelTxt_3.Name = "_PatternLabelTxt_3"
		Me._PatternLabelTxt_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_3.Size = New System.Drawing.Size(165, 20)
		Me._PatternLabelTxt_3.TabIndex = 64
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_3, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_2.AcceptsReturn = True
		Me._PatternLabelTxt_2.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_2, CType(2, Short))
		Me._PatternLabelTxt_2.Location = New System.Drawing.Point(27, 150)
		Me._PatternLabelTxt_2.MaxLength = 16
		Me._PatternLabelTxt_2.Name = "_PatternLabelTxt_2"
		Me._PatternLabelTxt_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_2.Size = New System.Drawing.Size(165, 20)
		Me._PatternLabelTxt_2.TabIndex = 43
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_2, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_1.AcceptsReturn = True
		Me._PatternLabelTxt_1.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_1.Enabled = False
		Me._PatternLabelTxt_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_1, CType(1, Short))
		Me._PatternLabelTxt_1.Location = New System.Drawing.Point(28, 107)
		Me._PatternLabelTxt_1.MaxLength = 16
		Me._PatternLabelTxt_1.Name = "_PatternLabelTxt_1"
		Me._PatternLabelTxt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_1.Size = New System.Drawing.Size(164, 20)
		Me._PatternLabelTxt_1.TabIndex = 22
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_1, "Enter Name of Pattern for reference")
		Me._PatternLabelTxt_0.AcceptsReturn = True
		Me._PatternLabelTxt_0.BackColor = System.Drawing.SystemColors.Window
		Me._PatternLabelTxt_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._PatternLabelTxt_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._PatternLabelTxt_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PatternLabelTxt.SetIndex(Me._PatternLabelTxt_0, CType(0, Short))
		Me._PatternLabelTxt_0.Location = New System.Drawing.Point(28, 55)
		Me._PatternLabelTxt_0.MaxLength = 16
		Me._PatternLabelTxt_0.Name = "_PatternLabelTxt_0"
		Me._PatternLabelTxt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._PatternLabelTxt_0.Size = New System.Drawing.Size(164, 20)
		Me._PatternLabelTxt_0.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me._PatternLabelTxt_0, "Enter Name of Pattern for reference")
		Me.DeployCbt.BackColor = System.Drawing.SystemColors.Control
		Me.DeployCbt.Cursor = System.Windows.Forms.Cursors.Default
		Me.DeployCbt.Enabled = False
		Me.DeployCbt.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.DeployCbt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DeployCbt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DeployCbt.Location = New System.Drawing.Point(254, 296)
		Me.DeployCbt.Name = "DeployCbt"
		Me.DeployCbt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DeployCbt.Size = New System.Drawing.Size(97, 24)
		Me.DeployCbt.TabIndex = 74
		Me.DeployCbt.Text = "Deploy"
		Me.ToolTip1.SetToolTip(Me.DeployCbt, "Send calendar to AlmeZo")
		Me.DeployCbt.UseVisualStyleBackColor = False
		Me.ScanCBT.BackColor = System.Drawing.SystemColors.Control
		Me.ScanCBT.Cursor = System.Windows.Forms.Cursors.Default
		Me.ScanCBT.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.ScanCBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ScanCBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ScanCBT.Location = New System.Drawing.Point(100, 25)
		Me.ScanCBT.Name = "ScanCBT"
		Me.ScanCBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ScanCBT.Size = New System.Drawing.Size(118, 24)
		Me.ScanCBT.TabIndex = 68
		Me.ScanCBT.Text = "Scan And Connect"
		Me.ToolTip1.SetToolTip(Me.ScanCBT, "Connect to AlmeZo")
		Me.ScanCBT.UseVisualStyleBackColor = False
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(304, 14)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(59, 20)
		Me.Command3.TabIndex = 5
		Me.Command3.Text = "Refresh"
		Me.ToolTip1.SetToolTip(Me.Command3, "Load files from AlmeZo")
		Me.Command3.UseVisualStyleBackColor = False
		Me.mskTel1v.AllowPromptAsInput = False
		Me.mskTel1v.BeepOnError = True
		Me.mskTel1v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel1v.HidePromptOnLeave = True
		Me.mskTel1v.Location = New System.Drawing.Point(112, 24)
		Me.mskTel1v.Mask = "000000000000000"
		Me.mskTel1v.Name = "mskTel1v"
		Me.mskTel1v.ReadOnly = True
		Me.mskTel1v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel1v.TabIndex = 5
		Me.mskTel1v.Text = "234343454345654"
		Me.mskTel1v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel1v, "Telephone number for text messaging")
		Me.mskTel8v.AllowPromptAsInput = False
		Me.mskTel8v.BeepOnError = True
		Me.mskTel8v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel8v.HidePromptOnLeave = True
		Me.mskTel8v.Location = New System.Drawing.Point(112, 207)
		Me.mskTel8v.Mask = "000000000000000"
		Me.mskTel8v.Name = "mskTel8v"
		Me.mskTel8v.ReadOnly = True
		Me.mskTel8v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel8v.TabIndex = 26
		Me.mskTel8v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel8v, "Telephone number for text messaging")
		Me.mskTel7v.AllowPromptAsInput = False
		Me.mskTel7v.BeepOnError = True
		Me.mskTel7v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel7v.HidePromptOnLeave = True
		Me.mskTel7v.Location = New System.Drawing.Point(112, 180)
		Me.mskTel7v.Mask = "000000000000000"
		Me.mskTel7v.Name = "mskTel7v"
		Me.mskTel7v.ReadOnly = True
		Me.mskTel7v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel7v.TabIndex = 23
		Me.mskTel7v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel7v, "Telephone number for text messaging")
		Me.mskTel6v.AllowPromptAsInput = False
		Me.mskTel6v.BeepOnError = True
		Me.mskTel6v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel6v.HidePromptOnLeave = True
		Me.mskTel6v.Location = New System.Drawing.Point(112, 154)
		Me.mskTel6v.Mask = "000000000000000"
		Me.mskTel6v.Name = "mskTel6v"
		Me.mskTel6v.ReadOnly = True
		Me.mskTel6v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel6v.TabIndex = 20
		Me.mskTel6v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel6v, "Telephone number for text messaging")
		Me.mskTel5v.AllowPromptAsInput = False
		Me.mskTel5v.BeepOnError = True
		Me.mskTel5v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel5v.HidePromptOnLeave = True
		Me.mskTel5v.Location = New System.Drawing.Point(112, 128)
		Me.mskTel5v.Mask = "000000000000000"
		Me.mskTel5v.Name = "mskTel5v"
		Me.mskTel5v.ReadOnly = True
		Me.mskTel5v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel5v.TabIndex = 17
		Me.mskTel5v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel5v, "Telephone number for text messaging")
		Me.mskTel4v.AllowPromptAsInput = False
		Me.mskTel4v.BeepOnError = True
		Me.mskTel4v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel4v.HidePromptOnLeave = True
		Me.mskTel4v.Location = New System.Drawing.Point(112, 101)
		Me.mskTel4v.Mask = "000000000000000"
		Me.mskTel4v.Name = "mskTel4v"
		Me.mskTel4v.ReadOnly = True
		Me.mskTel4v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel4v.TabIndex = 14
		Me.mskTel4v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel4v, "Telephone number for text messaging")
		Me.mskTel3v.AllowPromptAsInput = False
		Me.mskTel3v.BeepOnError = True
		Me.mskTel3v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel3v.HidePromptOnLeave = True
		Me.mskTel3v.Location = New System.Drawing.Point(112, 75)
		Me.mskTel3v.Mask = "000000000000000"
		Me.mskTel3v.Name = "mskTel3v"
		Me.mskTel3v.ReadOnly = True
		Me.mskTel3v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel3v.TabIndex = 11
		Me.mskTel3v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel3v, "Telephone number for text messaging")
		Me.mskTel2v.AllowPromptAsInput = False
		Me.mskTel2v.BeepOnError = True
		Me.mskTel2v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel2v.HidePromptOnLeave = True
		Me.mskTel2v.Location = New System.Drawing.Point(112, 49)
		Me.mskTel2v.Mask = "000000000000000"
		Me.mskTel2v.Name = "mskTel2v"
		Me.mskTel2v.ReadOnly = True
		Me.mskTel2v.Size = New System.Drawing.Size(98, 20)
		Me.mskTel2v.TabIndex = 8
		Me.mskTel2v.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel2v, "Telephone number for text messaging")
		Me.mskTel1a.AllowPromptAsInput = False
		Me.mskTel1a.BeepOnError = True
		Me.mskTel1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel1a.HidePromptOnLeave = True
		Me.mskTel1a.Location = New System.Drawing.Point(233, 24)
		Me.mskTel1a.Mask = "000000000000000"
		Me.mskTel1a.Name = "mskTel1a"
		Me.mskTel1a.ReadOnly = True
		Me.mskTel1a.Size = New System.Drawing.Size(98, 20)
		Me.mskTel1a.TabIndex = 6
		Me.mskTel1a.Text = "234343454345654"
		Me.mskTel1a.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel1a, "Telephone number for dailing Pulsa")
		Me.mskTel8.AllowPromptAsInput = False
		Me.mskTel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel8.HidePromptOnLeave = True
		Me.mskTel8.Location = New System.Drawing.Point(233, 207)
		Me.mskTel8.Mask = "000000000000000"
		Me.mskTel8.Name = "mskTel8"
		Me.mskTel8.ReadOnly = True
		Me.mskTel8.Size = New System.Drawing.Size(98, 20)
		Me.mskTel8.TabIndex = 27
		Me.mskTel8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel8, "Telephone number for dailing Pulsa")
		Me.mskTel7.AllowPromptAsInput = False
		Me.mskTel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel7.HidePromptOnLeave = True
		Me.mskTel7.Location = New System.Drawing.Point(233, 180)
		Me.mskTel7.Mask = "000000000000000"
		Me.mskTel7.Name = "mskTel7"
		Me.mskTel7.ReadOnly = True
		Me.mskTel7.Size = New System.Drawing.Size(98, 20)
		Me.mskTel7.TabIndex = 24
		Me.mskTel7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel7, "Telephone number for dailing Pulsa")
		Me.mskTel6.AllowPromptAsInput = False
		Me.mskTel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel6.HidePromptOnLeave = True
		Me.mskTel6.Location = New System.Drawing.Point(233, 154)
		Me.mskTel6.Mask = "000000000000000"
		Me.mskTel6.Name = "mskTel6"
		Me.mskTel6.ReadOnly = True
		Me.mskTel6.Size = New System.Drawing.Size(98, 20)
		Me.mskTel6.TabIndex = 21
		Me.mskTel6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel6, "Telephone number for dailing Pulsa")
		Me.mskTel5.AllowPromptAsInput = False
		Me.mskTel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel5.HidePromptOnLeave = True
		Me.mskTel5.Location = New System.Drawing.Point(233, 128)
		Me.mskTel5.Mask = "000000000000000"
		Me.mskTel5.Name = "mskTel5"
		Me.mskTel5.ReadOnly = True
		Me.mskTel5.Size = New System.Drawing.Size(98, 20)
		Me.mskTel5.TabIndex = 18
		Me.mskTel5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel5, "Telephone number for dailing Pulsa")
		Me.mskTel4.AllowPromptAsInput = False
		Me.mskTel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel4.HidePromptOnLeave = True
		Me.mskTel4.Location = New System.Drawing.Point(233, 101)
		Me.mskTel4.Mask = "000000000000000"
		Me.mskTel4.Name = "mskTel4"
		Me.mskTel4.ReadOnly = True
		Me.mskTel4.Size = New System.Drawing.Size(98, 20)
		Me.mskTel4.TabIndex = 15
		Me.mskTel4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel4, "Telephone number for dailing Pulsa")
		Me.mskTel3.AllowPromptAsInput = False
		Me.mskTel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel3.HidePromptOnLeave = True
		Me.mskTel3.Location = New System.Drawing.Point(233, 75)
		Me.mskTel3.Mask = "000000000000000"
		Me.mskTel3.Name = "mskTel3"
		Me.mskTel3.ReadOnly = True
		Me.mskTel3.Size = New System.Drawing.Size(98, 20)
		Me.mskTel3.TabIndex = 12
		Me.mskTel3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel3, "Telephone number for dailing Pulsa")
		Me.mskTel2.AllowPromptAsInput = False
		Me.mskTel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mskTel2.HidePromptOnLeave = True
		Me.mskTel2.Location = New System.Drawing.Point(233, 49)
		Me.mskTel2.Mask = "000000000000000"
		Me.mskTel2.Name = "mskTel2"
		Me.mskTel2.ReadOnly = True
		Me.mskTel2.Size = New System.Drawing.Size(98, 20)
		Me.mskTel2.TabIndex = 9
		Me.mskTel2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		Me.ToolTip1.SetToolTip(Me.mskTel2, "Telephone number for dailing Pulsa")
		Me.GotoDeployCBT.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.GotoDeployCBT.Cursor = System.Windows.Forms.Cursors.Default
		Me.GotoDeployCBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GotoDeployCBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GotoDeployCBT.Location = New System.Drawing.Point(11, 13)
		Me.GotoDeployCBT.Name = "GotoDeployCBT"
		Me.GotoDeployCBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GotoDeployCBT.Size = New System.Drawing.Size(97, 20)
		Me.GotoDeployCBT.TabIndex = 77
		Me.GotoDeployCBT.Text = "AlmeZo"
		Me.ToolTip1.SetToolTip(Me.GotoDeployCBT, "This allows you to send calendar to AlmeZo")
		Me.GotoDeployCBT.UseVisualStyleBackColor = False
		Me.BtnModem.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.BtnModem.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnModem.Location = New System.Drawing.Point(114, 13)
		Me.BtnModem.Name = "BtnModem"
		Me.BtnModem.Size = New System.Drawing.Size(97, 20)
		Me.BtnModem.TabIndex = 146
		Me.BtnModem.Text = "GSM"
		Me.ToolTip1.SetToolTip(Me.BtnModem, "This allows you to send calendar to Pulsa through modem  ")
		Me.BtnModem.UseVisualStyleBackColor = False
		Me.btnpower.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.btnpower.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnpower.Location = New System.Drawing.Point(91, 14)
		Me.btnpower.Name = "btnpower"
		Me.btnpower.Size = New System.Drawing.Size(120, 21)
		Me.btnpower.TabIndex = 170
		Me.btnpower.Text = "Power Consumption"
		Me.ToolTip1.SetToolTip(Me.btnpower, "This allows you to calculates how much it will cost to run calendar")
	End Sub

#End Region
End Class
