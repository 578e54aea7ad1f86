Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class mainWindow
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart9()
		Plegend3.Controls.Add(Label119)
		Plegend3.Controls.Add(Label120)
		Plegend3.Controls.Add(Label121)
		Plegend3.Controls.Add(Label122)
		Plegend3.Controls.Add(Label123)
		Plegend3.Controls.Add(Label124)
		Plegend3.Controls.Add(Label125)
		Plegend3.Controls.Add(Label126)
		Plegend3.Controls.Add(Label128)
		Plegend3.Controls.Add(lbl29)
		Plegend3.Controls.Add(lbl26)
		Plegend3.Controls.Add(lbl27)
		Plegend3.Controls.Add(lbl28)
		Plegend3.Controls.Add(lbl25)
		Plegend3.Controls.Add(lbl24)
		Plegend3.Controls.Add(lbl23)
		Plegend3.Controls.Add(lbl21)
		Plegend3.Controls.Add(lbl20)
		Plegend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Plegend3.ForeColor = System.Drawing.Color.Yellow
		Plegend3.Location = New System.Drawing.Point(10, 84)
		Plegend3.Name = "Plegend3"
		Plegend3.Size = New System.Drawing.Size(275, 35)
		Plegend3.TabIndex = 442
		Plegend3.Visible = False
		lbl22.AutoSize = True
		lbl22.ForeColor = System.Drawing.SystemColors.ControlText
		lbl22.Location = New System.Drawing.Point(71, 3)
		lbl22.Name = "lbl22"
		lbl22.Size = New System.Drawing.Size(34, 13)
		lbl22.TabIndex = 2
		lbl22.Text = "00:00"
		Label118.AutoSize = True
		Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label118.ForeColor = System.Drawing.Color.Gold
		Label118.Location = New System.Drawing.Point(211, 17)
		Label118.Name = "Label118"
		Label118.Size = New System.Drawing.Size(19, 12)
		Label118.TabIndex = 19
		Label118.Text = "off:"
		Label119.AutoSize = True
		Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label119.ForeColor = System.Drawing.Color.Gold
		Label119.Location = New System.Drawing.Point(211, 2)
		Label119.Name = "Label119"
		Label119.Size = New System.Drawing.Size(18, 12)
		Label119.TabIndex = 18
		Label119.Text = "on:"
		Label120.AutoSize = True
		Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label120.ForeColor = System.Drawing.Color.Gold
		Label120.Location = New System.Drawing.Point(155, 17)
		Label120.Name = "Label120"
		Label120.Size = New System.Drawing.Size(19, 12)
		Label120.TabIndex = 17
		Label120.Text = "off:"
		Label121.AutoSize = True
		Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label121.ForeColor = System.Drawing.Color.Gold
		Label121.Location = New System.Drawing.Point(156, 2)
		Label121.Name = "Label121"
		Label121.Size = New System.Drawing.Size(18, 12)
		Label121.TabIndex = 16
		Label121.Text = "on:"
		Label122.AutoSize = True
		Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label122.ForeColor = System.Drawing.Color.Gold
		Label122.Location = New System.Drawing.Point(105, 17)
		Label122.Name = "Label122"
		Label122.Size = New System.Drawing.Size(19, 12)
		Label122.TabIndex = 15
		Label122.Text = "off:"
		Label123.AutoSize = True
		Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label123.ForeColor = System.Drawing.Color.Gold
		Label123.Location = New System.Drawing.Point(106, 2)
		Label123.Name = "Label123"
		Label123.Size = New System.Drawing.Size(18, 12)
		Label123.TabIndex = 14
		Label123.Text = "on:"
		Label124.AutoSize = True
		Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label124.ForeColor = System.Drawing.Color.Gold
		Label124.Location = New System.Drawing.Point(56, 17)
		Label124.Name = "Label124"
		Label124.Size = New System.Drawing.Size(19, 12)
		Label124.TabIndex = 13
		Label124.Text = "off:"
		Label125.AutoSize = True
		Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label125.ForeColor = System.Drawing.Color.Gold
		Label125.Location = New System.Drawing.Point(56, 2)
		Label125.Name = "Label125"
		Label125.Size = New System.Drawing.Size(18, 12)
		Label125.TabIndex = 12
		Label125.Text = "on:"
		Label126.AutoSize = True
		Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label126.ForeColor = System.Drawing.Color.Gold
		Label126.Location = New System.Drawing.Point(3, 18)
		Label126.Name = "Label126"
		Label126.Size = New System.Drawing.Size(19, 12)
		Label126.TabIndex = 11
		Label126.Text = "off:"
		Label128.AutoSize = True
		Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label128.ForeColor = System.Drawing.Color.Gold
		Label128.Location = New System.Drawing.Point(3, 2)
		Label128.Name = "Label128"
		Label128.Size = New System.Drawing.Size(18, 12)
		Label128.TabIndex = 10
		Label128.Text = "on:"
		lbl29.AutoSize = True
		lbl29.ForeColor = System.Drawing.SystemColors.ControlText
		lbl29.Location = New System.Drawing.Point(227, 18)
		lbl29.Name = "lbl29"
		lbl29.Size = New System.Drawing.Size(34, 13)
		lbl29.TabIndex = 9
		lbl29.Text = "00:00"
		lbl26.AutoSize = True
		lbl26.ForeColor = System.Drawing.SystemColors.ControlText
		lbl26.Location = New System.Drawing.Point(174, 3)
		lbl26.Name = "lbl26"
		lbl26.Size = New System.Drawing.Size(34, 13)
		lbl26.TabIndex = 8
		lbl26.Text = "00:00"
		lbl27.AutoSize = True
		lbl27.ForeColor = System.Drawing.SystemColors.ControlText
		lbl27.Location = New System.Drawing.Point(174, 17)
		lbl27.Name = "lbl27"
		lbl27.Size = New System.Drawing.Size(34, 13)
		lbl27.TabIndex = 7
		lbl27.Text = "00:00"
		lbl28.AutoSize = True
		lbl28.ForeColor = System.Drawing.SystemColors.ControlText
		lbl28.Location = New System.Drawing.Point(227, 3)
		lbl28.Name = "lbl28"
		lbl28.Size = New System.Drawing.Size(34, 13)
		lbl28.TabIndex = 6
		lbl28.Text = "00:00"
		lbl25.AutoSize = True
		lbl25.ForeColor = System.Drawing.SystemColors.ControlText
		lbl25.Location = New System.Drawing.Point(122, 18)
		lbl25.Name = "lbl25"
		lbl25.Size = New System.Drawing.Size(34, 13)
		lbl25.TabIndex = 5
		lbl25.Text = "00:00"
		lbl24.AutoSize = True
		lbl24.ForeColor = System.Drawing.SystemColors.ControlText
		lbl24.Location = New System.Drawing.Point(122, 3)
		lbl24.Name = "lbl24"
		lbl24.Size = New System.Drawing.Size(34, 13)
		lbl24.TabIndex = 4
		lbl24.Text = "00:00"
		lbl23.AutoSize = True
		lbl23.ForeColor = System.Drawing.SystemColors.ControlText
		lbl23.Location = New System.Drawing.Point(71, 18)
		lbl23.Name = "lbl23"
		lbl23.Size = New System.Drawing.Size(34, 13)
		lbl23.TabIndex = 3
		lbl23.Text = "00:00"
		lbl21.AutoSize = True
		lbl21.ForeColor = System.Drawing.SystemColors.ControlText
		lbl21.Location = New System.Drawing.Point(22, 18)
		lbl21.Name = "lbl21"
		lbl21.Size = New System.Drawing.Size(34, 13)
		lbl21.TabIndex = 1
		lbl21.Text = "00:00"
		lbl20.AutoSize = True
		lbl20.ForeColor = System.Drawing.SystemColors.ControlText
		lbl20.Location = New System.Drawing.Point(22, 3)
		lbl20.Name = "lbl20"
		lbl20.Size = New System.Drawing.Size(34, 13)
		lbl20.TabIndex = 0
		lbl20.Text = "00:00"
		Plegend1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Plegend1.Controls.Add(lbl02)
		Plegend1.Controls.Add(Label116)
		Plegend1.Controls.Add(Label115)
		Plegend1.Controls.Add(Label114)
		Plegend1.Controls.Add(Label113)
		Plegend1.Controls.Add(Label112)
		Plegend1.Controls.Add(Label111)
		Plegend1.Controls.Add(Label110)
		Plegend1.Controls.Add(Label109)
		Plegend1.Controls.Add(Label108)
		Plegend1.Controls.Add(Label107)
		Plegend1.Controls.Add(lbl09)
		Plegend1.Controls.Add(lbl06)
		Plegend1.Controls.Add(lbl07)
		Plegend1.Controls.Add(lbl08)
		Plegend1.Controls.Add(lbl05)
		Plegend1.Controls.Add(lbl04)
		Plegend1.Controls.Add(lbl03)
		Plegend1.Controls.Add(lbl01)
		Plegend1.Controls.Add(lbl00)
		Plegend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Plegend1.ForeColor = System.Drawing.Color.Red
		Plegend1.Location = New System.Drawing.Point(10, 13)
		Plegend1.Name = "Plegend1"
		Plegend1.Size = New System.Drawing.Size(275, 35)
		Plegend1.TabIndex = 440
		Plegend1.Visible = False
		lbl02.AutoSize = True
		lbl02.ForeColor = System.Drawing.SystemColors.ControlText
		lbl02.Location = New System.Drawing.Point(71, 3)
		lbl02.Name = "lbl02"
		lbl02.Size = New System.Drawing.Size(34, 13)
		lbl02.TabIndex = 2
		lbl02.Text = "00:00"
		Label116.AutoSize = True
		Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label116.Location = New System.Drawing.Point(211, 17)
		Label116.Name = "Label116"
		Label116.Size = New System.Drawing.Size(19, 12)
		Label116.TabIndex = 19
		Label116.Text = "off:"
		Label115.AutoSize = True
		Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label115.Location = New System.Drawing.Point(211, 2)
		Label115.Name = "Label115"
		Label115.Size = New System.Drawing.Size(18, 12)
		Label115.TabIndex = 18
		Label115.Text = "on:"
		Label114.AutoSize = True
		Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label114.Location = New System.Drawing.Point(155, 17)
		Label114.Name = "Label114"
		Label114.Size = New System.Drawing.Size(19, 12)
		Label114.TabIndex = 17
		Label114.Text = "off:"
		Label113.AutoSize = True
		Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label113.Location = New System.Drawing.Point(156, 2)
		Label113.Name = "Label113"
		Label113.Size = New System.Drawing.Size(18, 12)
		Label113.TabIndex = 16
		Label113.Text = "on:"
		Label112.AutoSize = True
		Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label112.Location = New System.Drawing.Point(105, 17)
		Label112.Name = "Label112"
		Label112.Size = New System.Drawing.Size(19, 12)
		Label112.TabIndex = 15
		Label112.Text = "off:"
		Label111.AutoSize = True
		Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label111.Location = New System.Drawing.Point(106, 2)
		Label111.Name = "Label111"
		Label111.Size = New System.Drawing.Size(18, 12)
		Label111.TabIndex = 14
		Label111.Text = "on:"
		Label110.AutoSize = True
		Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label110.Location = New System.Drawing.Point(56, 17)
		Label110.Name = "Label110"
		Label110.Size = New System.Drawing.Size(19, 12)
		Label110.TabIndex = 13
		Label110.Text = "off:"
		Label109.AutoSize = True
		Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label109.Location = New System.Drawing.Point(56, 2)
		Label109.Name = "Label109"
		Label109.Size = New System.Drawing.Size(18, 12)
		Label109.TabIndex = 12
		Label109.Text = "on:"
		Label108.AutoSize = True
		Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label108.Location = New System.Drawing.Point(3, 18)
		Label108.Name = "Label108"
		Label108.Size = New System.Drawing.Size(19, 12)
		Label108.TabIndex = 11
		Label108.Text = "off:"
		Label107.AutoSize = True
		Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label107.Location = New System.Drawing.Point(3, 2)
		Label107.Name = "Label107"
		Label107.Size = New System.Drawing.Size(18, 12)
		Label107.TabIndex = 10
		Label107.Text = "on:"
		lbl09.AutoSize = True
		lbl09.ForeColor = System.Drawing.SystemColors.ControlText
		lbl09.Location = New System.Drawing.Point(227, 18)
		lbl09.Name = "lbl09"
		lbl09.Size = New System.Drawing.Size(34, 13)
		lbl09.TabIndex = 9
		lbl09.Text = "00:00"
		lbl06.AutoSize = True
		lbl06.ForeColor = System.Drawing.SystemColors.ControlText
		lbl06.Location = New System.Drawing.Point(174, 3)
		lbl06.Name = "lbl06"
		lbl06.Size = New System.Drawing.Size(34, 13)
		lbl06.TabIndex = 8
		lbl06.Text = "00:00"
		lbl07.AutoSize = True
		lbl07.ForeColor = System.Drawing.SystemColors.ControlText
		lbl07.Location = New System.Drawing.Point(174, 17)
		lbl07.Name = "lbl07"
		lbl07.Size = New System.Drawing.Size(34, 13)
		lbl07.TabIndex = 7
		lbl07.Text = "00:00"
		lbl08.AutoSize = True
		lbl08.ForeColor = System.Drawing.SystemColors.ControlText
		lbl08.Location = New System.Drawing.Point(227, 3)
		lbl08.Name = "lbl08"
		lbl08.Size = New System.Drawing.Size(34, 13)
		lbl08.TabIndex = 6
		lbl08.Text = "00:00"
		lbl05.AutoSize = True
		lbl05.ForeColor = System.Drawing.SystemColors.ControlText
		lbl05.Location = New System.Drawing.Point(122, 18)
		lbl05.Name = "lbl05"
		lbl05.Size = New System.Drawing.Size(34, 13)
		lbl05.TabIndex = 5
		lbl05.Text = "00:00"
		lbl04.AutoSize = True
		lbl04.ForeColor = System.Drawing.SystemColors.ControlText
		lbl04.Location = New System.Drawing.Point(122, 3)
		lbl04.Name = "lbl04"
		lbl04.Size = New System.Drawing.Size(34, 13)
		lbl04.TabIndex = 4
		lbl04.Text = "00:00"
		lbl03.AutoSize = True
		lbl03.ForeColor = System.Drawing.SystemColors.ControlText
		lbl03.Location = New System.Drawing.Point(71, 18)
		lbl03.Name = "lbl03"
		lbl03.Size = New System.Drawing.Size(34, 13)
		lbl03.TabIndex = 3
		lbl03.Text = "00:00"
		lbl01.AutoSize = True
		lbl01.ForeColor = System.Drawing.SystemColors.ControlText
		lbl01.Location = New System.Drawing.Point(22, 18)
		lbl01.Name = "lbl01"
		lbl01.Size = New System.Drawing.Size(34, 13)
		lbl01.TabIndex = 1
		lbl01.Text = "00:00"
		lbl00.AutoSize = True
		lbl00.ForeColor = System.Drawing.SystemColors.ControlText
		lbl00.Location = New System.Drawing.Point(22, 3)
		lbl00.Name = "lbl00"
		lbl00.Size = New System.Drawing.Size(34, 13)
		lbl00.TabIndex = 0
		lbl00.Text = "00:00"
		Plegend6.BackColor = System.Drawing.SystemColors.ControlLightLight
		Plegend6.Controls.Add(lbl52)
		Plegend6.Controls.Add(Label160)
		Plegend6.Controls.Add(Label161)
		Plegend6.Controls.Add(Label162)
		Plegend6.Controls.Add(Label163)
		Plegend6.Controls.Add(Label164)
		Plegend6.Controls.Add(Label165)
		Plegend6.Controls.Add(Label166)
		Plegend6.Controls.Add(Label167)
		Plegend6.Controls.Add(Label168)
		Plegend6.Controls.Add(Label169)
		Plegend6.Controls.Add(lbl59)
		Plegend6.Controls.Add(lbl56)
		Plegend6.Controls.Add(lbl57)
		Plegend6.Controls.Add(lbl58)
		Plegend6.Controls.Add(lbl55)
		Plegend6.Controls.Add(lbl54)
		Plegend6.Controls.Add(lbl53)
		Plegend6.Controls.Add(lbl51)
		Plegend6.Controls.Add(lbl50)
		Plegend6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Plegend6.Location = New System.Drawing.Point(173, 51)
		Plegend6.Name = "Plegend6"
		Plegend6.Size = New System.Drawing.Size(275, 32)
		Plegend6.TabIndex = 445
		Plegend6.Visible = False
		lbl52.AutoSize = True
		lbl52.ForeColor = System.Drawing.SystemColors.ControlText
		lbl52.Location = New System.Drawing.Point(71, 3)
		lbl52.Name = "lbl52"
		lbl52.Size = New System.Drawing.Size(34, 13)
		lbl52.TabIndex = 2
		lbl52.Text = "00:00"
		Label160.AutoSize = True
		Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label160.ForeColor = System.Drawing.Color.Orange
		Label160.Location = New System.Drawing.Point(211, 17)
		Label160.Name = "Label160"
		Label160.Size = New System.Drawing.Size(19, 12)
		Label160.TabIndex = 19
		Label160.Text = "off:"
		Label161.AutoSize = True
		Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label161.ForeColor = System.Drawing.Color.Orange
		Label161.Location = New System.Drawing.Point(211, 2)
		Label161.Name = "Label161"
		Label161.Size = New System.Drawing.Size(18, 12)
		Label161.TabIndex = 18
		Label161.Text = "on:"
		Label162.AutoSize = True
		Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label162.ForeColor = System.Drawing.Color.Orange
		Label162.Location = New System.Drawing.Point(155, 17)
		Label162.Name = "Label162"
		Label162.Size = New System.Drawing.Size(19, 12)
		Label162.TabIndex = 17
		Label162.Text = "off:"
		Label163.AutoSize = True
		Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label163.ForeColor = System.Drawing.Color.Orange
		Label163.Location = New System.Drawing.Point(156, 2)
		Label163.Name = "Label163"
		Label163.Size = New System.Drawing.Size(18, 12)
		Label163.TabIndex = 16
		Label163.Text = "on:"
		Label164.AutoSize = True
		Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label164.ForeColor = System.Drawing.Color.Orange
		Label164.Location = New System.Drawing.Point(105, 17)
		Label164.Name = "Label164"
		Label164.Size = New System.Drawing.Size(19, 12)
		Label164.TabIndex = 15
		Label164.Text = "off:"
		Label165.AutoSize = True
		Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label165.ForeColor = System.Drawing.Color.Orange
		Label165.Location = New System.Drawing.Point(106, 2)
		Label165.Name = "Label165"
		Label165.Size = New System.Drawing.Size(18, 12)
		Label165.TabIndex = 14
		Label165.Text = "on:"
		Label166.AutoSize = True
		Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label166.ForeColor = System.Drawing.Color.Orange
		Label166.Location = New System.Drawing.Point(56, 17)
		Label166.Name = "Label166"
		Label166.Size = New System.Drawing.Size(19, 12)
		Label166.TabIndex = 13
		Label166.Text = "off:"
		Label167.AutoSize = True
		Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label167.ForeColor = System.Drawing.Color.Orange
		Label167.Location = New System.Drawing.Point(56, 2)
		Label167.Name = "Label167"
		Label167.Size = New System.Drawing.Size(18, 12)
		Label167.TabIndex = 12
		Label167.Text = "on:"
		Label168.AutoSize = True
		Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label168.ForeColor = System.Drawing.Color.Orange
		Label168.Location = New System.Drawing.Point(3, 18)
		Label168.Name = "Label168"
		Label168.Size = New System.Drawing.Size(19, 12)
		Label168.TabIndex = 11
		Label168.Text = "off:"
		Label169.AutoSize = True
		Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label169.ForeColor = System.Drawing.Color.Orange
		Label169.Location = New System.Drawing.Point(3, 2)
		Label169.Name = "Label169"
		Label169.Size = New System.Drawing.Size(18, 12)
		Label169.TabIndex = 10
		Label169.Text = "on:"
		lbl59.AutoSize = True
		lbl59.ForeColor = System.Drawing.SystemColors.ControlText
		lbl59.Location = New System.Drawing.Point(227, 18)
		lbl59.Name = "lbl59"
		lbl59.Size = New System.Drawing.Size(34, 13)
		lbl59.TabIndex = 9
		lbl59.Text = "00:00"
		lbl56.AutoSize = True
		lbl56.ForeColor = System.Drawing.SystemColors.ControlText
		lbl56.Location = New System.Drawing.Point(174, 3)
		lbl56.Name = "lbl56"
		lbl56.Size = New System.Drawing.Size(34, 13)
		lbl56.TabIndex = 8
		lbl56.Text = "00:00"
		lbl57.AutoSize = True
		lbl57.ForeColor = System.Drawing.SystemColors.ControlText
		lbl57.Location = New System.Drawing.Point(174, 17)
		lbl57.Name = "lbl57"
		lbl57.Size = New System.Drawing.Size(34, 13)
		lbl57.TabIndex = 7
		lbl57.Text = "00:00"
		lbl58.AutoSize = True
		lbl58.ForeColor = System.Drawing.SystemColors.ControlText
		lbl58.Location = New System.Drawing.Point(227, 3)
		lbl58.Name = "lbl58"
		lbl58.Size = New System.Drawing.Size(34, 13)
		lbl58.TabIndex = 6
		lbl58.Text = "00:00"
		lbl55.AutoSize = True
		lbl55.ForeColor = System.Drawing.SystemColors.ControlText
		lbl55.Location = New System.Drawing.Point(122, 18)
		lbl55.Name = "lbl55"
		lbl55.Size = New System.Drawing.Size(34, 13)
		lbl55.TabIndex = 5
		lbl55.Text = "00:00"
		lbl54.AutoSize = True
		lbl54.ForeColor = System.Drawing.SystemColors.ControlText
		lbl54.Location = New System.Drawing.Point(122, 3)
		lbl54.Name = "lbl54"
		lbl54.Size = New System.Drawing.Size(34, 13)
		lbl54.TabIndex = 4
		lbl54.Text = "00:00"
		lbl53.AutoSize = True
		lbl53.ForeColor = System.Drawing.SystemColors.ControlText
		lbl53.Location = New System.Drawing.Point(71, 18)
		lbl53.Name = "lbl53"
		lbl53.Size = New System.Drawing.Size(34, 13)
		lbl53.TabIndex = 3
		lbl53.Text = "00:00"
		lbl51.AutoSize = True
		lbl51.ForeColor = System.Drawing.SystemColors.ControlText
		lbl51.Location = New System.Drawing.Point(22, 18)
		lbl51.Name = "lbl51"
		lbl51.Size = New System.Drawing.Size(34, 13)
		lbl51.TabIndex = 1
		lbl51.Text = "00:00"
		lbl50.AutoSize = True
		lbl50.ForeColor = System.Drawing.SystemColors.ControlText
		lbl50.Location = New System.Drawing.Point(22, 3)
		lbl50.Name = "lbl50"
		lbl50.Size = New System.Drawing.Size(34, 13)
		lbl50.TabIndex = 0
		lbl50.Text = "00:00"
		Plegend8.BackColor = System.Drawing.SystemColors.ControlLightLight
		Plegend8.Controls.Add(lbl72)
		Plegend8.Controls.Add(Label200)
		Plegend8.Controls.Add(Label201)
		Plegend8.Controls.Add(Label202)
		Plegend8.Controls.Add(Label203)
		Plegend8.Controls.Add(Label204)
		Plegend8.Controls.Add(Label205)
		Plegend8.Controls.Add(Label206)
		Plegend8.Controls.Add(Label207)
		Plegend8.Controls.Add(Label208)
		Plegend8.Controls.Add(Label209)
		Plegend8.Controls.Add(lbl79)
		Plegend8.Controls.Add(lbl76)
		Plegend8.Controls.Add(lbl77)
		Plegend8.Controls.Add(lbl78)
		Plegend8.Controls.Add(lbl75)
		Plegend8.Controls.Add(lbl74)
		Plegend8.Controls.Add(lbl73)
		Plegend8.Controls.Add(lbl71)
		Plegend8.Controls.Add(lbl70)
		Plegend8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Plegend8.Location = New System.Drawing.Point(173, 120)
		Plegend8.Name = "Plegend8"
		Plegend8.Size = New System.Drawing.Size(275, 32)
		Plegend8.TabIndex = 445
		Plegend8.Visible = False
		lbl72.AutoSize = True
		lbl72.ForeColor = System.Drawing.SystemColors.ControlText
		lbl72.Location = New System.Drawing.Point(71, 3)
		lbl72.Name = "lbl72"
		lbl72.Size = New System.Drawing.Size(34, 13)
		lbl72.TabIndex = 2
		lbl72.Text = "00:00"
		Label200.AutoSize = True
		Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label200.ForeColor = System.Drawing.Color.DarkOrchid
		Label200.Location = New System.Drawing.Point(211, 17)
		Label200.Name = "Label200"
		Label200.Size = New System.Drawing.Size(19, 12)
		Label200.TabIndex = 19
		Label200.Text = "off:"
		Label201.AutoSize = True
		Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label201.ForeColor = System.Drawing.Color.DarkOrchid
		Label201.Location = New System.Drawing.Point(211, 2)
		Label201.Name = "Label201"
		Label201.Size = New System.Drawing.Size(18, 12)
		Label201.TabIndex = 18
		Label201.Text = "on:"
		Label202.AutoSize = True
		Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label202.ForeColor = System.Drawing.Color.DarkOrchid
		Label202.Location = New System.Drawing.Point(155, 17)
		Label202.Name = "Label202"
		Label202.Size = New System.Drawing.Size(19, 12)
		Label202.TabIndex = 17
		Label202.Text = "off:"
		Label203.AutoSize = True
		Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label203.ForeColor = System.Drawing.Color.DarkOrchid
		Label203.Location = New System.Drawing.Point(156, 2)
		Label203.Name = "Label203"
		Label203.Size = New System.Drawing.Size(18, 12)
		Label203.TabIndex = 16
		Label203.Text = "on:"
		Label204.AutoSize = True
		Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label204.ForeColor = System.Drawing.Color.DarkOrchid
		Label204.Location = New System.Drawing.Point(105, 17)
		Label204.Name = "Label204"
		Label204.Size = New System.Drawing.Size(19, 12)
		Label204.TabIndex = 15
		Label204.Text = "off:"
		Label205.AutoSize = True
		Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label205.ForeColor = System.Drawing.Color.DarkOrchid
		Label205.Location = New System.Drawing.Point(106, 2)
		Label205.Name = "Label205"
		Label205.Size = New System.Drawing.Size(18, 12)
		Label205.TabIndex = 14
		Label205.Text = "on:"
		Label206.AutoSize = True
		Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label206.ForeColor = System.Drawing.Color.DarkOrchid
		Label206.Location = New System.Drawing.Point(56, 17)
		Label206.Name = "Label206"
		Label206.Size = New System.Drawing.Size(19, 12)
		Label206.TabIndex = 13
		Label206.Text = "off:"
		Label207.AutoSize = True
		Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label207.ForeColor = System.Drawing.Color.DarkOrchid
		Label207.Location = New System.Drawing.Point(56, 2)
		Label207.Name = "Label207"
		Label207.Size = New System.Drawing.Size(18, 12)
		Label207.TabIndex = 12
		Label207.Text = "on:"
		Label208.AutoSize = True
		Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label208.ForeColor = System.Drawing.Color.DarkOrchid
		Label208.Location = New System.Drawing.Point(3, 18)
		Label208.Name = "Label208"
		Label208.Size = New System.Drawing.Size(19, 12)
		Label208.TabIndex = 11
		Label208.Text = "off:"
		Label209.AutoSize = True
		Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label209.ForeColor = System.Drawing.Color.DarkOrchid
		Label209.Location = New System.Drawing.Point(3, 2)
		Label209.Name = "Label209"
		Label209.Size = New System.Drawing.Size(18, 12)
		Label209.TabIndex = 10
		Label209.Text = "on:"
		lbl79.AutoSize = True
		lbl79.ForeColor = System.Drawing.SystemColors.ControlText
		lbl79.Location = New System.Drawing.Point(227, 18)
		lbl79.Name = "lbl79"
		lbl79.Size = New System.Drawing.Size(34, 13)
		lbl79.TabIndex = 9
		lbl79.Text = "00:00"
		lbl76.AutoSize = True
		lbl76.ForeColor = System.Drawing.SystemColors.ControlText
		lbl76.Location = New System.Drawing.Point(174, 3)
		lbl76.Name = "lbl76"
		lbl76.Size = New System.Drawing.Size(34, 13)
		lbl76.TabIndex = 8
		lbl76.Text = "00:00"
		lbl77.AutoSize = True
		lbl77.ForeColor = System.Drawing.SystemColors.ControlText
		lbl77.Location = New System.Drawing.Point(174, 17)
		lbl77.Name = "lbl77"
		lbl77.Size = New System.Drawing.Size(34, 13)
		lbl77.TabIndex = 7
		lbl77.Text = "00:00"
		lbl78.AutoSize = True
		lbl78.ForeColor = System.Drawing.SystemColors.ControlText
		lbl78.Location = New System.Drawing.Point(227, 3)
		lbl78.Name = "lbl78"
		lbl78.Size = New System.Drawing.Size(34, 13)
		lbl78.TabIndex = 6
		lbl78.Text = "00:00"
		lbl75.AutoSize = True
		lbl75.ForeColor = System.Drawing.SystemColors.ControlText
		lbl75.Location = New System.Drawing.Point(122, 18)
		lbl75.Name = "lbl75"
		lbl75.Size = New System.Drawing.Size(34, 13)
		lbl75.TabIndex = 5
		lbl75.Text = "00:00"
		lbl74.AutoSize = True
		lbl74.ForeColor = System.Drawing.SystemColors.ControlText
		lbl74.Location = New System.Drawing.Point(122, 3)
		lbl74.Name = "lbl74"
		lbl74.Size = New System.Drawing.Size(34, 13)
		lbl74.TabIndex = 4
		lbl74.Text = "00:00"
		lbl73.AutoSize = True
		lbl73.ForeColor = System.Drawing.SystemColors.ControlText
		lbl73.Location = New System.Drawing.Point(71, 18)
		lbl73.Name = "lbl73"
		lbl73.Size = New System.Drawing.Size(34, 13)
		lbl73.TabIndex = 3
		lbl73.Text = "00:00"
		lbl71.AutoSize = True
		lbl71.ForeColor = System.Drawing.SystemColors.ControlText
		lbl71.Location = New System.Drawing.Point(22, 18)
		lbl71.Name = "lbl71"
		lbl71.Size = New System.Drawing.Size(34, 13)
		lbl71.TabIndex = 1
		lbl71.Text = "00:00"
		lbl70.AutoSize = True
		lbl70.ForeColor = System.Drawing.SystemColors.ControlText
		lbl70.Location = New System.Drawing.Point(22, 3)
		lbl70.Name = "lbl70"
		lbl70.Size = New System.Drawing.Size(34, 13)
		lbl70.TabIndex = 0
		lbl70.Text = "00:00"
		Plegend7.BackColor = System.Drawing.SystemColors.ControlLightLight
		Plegend7.Controls.Add(lbl62)
		Plegend7.Controls.Add(Label180)
		Plegend7.Controls.Add(Label181)
		Plegend7.Controls.Add(Label182)
		Plegend7.Controls.Add(Label183)
		Plegend7.Controls.Add(Label184)
		Plegend7.Controls.Add(Label185)
		Plegend7.Controls.Add(Label186)
		Plegend7.Controls.Add(Label187)
		Plegend7.Controls.Add(Label188)
		Plegend7.Controls.Add(Label189)
		Plegend7.Controls.Add(lbl69)
		Plegend7.Controls.Add(lbl66)
		Plegend7.Controls.Add(lbl67)
		Plegend7.Controls.Add(lbl68)
		Plegend7.Controls.Add(lbl65)
		Plegend7.Controls.Add(lbl64)
		Plegend7.Controls.Add(lbl63)
		Plegend7.Controls.Add(lbl61)
		Plegend7.Controls.Add(lbl60)
		Plegend7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Plegend7.Location = New System.Drawing.Point(173, 86)
		Plegend7.Name = "Plegend7"
		Plegend7.Size = New System.Drawing.Size(275, 33)
		Plegend7.TabIndex = 445
		Plegend7.Visible = False
		lbl62.AutoSize = True
		lbl62.ForeColor = System.Drawing.SystemColors.ControlText
		lbl62.Location = New System.Drawing.Point(71, 3)
		lbl62.Name = "lbl62"
		lbl62.Size = New System.Drawing.Size(34, 13)
		lbl62.TabIndex = 2
		lbl62.Text = "00:00"
		Label180.AutoSize = True
		Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label180.ForeColor = System.Drawing.Color.Orchid
		Label180.Location = New System.Drawing.Point(211, 17)
		Label180.Name = "Label180"
		Label180.Size = New System.Drawing.Size(19, 12)
		Label180.TabIndex = 19
		Label180.Text = "off:"
		Label181.AutoSize = True
		Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label181.ForeColor = System.Drawing.Color.Orchid
		Label181.Location = New System.Drawing.Point(211, 2)
		Label181.Name = "Label181"
		Label181.Size = New System.Drawing.Size(18, 12)
		Label181.TabIndex = 18
		Label181.Text = "on:"
		Label182.AutoSize = True
		Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label182.ForeColor = System.Drawing.Color.Orchid
		Label182.Location = New System.Drawing.Point(155, 17)
		Label182.Name = "Label182"
		Label182.Size = New System.Drawing.Size(19, 12)
		Label182.TabIndex = 17
		Label182.Text = "off:"
		Label183.AutoSize = True
		Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label183.ForeColor = System.Drawing.Color.Orchid
		Label183.Location = New System.Drawing.Point(156, 2)
		Label183.Name = "Label183"
		Label183.Size = New System.Drawing.Size(18, 12)
		Label183.TabIndex = 16
		Label183.Text = "on:"
		Label184.AutoSize = True
		Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label184.ForeColor = System.Drawing.Color.Orchid
		Label184.Location = New System.Drawing.Point(105, 17)
		Label184.Name = "Label184"
		Label184.Size = New System.Drawing.Size(19, 12)
		Label184.TabIndex = 15
		Label184.Text = "off:"
		Label185.AutoSize = True
		Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label185.ForeColor = System.Drawing.Color.Orchid
		Label185.Location = New System.Drawing.Point(106, 2)
		Label185.Name = "Label185"
		Label185.Size = New System.Drawing.Size(18, 12)
		Label185.TabIndex = 14
		Label185.Text = "on:"
		Label186.AutoSize = True
		Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label186.ForeColor = System.Drawing.Color.Orchid
		Label186.Location = New System.Drawing.Point(56, 17)
		Label186.Name = "Label186"
		Label186.Size = New System.Drawing.Size(19, 12)
		Label186.TabIndex = 13
		Label186.Text = "off:"
		Label187.AutoSize = True
		Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label187.ForeColor = System.Drawing.Color.Orchid
		Label187.Location = New System.Drawing.Point(56, 2)
		Label187.Name = "Label187"
		Label187.Size = New System.Drawing.Size(18, 12)
		Label187.TabIndex = 12
		Label187.Text = "on:"
		Label188.AutoSize = True
		Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label188.ForeColor = System.Drawing.Color.Orchid
		Label188.Location = New System.Drawing.Point(3, 18)
		Label188.Name = "Label188"
		Label188.Size = New System.Drawing.Size(19, 12)
		Label188.TabIndex = 11
		Label188.Text = "off:"
		Label189.AutoSize = True
		Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label189.ForeColor = System.Drawing.Color.Orchid
		Label189.Location = New System.Drawing.Point(3, 2)
		Label189.Name = "Label189"
		Label189.Size = New System.Drawing.Size(18, 12)
		Label189.TabIndex = 10
		Label189.Text = "on:"
		lbl69.AutoSize = True
		lbl69.ForeColor = System.Drawing.SystemColors.ControlText
		lbl69.Location = New System.Drawing.Point(227, 18)
		lbl69.Name = "lbl69"
		lbl69.Size = New System.Drawing.Size(34, 13)
		lbl69.TabIndex = 9
		lbl69.Text = "00:00"
		lbl66.AutoSize = True
		lbl66.ForeColor = System.Drawing.SystemColors.ControlText
		lbl66.Location = New System.Drawing.Point(174, 3)
		lbl66.Name = "lbl66"
		lbl66.Size = New System.Drawing.Size(34, 13)
		lbl66.TabIndex = 8
		lbl66.Text = "00:00"
		lbl67.AutoSize = True
		lbl67.ForeColor = System.Drawing.SystemColors.ControlText
		lbl67.Location = New System.Drawing.Point(174, 17)
		lbl67.Name = "lbl67"
		lbl67.Size = New System.Drawing.Size(34, 13)
		lbl67.TabIndex = 7
		lbl67.Text = "00:00"
		lbl68.AutoSize = True
		lbl68.ForeColor = System.Drawing.SystemColors.ControlText
		lbl68.Location = New System.Drawing.Point(227, 3)
		lbl68.Name = "lbl68"
		lbl68.Size = New System.Drawing.Size(34, 13)
		lbl68.TabIndex = 6
		lbl68.Text = "00:00"
		lbl65.AutoSize = True
		lbl65.ForeColor = System.Drawing.SystemColors.ControlText
		lbl65.Location = New System.Drawing.Point(122, 18)
		lbl65.Name = "lbl65"
	End Sub
End Class
