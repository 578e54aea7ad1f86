Partial Class mainWindow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.SPic5i.Location = New System.Drawing.Point(6, 129)
        Me.SPic5i.Name = "SPic5i"
        Me.SPic5i.Size = New System.Drawing.Size(17, 21)
        Me.SPic5i.TabIndex = 204
        Me.SPic5i.TabStop = False
        Me.SPic5i.Visible = False
        Me.txtid1.Location = New System.Drawing.Point(25, 25)
        Me.txtid1.MaxLength = 8
        Me.txtid1.Name = "txtid1"
        Me.txtid1.ReadOnly = True
        Me.txtid1.Size = New System.Drawing.Size(68, 20)
        Me.txtid1.TabIndex = 4
        Me.SPic4i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic4i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic4i.Location = New System.Drawing.Point(6, 103)
        Me.SPic4i.Name = "SPic4i"
        Me.SPic4i.Size = New System.Drawing.Size(17, 21)
        Me.SPic4i.TabIndex = 203
        Me.SPic4i.TabStop = False
        Me.SPic4i.Visible = False
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label150.Location = New System.Drawing.Point(24, 7)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(62, 12)
        Me.Label150.TabIndex = 192
        Me.Label150.Text = "Inventory No."
        Me.txtid2.Location = New System.Drawing.Point(25, 50)
        Me.txtid2.MaxLength = 8
        Me.txtid2.Name = "txtid2"
        Me.txtid2.ReadOnly = True
        Me.txtid2.Size = New System.Drawing.Size(68, 20)
        Me.txtid2.TabIndex = 7
        Me.txtid3.Location = New System.Drawing.Point(25, 76)
        Me.txtid3.MaxLength = 8
        Me.txtid3.Name = "txtid3"
        Me.txtid3.ReadOnly = True
        Me.txtid3.Size = New System.Drawing.Size(68, 20)
        Me.txtid3.TabIndex = 10
        Me.txtid4.Location = New System.Drawing.Point(25, 103)
        Me.txtid4.MaxLength = 8
        Me.txtid4.Name = "txtid4"
        Me.txtid4.ReadOnly = True
        Me.txtid4.Size = New System.Drawing.Size(68, 20)
        Me.txtid4.TabIndex = 13
        Me.SPic2i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic2i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic2i.Location = New System.Drawing.Point(6, 50)
        Me.SPic2i.Name = "SPic2i"
        Me.SPic2i.Size = New System.Drawing.Size(17, 21)
        Me.SPic2i.TabIndex = 201
        Me.SPic2i.TabStop = False
        Me.SPic2i.Visible = False
        Me.txtid5.Location = New System.Drawing.Point(25, 129)
        Me.txtid5.MaxLength = 8
        Me.txtid5.Name = "txtid5"
        Me.txtid5.ReadOnly = True
        Me.txtid5.Size = New System.Drawing.Size(68, 20)
        Me.txtid5.TabIndex = 16
        Me.txtid6.Location = New System.Drawing.Point(25, 155)
        Me.txtid6.MaxLength = 8
        Me.txtid6.Name = "txtid6"
        Me.txtid6.ReadOnly = True
        Me.txtid6.Size = New System.Drawing.Size(68, 20)
        Me.txtid6.TabIndex = 19
        Me.SPic1i.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic1i.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic1i.Location = New System.Drawing.Point(6, 25)
        Me.SPic1i.Name = "SPic1i"
        Me.SPic1i.Size = New System.Drawing.Size(17, 21)
        Me.SPic1i.TabIndex = 200
        Me.SPic1i.TabStop = False
        Me.SPic1i.Visible = False
        Me.txtid7.Location = New System.Drawing.Point(25, 181)
        Me.txtid7.MaxLength = 8
        Me.txtid7.Name = "txtid7"
        Me.txtid7.ReadOnly = True
        Me.txtid7.Size = New System.Drawing.Size(68, 20)
        Me.txtid7.TabIndex = 22
        Me.txtid8.Location = New System.Drawing.Point(25, 208)
        Me.txtid8.MaxLength = 8
        Me.txtid8.Name = "txtid8"
        Me.txtid8.ReadOnly = True
        Me.txtid8.Size = New System.Drawing.Size(68, 20)
        Me.txtid8.TabIndex = 25
        Me.MskComm.AllowPromptAsInput = False
        Me.MskComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MskComm.HidePromptOnLeave = True
        Me.MskComm.Location = New System.Drawing.Point(500, 13)
        Me.MskComm.Mask = "00"
        Me.MskComm.Name = "MskComm"
        Me.MskComm.Size = New System.Drawing.Size(24, 20)
        Me.MskComm.TabIndex = 109
        Me.MskComm.TabStop = False
        Me.MskComm.Text = "9"
        Me.MskComm.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.MskComm.Visible = False
        Me.Panelsentto.Controls.Add(Me.ChkFoneN8)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN7)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN6)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN5)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN4)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN3)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN2)
        Me.Panelsentto.Controls.Add(Me.ChkFoneN1)
        Me.Panelsentto.Controls.Add(Me.Label71)
        Me.Panelsentto.Location = New System.Drawing.Point(26, 33)
        Me.Panelsentto.Name = "Panelsentto"
        Me.Panelsentto.Size = New System.Drawing.Size(42, 229)
        Me.Panelsentto.TabIndex = 106
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label71.Location = New System.Drawing.Point(3, 7)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(38, 12)
        Me.Label71.TabIndex = 23
        Me.Label71.Text = "Send To"
        Me.lblresp.ForeColor = System.Drawing.Color.Black
        Me.lblresp.Location = New System.Drawing.Point(690, 17)
        Me.lblresp.Name = "lblresp"
        Me.lblresp.Size = New System.Drawing.Size(28, 17)
        Me.lblresp.TabIndex = 77
        Me.lblresp.Text = "OK"
        Me.lblresp.Visible = False
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label90.Location = New System.Drawing.Point(639, 17)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(48, 13)
        Me.Label90.TabIndex = 76
        Me.Label90.Text = "Modem :"
        Me.Panel5.Controls.Add(Me.Label83)
        Me.Panel5.Controls.Add(Me.Label77)
        Me.Panel5.Controls.Add(Me.Label84)
        Me.Panel5.Controls.Add(Me.Label79)
        Me.Panel5.Controls.Add(Me.Label78)
        Me.Panel5.Controls.Add(Me.Label72)
        Me.Panel5.Controls.Add(Me.Label82)
        Me.Panel5.Controls.Add(Me.Label81)
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(6, 27)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel5.Size = New System.Drawing.Size(18, 234)
        Me.Panel5.TabIndex = 107
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(3, 213)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(10, 15)
        Me.Label83.TabIndex = 36
        Me.Label83.Text = "8"
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(3, 188)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(10, 15)
        Me.Label77.TabIndex = 30
        Me.Label77.Text = "7"
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label84.Location = New System.Drawing.Point(-3, 13)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 12)
        Me.Label84.TabIndex = 24
        Me.Label84.Text = " No."
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(3, 162)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(10, 15)
        Me.Label79.TabIndex = 32
        Me.Label79.Text = "6"
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(3, 135)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(10, 15)
        Me.Label78.TabIndex = 31
        Me.Label78.Text = "5"
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(3, 33)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(10, 15)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "1"
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(3, 57)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(10, 15)
        Me.Label82.TabIndex = 35
        Me.Label82.Text = "2"
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(3, 83)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(10, 15)
        Me.Label81.TabIndex = 34
        Me.Label81.Text = "3"
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(3, 111)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(10, 15)
        Me.Label80.TabIndex = 33
        Me.Label80.Text = "4"
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.PanelPic)
        Me.Panel2.Controls.Add(Me.SPic8)
        Me.Panel2.Controls.Add(Me.SPic7)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Controls.Add(Me.Panelstatus)
        Me.Panel2.Controls.Add(Me.mskTel8v)
        Me.Panel2.Controls.Add(Me.mskTel1a)
        Me.Panel2.Controls.Add(Me.SPic5v)
        Me.Panel2.Controls.Add(Me.mskTel7v)
        Me.Panel2.Controls.Add(Me.SPic6)
        Me.Panel2.Controls.Add(Me.SPic4v)
        Me.Panel2.Controls.Add(Me.mskTel8)
        Me.Panel2.Controls.Add(Me.mskTel6v)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.SPic3v)
        Me.Panel2.Controls.Add(Me.SPic5)
        Me.Panel2.Controls.Add(Me.mskTel5v)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.SPic2v)
        Me.Panel2.Controls.Add(Me.mskTel7)
        Me.Panel2.Controls.Add(Me.mskTel4v)
        Me.Panel2.Controls.Add(Me.mskTel3v)
        Me.Panel2.Controls.Add(Me.SPic4)
        Me.Panel2.Controls.Add(Me.mskTel2v)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Label94)
        Me.Panel2.Controls.Add(Me.SPic1v)
        Me.Panel2.Controls.Add(Me.mskTel6)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.SPic3)
        Me.Panel2.Controls.Add(Me.Label75)
        Me.Panel2.Controls.Add(Me.mskTel5)
        Me.Panel2.Controls.Add(Me.SPic1)
        Me.Panel2.Controls.Add(Me.SPic2)
        Me.Panel2.Controls.Add(Me.mskTel2)
        Me.Panel2.Controls.Add(Me.mskTel4)
        Me.Panel2.Controls.Add(Me.mskTel3)
        Me.Panel2.Controls.Add(Me.mskTel1v)
        Me.Panel2.Controls.Add(Me.SPic6v)
        Me.Panel2.Controls.Add(Me.SPic7v)
        Me.Panel2.Controls.Add(Me.SPic8v)
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(135, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(773, 230)
        Me.Panel2.TabIndex = 81
        Me.Panel8.Controls.Add(Me.Label95)
        Me.Panel8.Controls.Add(Me.lblup8)
        Me.Panel8.Controls.Add(Me.lblup7)
        Me.Panel8.Controls.Add(Me.lblup6)
        Me.Panel8.Controls.Add(Me.lblup5)
        Me.Panel8.Controls.Add(Me.lblup4)
        Me.Panel8.Controls.Add(Me.lblup3)
        Me.Panel8.Controls.Add(Me.lblup2)
        Me.Panel8.Controls.Add(Me.lblup1)
        Me.Panel8.Location = New System.Drawing.Point(435, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(60, 226)
        Me.Panel8.TabIndex = 108
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label95.Location = New System.Drawing.Point(5, 5)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(55, 12)
        Me.Label95.TabIndex = 72
        Me.Label95.Text = "Last Update"
        Me.lblup8.AutoSize = True
        Me.lblup8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup8.Location = New System.Drawing.Point(4, 208)
        Me.lblup8.Name = "lblup8"
        Me.lblup8.Size = New System.Drawing.Size(53, 13)
        Me.lblup8.TabIndex = 92
        Me.lblup8.Text = "22/07/09"
        Me.lblup7.AutoSize = True
        Me.lblup7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup7.Location = New System.Drawing.Point(3, 181)
        Me.lblup7.Name = "lblup7"
        Me.lblup7.Size = New System.Drawing.Size(53, 13)
        Me.lblup7.TabIndex = 91
        Me.lblup7.Text = "22/07/09"
        Me.lblup6.AutoSize = True
        Me.lblup6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup6.Location = New System.Drawing.Point(3, 156)
        Me.lblup6.Name = "lblup6"
        Me.lblup6.Size = New System.Drawing.Size(53, 13)
        Me.lblup6.TabIndex = 90
        Me.lblup6.Text = "22/07/09"
        Me.lblup5.AutoSize = True
        Me.lblup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup5.Location = New System.Drawing.Point(3, 129)
        Me.lblup5.Name = "lblup5"
        Me.lblup5.Size = New System.Drawing.Size(53, 13)
        Me.lblup5.TabIndex = 89
        Me.lblup5.Text = "22/07/09"
        Me.lblup4.AutoSize = True
        Me.lblup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup4.Location = New System.Drawing.Point(3, 103)
        Me.lblup4.Name = "lblup4"
        Me.lblup4.Size = New System.Drawing.Size(53, 13)
        Me.lblup4.TabIndex = 88
        Me.lblup4.Text = "22/07/09"
        Me.lblup3.AutoSize = True
        Me.lblup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup3.Location = New System.Drawing.Point(3, 76)
        Me.lblup3.Name = "lblup3"
        Me.lblup3.Size = New System.Drawing.Size(53, 13)
        Me.lblup3.TabIndex = 87
        Me.lblup3.Text = "22/07/09"
        Me.lblup2.AutoSize = True
        Me.lblup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup2.Location = New System.Drawing.Point(3, 50)
        Me.lblup2.Name = "lblup2"
        Me.lblup2.Size = New System.Drawing.Size(53, 13)
        Me.lblup2.TabIndex = 86
        Me.lblup2.Text = "22/07/09"
        Me.lblup1.AutoSize = True
        Me.lblup1.BackColor = System.Drawing.SystemColors.Control
        Me.lblup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblup1.Location = New System.Drawing.Point(4, 25)
        Me.lblup1.Name = "lblup1"
        Me.lblup1.Size = New System.Drawing.Size(53, 13)
        Me.lblup1.TabIndex = 85
        Me.lblup1.Text = "22/07/09"
        Me.PanelPic.Controls.Add(Me.PicE8)
        Me.PanelPic.Controls.Add(Me.PicT8)
        Me.PanelPic.Controls.Add(Me.PicE7)
        Me.PanelPic.Controls.Add(Me.PicT7)
        Me.PanelPic.Controls.Add(Me.PicE1)
        Me.PanelPic.Controls.Add(Me.PicE6)
        Me.PanelPic.Controls.Add(Me.PicT6)
        Me.PanelPic.Controls.Add(Me.PicE5)
        Me.PanelPic.Controls.Add(Me.PicE4)
        Me.PanelPic.Controls.Add(Me.PicT5)
        Me.PanelPic.Controls.Add(Me.PicE3)
        Me.PanelPic.Controls.Add(Me.PicT4)
        Me.PanelPic.Controls.Add(Me.PicE2)
        Me.PanelPic.Controls.Add(Me.PicT3)
        Me.PanelPic.Controls.Add(Me.PicT2)
        Me.PanelPic.Controls.Add(Me.PicT1)
        Me.PanelPic.Location = New System.Drawing.Point(47, 6)
        Me.PanelPic.Name = "PanelPic"
        Me.PanelPic.Size = New System.Drawing.Size(47, 223)
        Me.PanelPic.TabIndex = 0
        Me.PicE8.Image = My.Resources.Resources.ConnectError
        Me.PicE8.Location = New System.Drawing.Point(7, 202)
        Me.PicE8.Name = "PicE8"
        Me.PicE8.Size = New System.Drawing.Size(31, 16)
        Me.PicE8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE8.TabIndex = 35
        Me.PicE8.TabStop = False
        Me.PicE8.Visible = False
        Me.PicT8.Image = My.Resources.Resources.ConnectOk
        Me.PicT8.Location = New System.Drawing.Point(7, 202)
        Me.PicT8.Name = "PicT8"
        Me.PicT8.Size = New System.Drawing.Size(31, 16)
        Me.PicT8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT8.TabIndex = 32
        Me.PicT8.TabStop = False
        Me.PicT8.Visible = False
        Me.PicE7.Image = My.Resources.Resources.ConnectError
        Me.PicE7.Location = New System.Drawing.Point(7, 174)
        Me.PicE7.Name = "PicE7"
        Me.PicE7.Size = New System.Drawing.Size(31, 16)
        Me.PicE7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE7.TabIndex = 34
        Me.PicE7.TabStop = False
        Me.PicE7.Visible = False
        Me.PicT7.Image = My.Resources.Resources.ConnectOk
        Me.PicT7.Location = New System.Drawing.Point(7, 174)
        Me.PicT7.Name = "PicT7"
        Me.PicT7.Size = New System.Drawing.Size(31, 16)
        Me.PicT7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT7.TabIndex = 31
        Me.PicT7.TabStop = False
        Me.PicT7.Visible = False
        Me.PicE6.Image = My.Resources.Resources.ConnectError
        Me.PicE6.Location = New System.Drawing.Point(7, 149)
        Me.PicE6.Name = "PicE6"
        Me.PicE6.Size = New System.Drawing.Size(31, 16)
        Me.PicE6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE6.TabIndex = 34
        Me.PicE6.TabStop = False
        Me.PicE6.Visible = False
        Me.PicT6.Image = My.Resources.Resources.ConnectOk
        Me.PicT6.Location = New System.Drawing.Point(7, 149)
        Me.PicT6.Name = "PicT6"
        Me.PicT6.Size = New System.Drawing.Size(31, 16)
        Me.PicT6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT6.TabIndex = 30
        Me.PicT6.TabStop = False
        Me.PicT6.Visible = False
        Me.PicE5.Image = My.Resources.Resources.ConnectError
        Me.PicE5.Location = New System.Drawing.Point(7, 122)
        Me.PicE5.Name = "PicE5"
        Me.PicE5.Size = New System.Drawing.Size(31, 16)
        Me.PicE5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE5.TabIndex = 34
        Me.PicE5.TabStop = False
        Me.PicE5.Visible = False
        Me.PicE4.Image = My.Resources.Resources.ConnectError
        Me.PicE4.Location = New System.Drawing.Point(7, 96)
        Me.PicE4.Name = "PicE4"
        Me.PicE4.Size = New System.Drawing.Size(31, 16)
        Me.PicE4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE4.TabIndex = 34
        Me.PicE4.TabStop = False
        Me.PicE4.Visible = False
        Me.PicT5.Image = My.Resources.Resources.ConnectOk
        Me.PicT5.Location = New System.Drawing.Point(7, 122)
        Me.PicT5.Name = "PicT5"
        Me.PicT5.Size = New System.Drawing.Size(31, 16)
        Me.PicT5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT5.TabIndex = 29
        Me.PicT5.TabStop = False
        Me.PicT5.Visible = False
        Me.PicE3.Image = My.Resources.Resources.ConnectError
        Me.PicE3.Location = New System.Drawing.Point(7, 70)
        Me.PicE3.Name = "PicE3"
        Me.PicE3.Size = New System.Drawing.Size(31, 16)
        Me.PicE3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE3.TabIndex = 34
        Me.PicE3.TabStop = False
        Me.PicE3.Visible = False
        Me.PicT4.Image = My.Resources.Resources.ConnectOk
        Me.PicT4.Location = New System.Drawing.Point(7, 96)
        Me.PicT4.Name = "PicT4"
        Me.PicT4.Size = New System.Drawing.Size(31, 16)
        Me.PicT4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT4.TabIndex = 28
        Me.PicT4.TabStop = False
        Me.PicT4.Visible = False
        Me.PicE2.Image = My.Resources.Resources.ConnectError
        Me.PicE2.Location = New System.Drawing.Point(7, 44)
        Me.PicE2.Name = "PicE2"
        Me.PicE2.Size = New System.Drawing.Size(31, 16)
        Me.PicE2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicE2.TabIndex = 33
        Me.PicE2.TabStop = False
        Me.PicE2.Visible = False
        Me.PicT3.Image = My.Resources.Resources.ConnectOk
        Me.PicT3.Location = New System.Drawing.Point(7, 71)
        Me.PicT3.Name = "PicT3"
        Me.PicT3.Size = New System.Drawing.Size(31, 16)
        Me.PicT3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT3.TabIndex = 27
        Me.PicT3.TabStop = False
        Me.PicT3.Visible = False
        Me.PicT2.Image = My.Resources.Resources.ConnectOk
        Me.PicT2.Location = New System.Drawing.Point(7, 44)
        Me.PicT2.Name = "PicT2"
        Me.PicT2.Size = New System.Drawing.Size(31, 15)
        Me.PicT2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT2.TabIndex = 26
        Me.PicT2.TabStop = False
        Me.PicT2.Visible = False
        Me.PicT1.Image = My.Resources.Resources.ConnectOk
        Me.PicT1.Location = New System.Drawing.Point(7, 19)
        Me.PicT1.Name = "PicT1"
        Me.PicT1.Size = New System.Drawing.Size(31, 16)
        Me.PicT1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicT1.TabIndex = 25
        Me.PicT1.TabStop = False
        Me.PicT1.Visible = False
        Me.SPic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic8.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic8.Location = New System.Drawing.Point(216, 207)
        Me.SPic8.Name = "SPic8"
        Me.SPic8.Size = New System.Drawing.Size(17, 21)
        Me.SPic8.TabIndex = 91
        Me.SPic8.TabStop = False
        Me.SPic8.Visible = False
        Me.SPic7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic7.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic7.Location = New System.Drawing.Point(216, 180)
        Me.SPic7.Name = "SPic7"
        Me.SPic7.Size = New System.Drawing.Size(17, 21)
        Me.SPic7.TabIndex = 91
        Me.SPic7.TabStop = False
        Me.SPic7.Visible = False
        Me.Panel14.Controls.Add(Me.btnDwload8)
        Me.Panel14.Controls.Add(Me.btnDwload7)
        Me.Panel14.Controls.Add(Me.btnDwload6)
        Me.Panel14.Controls.Add(Me.btnDwload5)
        Me.Panel14.Controls.Add(Me.btnDwload4)
        Me.Panel14.Controls.Add(Me.btnDwload3)
        Me.Panel14.Controls.Add(Me.btnDwload2)
        Me.Panel14.Controls.Add(Me.btnDwload1)
        Me.Panel14.Controls.Add(Me.Label85)
        Me.Panel14.Controls.Add(Me.btnIntero8)
        Me.Panel14.Controls.Add(Me.btnIntero7)
        Me.Panel14.Controls.Add(Me.btnIntero6)
        Me.Panel14.Controls.Add(Me.btnIntero5)
        Me.Panel14.Controls.Add(Me.btnIntero4)
        Me.Panel14.Controls.Add(Me.btnIntero3)
        Me.Panel14.Controls.Add(Me.btnIntero2)
        Me.Panel14.Controls.Add(Me.btnIntero1)
        Me.Panel14.Location = New System.Drawing.Point(662, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(101, 225)
        Me.Panel14.TabIndex = 125
        Me.Panelstatus.Controls.Add(Me.Label76)
        Me.Panelstatus.Controls.Add(Me.lblStatus2)
        Me.Panelstatus.Controls.Add(Me.lblStatus3)
        Me.Panelstatus.Controls.Add(Me.lblStatus4)
        Me.Panelstatus.Controls.Add(Me.lblStatus5)
        Me.Panelstatus.Controls.Add(Me.lblStatus6)
        Me.Panelstatus.Controls.Add(Me.lblStatus7)
        Me.Panelstatus.Controls.Add(Me.lblStatus8)
        Me.Panelstatus.Controls.Add(Me.lblStatus1)
        Me.Panelstatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panelstatus.Location = New System.Drawing.Point(95, 3)
        Me.Panelstatus.Name = "Panelstatus"
        Me.Panelstatus.Size = New System.Drawing.Size(117, 228)
        Me.Panelstatus.TabIndex = 116
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label76.Location = New System.Drawing.Point(3, 4)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(32, 12)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "Status"
        Me.lblStatus2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus2.Location = New System.Drawing.Point(1, 50)
        Me.lblStatus2.Name = "lblStatus2"
        Me.lblStatus2.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus2.TabIndex = 38
        Me.lblStatus2.Text = "Not Selected"
        Me.lblStatus3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus3.Location = New System.Drawing.Point(1, 76)
        Me.lblStatus3.Name = "lblStatus3"
        Me.lblStatus3.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus3.TabIndex = 39
        Me.lblStatus3.Text = "Not Selected"
        Me.lblStatus4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus4.Location = New System.Drawing.Point(1, 102)
        Me.lblStatus4.Name = "lblStatus4"
        Me.lblStatus4.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus4.TabIndex = 40
        Me.lblStatus4.Text = "Not Selected"
        Me.lblStatus5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus5.Location = New System.Drawing.Point(1, 129)
        Me.lblStatus5.Name = "lblStatus5"
        Me.lblStatus5.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus5.TabIndex = 41
        Me.lblStatus5.Text = "Not Selected"
        Me.lblStatus6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus6.Location = New System.Drawing.Point(1, 155)
        Me.lblStatus6.Name = "lblStatus6"
        Me.lblStatus6.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus6.TabIndex = 42
        Me.lblStatus6.Text = "Not Selected"
        Me.lblStatus7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus7.Location = New System.Drawing.Point(1, 181)
        Me.lblStatus7.Name = "lblStatus7"
        Me.lblStatus7.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus7.TabIndex = 43
        Me.lblStatus7.Text = "Not Selected"
        Me.lblStatus8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus8.Location = New System.Drawing.Point(1, 207)
        Me.lblStatus8.Name = "lblStatus8"
        Me.lblStatus8.Size = New System.Drawing.Size(101, 13)
        Me.lblStatus8.TabIndex = 44
        Me.lblStatus8.Text = "Not Selected"
        Me.lblStatus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus1.Location = New System.Drawing.Point(1, 25)
        Me.lblStatus1.Name = "lblStatus1"
        Me.lblStatus1.Size = New System.Drawing.Size(99, 13)
        Me.lblStatus1.TabIndex = 37
        Me.lblStatus1.Text = "Not Selected"
        Me.SPic5v.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic5v.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic5v.Location = New System.Drawing.Point(95, 128)
        Me.SPic5v.Name = "SPic5v"
        Me.SPic5v.Size = New System.Drawing.Size(17, 21)
        Me.SPic5v.TabIndex = 91
        Me.SPic5v.TabStop = False
        Me.SPic5v.Visible = False
        Me.SPic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic6.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic6.Location = New System.Drawing.Point(216, 154)
        Me.SPic6.Name = "SPic6"
        Me.SPic6.Size = New System.Drawing.Size(17, 21)
        Me.SPic6.TabIndex = 91
        Me.SPic6.TabStop = False
        Me.SPic6.Visible = False
        Me.SPic4v.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic4v.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic4v.Location = New System.Drawing.Point(95, 101)
        Me.SPic4v.Name = "SPic4v"
        Me.SPic4v.Size = New System.Drawing.Size(17, 21)
        Me.SPic4v.TabIndex = 91
        Me.SPic4v.TabStop = False
        Me.SPic4v.Visible = False
        Me.Panel9.Controls.Add(Me.lblfn8)
        Me.Panel9.Controls.Add(Me.lblfn7)
        Me.Panel9.Controls.Add(Me.lblfn6)
        Me.Panel9.Controls.Add(Me.lblfn5)
        Me.Panel9.Controls.Add(Me.lblfn3)
        Me.Panel9.Controls.Add(Me.lblfn4)
        Me.Panel9.Controls.Add(Me.lblfn2)
        Me.Panel9.Controls.Add(Me.lblfn1)
        Me.Panel9.Controls.Add(Me.Label96)
        Me.Panel9.Location = New System.Drawing.Point(496, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(94, 226)
        Me.Panel9.TabIndex = 109
        Me.lblfn8.AutoSize = True
        Me.lblfn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn8.Location = New System.Drawing.Point(3, 209)
        Me.lblfn8.Name = "lblfn8"
        Me.lblfn8.Size = New System.Drawing.Size(75, 13)
        Me.lblfn8.TabIndex = 99
        Me.lblfn8.Text = "Developments"
        Me.lblfn7.AutoSize = True
        Me.lblfn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn7.Location = New System.Drawing.Point(3, 182)
        Me.lblfn7.Name = "lblfn7"
        Me.lblfn7.Size = New System.Drawing.Size(75, 13)
        Me.lblfn7.TabIndex = 98
        Me.lblfn7.Text = "Developments"
        Me.lblfn6.AutoSize = True
        Me.lblfn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn6.Location = New System.Drawing.Point(3, 156)
        Me.lblfn6.Name = "lblfn6"
        Me.lblfn6.Size = New System.Drawing.Size(75, 13)
        Me.lblfn6.TabIndex = 97
        Me.lblfn6.Text = "Developments"
        Me.lblfn5.AutoSize = True
        Me.lblfn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn5.Location = New System.Drawing.Point(3, 128)
        Me.lblfn5.Name = "lblfn5"
        Me.lblfn5.Size = New System.Drawing.Size(75, 13)
        Me.lblfn5.TabIndex = 96
        Me.lblfn5.Text = "Developments"
        Me.lblfn3.AutoSize = True
        Me.lblfn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn3.Location = New System.Drawing.Point(3, 76)
        Me.lblfn3.Name = "lblfn3"
        Me.lblfn3.Size = New System.Drawing.Size(75, 13)
        Me.lblfn3.TabIndex = 95
        Me.lblfn3.Text = "Developments"
        Me.lblfn4.AutoSize = True
        Me.lblfn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn4.Location = New System.Drawing.Point(3, 103)
        Me.lblfn4.Name = "lblfn4"
        Me.lblfn4.Size = New System.Drawing.Size(75, 13)
        Me.lblfn4.TabIndex = 94
        Me.lblfn4.Text = "Developments"
        Me.lblfn2.AutoSize = True
        Me.lblfn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn2.Location = New System.Drawing.Point(3, 50)
        Me.lblfn2.Name = "lblfn2"
        Me.lblfn2.Size = New System.Drawing.Size(75, 13)
        Me.lblfn2.TabIndex = 93
        Me.lblfn2.Text = "Developments"
        Me.lblfn1.AutoSize = True
        Me.lblfn1.BackColor = System.Drawing.SystemColors.Control
        Me.lblfn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfn1.Location = New System.Drawing.Point(3, 25)
        Me.lblfn1.Name = "lblfn1"
        Me.lblfn1.Size = New System.Drawing.Size(88, 13)
        Me.lblfn1.TabIndex = 92
        Me.lblfn1.Text = "DEVELOPMENT"
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label96.Location = New System.Drawing.Point(4, 5)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(43, 12)
        Me.Label96.TabIndex = 73
        Me.Label96.Text = "Filename"
        Me.SPic3v.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic3v.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic3v.Location = New System.Drawing.Point(95, 75)
        Me.SPic3v.Name = "SPic3v"
        Me.SPic3v.Size = New System.Drawing.Size(17, 21)
        Me.SPic3v.TabIndex = 92
        Me.SPic3v.TabStop = False
        Me.SPic3v.Visible = False
        Me.SPic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic5.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic5.Location = New System.Drawing.Point(216, 128)
        Me.SPic5.Name = "SPic5"
        Me.SPic5.Size = New System.Drawing.Size(17, 21)
        Me.SPic5.TabIndex = 91
        Me.SPic5.TabStop = False
        Me.SPic5.Visible = False
        Me.Panel10.Controls.Add(Me.lblexp8)
        Me.Panel10.Controls.Add(Me.lblexp7)
        Me.Panel10.Controls.Add(Me.lblexp6)
        Me.Panel10.Controls.Add(Me.lblexp5)
        Me.Panel10.Controls.Add(Me.lblexp4)
        Me.Panel10.Controls.Add(Me.lblexp3)
        Me.Panel10.Controls.Add(Me.lblexp2)
        Me.Panel10.Controls.Add(Me.lblexp1)
        Me.Panel10.Controls.Add(Me.Label127)
        Me.Panel10.Location = New System.Drawing.Point(592, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(65, 228)
        Me.Panel10.TabIndex = 110
        Me.lblexp8.AutoSize = True
        Me.lblexp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp8.Location = New System.Drawing.Point(7, 208)
        Me.lblexp8.Name = "lblexp8"
        Me.lblexp8.Size = New System.Drawing.Size(53, 13)
        Me.lblexp8.TabIndex = 106
        Me.lblexp8.Text = "22/07/09"
        Me.lblexp7.AutoSize = True
        Me.lblexp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp7.Location = New System.Drawing.Point(7, 182)
        Me.lblexp7.Name = "lblexp7"
        Me.lblexp7.Size = New System.Drawing.Size(53, 13)
        Me.lblexp7.TabIndex = 105
        Me.lblexp7.Text = "22/07/09"
        Me.lblexp6.AutoSize = True
        Me.lblexp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp6.Location = New System.Drawing.Point(7, 156)
        Me.lblexp6.Name = "lblexp6"
        Me.lblexp6.Size = New System.Drawing.Size(53, 13)
        Me.lblexp6.TabIndex = 104
        Me.lblexp6.Text = "22/07/09"
        Me.lblexp5.AutoSize = True
        Me.lblexp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp5.Location = New System.Drawing.Point(8, 129)
        Me.lblexp5.Name = "lblexp5"
        Me.lblexp5.Size = New System.Drawing.Size(53, 13)
        Me.lblexp5.TabIndex = 103
        Me.lblexp5.Text = "22/07/09"
        Me.lblexp4.AutoSize = True
        Me.lblexp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp4.Location = New System.Drawing.Point(8, 103)
        Me.lblexp4.Name = "lblexp4"
        Me.lblexp4.Size = New System.Drawing.Size(53, 13)
        Me.lblexp4.TabIndex = 102
        Me.lblexp4.Text = "22/07/09"
        Me.lblexp3.AutoSize = True
        Me.lblexp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp3.Location = New System.Drawing.Point(8, 76)
        Me.lblexp3.Name = "lblexp3"
        Me.lblexp3.Size = New System.Drawing.Size(53, 13)
        Me.lblexp3.TabIndex = 101
        Me.lblexp3.Text = "22/07/09"
        Me.lblexp2.AutoSize = True
        Me.lblexp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp2.Location = New System.Drawing.Point(7, 49)
        Me.lblexp2.Name = "lblexp2"
        Me.lblexp2.Size = New System.Drawing.Size(53, 13)
        Me.lblexp2.TabIndex = 100
        Me.lblexp2.Text = "22/07/09"
        Me.lblexp1.AutoSize = True
        Me.lblexp1.BackColor = System.Drawing.SystemColors.Control
        Me.lblexp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexp1.Location = New System.Drawing.Point(7, 24)
        Me.lblexp1.Name = "lblexp1"
        Me.lblexp1.Size = New System.Drawing.Size(53, 13)
        Me.lblexp1.TabIndex = 99
        Me.lblexp1.Text = "22/07/09"
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label127.Location = New System.Drawing.Point(8, 4)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(53, 12)
        Me.Label127.TabIndex = 74
        Me.Label127.Text = "Expiry Date"
        Me.SPic2v.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic2v.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic2v.Location = New System.Drawing.Point(95, 49)
        Me.SPic2v.Name = "SPic2v"
        Me.SPic2v.Size = New System.Drawing.Size(17, 21)
        Me.SPic2v.TabIndex = 91
        Me.SPic2v.TabStop = False
        Me.SPic2v.Visible = False
        Me.SPic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SPic4.Image = My.Resources.Resources.RightArrow2HS
        Me.SPic4.Location = New System.Drawing.Point(216, 101)
        Me.SPic4.Name = "SPic4"
        Me.SPic4.Size = New System.Drawing.Size(17, 21)
        Me.SPic4.TabIndex = 91
        Me.SPic4.TabStop = False
        Me.SPic4.Visible = False
        Me.Panel7.Controls.Add(Me.lblser8)
        Me.Panel7.Controls.Add(Me.lblser1)
        Me.Panel7.Controls.Add(Me.lblser7)
        Me.Panel7.Controls.Add(Me.Label74)
        Me.Panel7.Controls.Add(Me.lblser6)
        Me.Panel7.Controls.Add(Me.lblser2)
        Me.Panel7.Controls.Add(Me.lblser5)
        Me.Panel7.Controls.Add(Me.lblser3)
        Me.Panel7.Controls.Add(Me.lblser4)
        Me.Panel7.Location = New System.Drawing.Point(344, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(77, 225)
        Me.Panel7.TabIndex = 107
        Me.lblser8.AutoSize = True
        Me.lblser8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblser8.Location = New System.Drawing.Point(5, 207)
        Me.lblser8.Name = "lblser8"
        Me.lblser8.Size = New System.Drawing.Size(55, 13)
        Me.lblser8.TabIndex = 107
        Me.lblser8.Text = "66776688"
        Me.lblser1.AutoSize = True
        Me.lblser1.BackColor = System.Drawing.SystemColors.Control
        Me.lblser1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblser1.Location = New System.Drawing.Point(5, 24)
        Me.lblser1.Name = "lblser1"
        Me.lblser1.Size = New System.Drawing.Size(55, 13)
        Me.lblser1.TabIndex = 106
        Me.lblser1.Text = "66776688"
        Me.lblser7.AutoSize = True
        Me.lblser7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblser7.Location = New System.Drawing.Point(5, 181)
        Me.lblser7.Name = "lblser7"
    End Sub

End Class
