<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdduser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAdduser))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chkpassword = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtUCpassword = New System.Windows.Forms.TextBox()
        Me.TxtUpassword = New System.Windows.Forms.TextBox()
        Me.Lbluserid = New System.Windows.Forms.Label()
        Me.txtUusername = New System.Windows.Forms.TextBox()
        Me.Lblcpassword = New System.Windows.Forms.Label()
        Me.LblCpasswd = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(112, 97)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(166, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Chkpassword)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(318, 142)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Chkpassword
        '
        Me.Chkpassword.AutoSize = True
        Me.Chkpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chkpassword.Location = New System.Drawing.Point(51, 57)
        Me.Chkpassword.Name = "Chkpassword"
        Me.Chkpassword.Size = New System.Drawing.Size(257, 29)
        Me.Chkpassword.TabIndex = 12
        Me.Chkpassword.Text = "Password Not Required"
        Me.Chkpassword.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TxtUCpassword)
        Me.Panel1.Controls.Add(Me.TxtUpassword)
        Me.Panel1.Controls.Add(Me.Lbluserid)
        Me.Panel1.Controls.Add(Me.txtUusername)
        Me.Panel1.Controls.Add(Me.Lblcpassword)
        Me.Panel1.Controls.Add(Me.LblCpasswd)
        Me.Panel1.Location = New System.Drawing.Point(18, 278)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(272, 98)
        Me.Panel1.TabIndex = 12
        '
        'TxtUCpassword
        '
        Me.TxtUCpassword.Location = New System.Drawing.Point(115, 64)
        Me.TxtUCpassword.MaxLength = 20
        Me.TxtUCpassword.Name = "TxtUCpassword"
        Me.TxtUCpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtUCpassword.Size = New System.Drawing.Size(138, 20)
        Me.TxtUCpassword.TabIndex = 2
        '
        'TxtUpassword
        '
        Me.TxtUpassword.Location = New System.Drawing.Point(115, 33)
        Me.TxtUpassword.MaxLength = 20
        Me.TxtUpassword.Name = "TxtUpassword"
        Me.TxtUpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtUpassword.Size = New System.Drawing.Size(138, 20)
        Me.TxtUpassword.TabIndex = 1
        '
        'Lbluserid
        '
        Me.Lbluserid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbluserid.Location = New System.Drawing.Point(33, 10)
        Me.Lbluserid.Name = "Lbluserid"
        Me.Lbluserid.Size = New System.Drawing.Size(67, 23)
        Me.Lbluserid.TabIndex = 3
        Me.Lbluserid.Text = "&User Name:"
        '
        'txtUusername
        '
        Me.txtUusername.Location = New System.Drawing.Point(115, 7)
        Me.txtUusername.MaxLength = 20
        Me.txtUusername.Name = "txtUusername"
        Me.txtUusername.Size = New System.Drawing.Size(138, 20)
        Me.txtUusername.TabIndex = 0
        '
        'Lblcpassword
        '
        Me.Lblcpassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lblcpassword.Location = New System.Drawing.Point(33, 36)
        Me.Lblcpassword.Name = "Lblcpassword"
        Me.Lblcpassword.Size = New System.Drawing.Size(76, 23)
        Me.Lblcpassword.TabIndex = 5
        Me.Lblcpassword.Text = "  &Password:"
        '
        'LblCpasswd
        '
        Me.LblCpasswd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCpasswd.Location = New System.Drawing.Point(3, 67)
        Me.LblCpasswd.Name = "LblCpasswd"
        Me.LblCpasswd.Size = New System.Drawing.Size(122, 23)
        Me.LblCpasswd.TabIndex = 7
        Me.LblCpasswd.Text = "&Confirm Password:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(289, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "If checked, a password will be required each time you logon"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(8, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Exit"
        '
        'FrmAdduser
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 163)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAdduser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Security"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtUCpassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUusername As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCpasswd As System.Windows.Forms.Label
    Friend WithEvents Lblcpassword As System.Windows.Forms.Label
    Friend WithEvents Lbluserid As System.Windows.Forms.Label
    Friend WithEvents TxtUpassword As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Chkpassword As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
