Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Admin
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents PwdRequiredChk As System.Windows.Forms.CheckBox
	Public WithEvents AddCbt As System.Windows.Forms.Button
	Public WithEvents PwdTxt As System.Windows.Forms.TextBox
	Public WithEvents UserTxt As System.Windows.Forms.TextBox
	Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
	Public WithEvents OKButton As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Admin))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PwdRequiredChk = New System.Windows.Forms.CheckBox
        Me.AddCbt = New System.Windows.Forms.Button
        Me.PwdTxt = New System.Windows.Forms.TextBox
        Me.UserTxt = New System.Windows.Forms.TextBox
        Me.CancelButton_Renamed = New System.Windows.Forms.Button
        Me.OKButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Chkpassword = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PwdRequiredChk
        '
        Me.PwdRequiredChk.BackColor = System.Drawing.SystemColors.Control
        Me.PwdRequiredChk.Cursor = System.Windows.Forms.Cursors.Default
        Me.PwdRequiredChk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PwdRequiredChk.Location = New System.Drawing.Point(96, 96)
        Me.PwdRequiredChk.Name = "PwdRequiredChk"
        Me.PwdRequiredChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PwdRequiredChk.Size = New System.Drawing.Size(129, 17)
        Me.PwdRequiredChk.TabIndex = 8
        Me.PwdRequiredChk.Text = "Password required"
        Me.PwdRequiredChk.UseVisualStyleBackColor = False
        '
        'AddCbt
        '
        Me.AddCbt.BackColor = System.Drawing.SystemColors.Control
        Me.AddCbt.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddCbt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AddCbt.Location = New System.Drawing.Point(336, 64)
        Me.AddCbt.Name = "AddCbt"
        Me.AddCbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddCbt.Size = New System.Drawing.Size(73, 25)
        Me.AddCbt.TabIndex = 6
        Me.AddCbt.Text = "Add"
        Me.AddCbt.UseVisualStyleBackColor = False
        '
        'PwdTxt
        '
        Me.PwdTxt.AcceptsReturn = True
        Me.PwdTxt.BackColor = System.Drawing.SystemColors.Window
        Me.PwdTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PwdTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PwdTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.PwdTxt.Location = New System.Drawing.Point(96, 64)
        Me.PwdTxt.MaxLength = 0
        Me.PwdTxt.Name = "PwdTxt"
        Me.PwdTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PwdTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PwdTxt.Size = New System.Drawing.Size(233, 20)
        Me.PwdTxt.TabIndex = 5
        '
        'UserTxt
        '
        Me.UserTxt.AcceptsReturn = True
        Me.UserTxt.BackColor = System.Drawing.SystemColors.Window
        Me.UserTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UserTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UserTxt.Location = New System.Drawing.Point(96, 40)
        Me.UserTxt.MaxLength = 0
        Me.UserTxt.Name = "UserTxt"
        Me.UserTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserTxt.Size = New System.Drawing.Size(233, 20)
        Me.UserTxt.TabIndex = 4
        '
        'CancelButton_Renamed
        '
        Me.CancelButton_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(336, 96)
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.CancelButton_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton_Renamed.Size = New System.Drawing.Size(73, 25)
        Me.CancelButton_Renamed.TabIndex = 1
        Me.CancelButton_Renamed.Text = "Cancel"
        Me.CancelButton_Renamed.UseVisualStyleBackColor = False
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(264, 96)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKButton.Size = New System.Drawing.Size(65, 25)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(401, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "To change an existing user's password, enter the username and the new password."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Password :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(65, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "User :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Chkpassword
        '
        Me.Chkpassword.AutoSize = True
        Me.Chkpassword.Location = New System.Drawing.Point(205, 148)
        Me.Chkpassword.Name = "Chkpassword"
        Me.Chkpassword.Size = New System.Drawing.Size(81, 17)
        Me.Chkpassword.TabIndex = 9
        Me.Chkpassword.Text = "CheckBox1"
        Me.Chkpassword.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(298, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(416, 252)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Chkpassword)
        Me.Controls.Add(Me.PwdRequiredChk)
        Me.Controls.Add(Me.AddCbt)
        Me.Controls.Add(Me.PwdTxt)
        Me.Controls.Add(Me.UserTxt)
        Me.Controls.Add(Me.CancelButton_Renamed)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Admin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Admin Dialogue"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chkpassword As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
#End Region 
End Class
