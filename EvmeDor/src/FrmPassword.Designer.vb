<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPassword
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPassword))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtCmpassword = New System.Windows.Forms.TextBox
        Me.txtPCNpassword = New System.Windows.Forms.TextBox
        Me.txtPCpassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblCpasswd = New System.Windows.Forms.Label
        Me.LblNpassword = New System.Windows.Forms.Label
        Me.Lblcpassword = New System.Windows.Forms.Label
        Me.Lbluserid = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(114, 169)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(141, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(73, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(65, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(64, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Submit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCmpassword)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.txtPCNpassword)
        Me.GroupBox1.Controls.Add(Me.txtPCpassword)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LblCpasswd)
        Me.GroupBox1.Controls.Add(Me.LblNpassword)
        Me.GroupBox1.Controls.Add(Me.Lblcpassword)
        Me.GroupBox1.Controls.Add(Me.Lbluserid)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(311, 206)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change Password"
        '
        'txtCmpassword
        '
        Me.txtCmpassword.Location = New System.Drawing.Point(117, 137)
        Me.txtCmpassword.MaxLength = 20
        Me.txtCmpassword.Name = "txtCmpassword"
        Me.txtCmpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCmpassword.Size = New System.Drawing.Size(138, 20)
        Me.txtCmpassword.TabIndex = 2
        '
        'txtPCNpassword
        '
        Me.txtPCNpassword.Location = New System.Drawing.Point(117, 111)
        Me.txtPCNpassword.MaxLength = 20
        Me.txtPCNpassword.Name = "txtPCNpassword"
        Me.txtPCNpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPCNpassword.Size = New System.Drawing.Size(138, 20)
        Me.txtPCNpassword.TabIndex = 1
        '
        'txtPCpassword
        '
        Me.txtPCpassword.Location = New System.Drawing.Point(117, 85)
        Me.txtPCpassword.MaxLength = 20
        Me.txtPCpassword.Name = "txtPCpassword"
        Me.txtPCpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPCpassword.Size = New System.Drawing.Size(138, 20)
        Me.txtPCpassword.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(117, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Administrator"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(18, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "All fields must be completed in order to continue. "
        '
        'LblCpasswd
        '
        Me.LblCpasswd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCpasswd.Location = New System.Drawing.Point(15, 140)
        Me.LblCpasswd.Name = "LblCpasswd"
        Me.LblCpasswd.Size = New System.Drawing.Size(122, 23)
        Me.LblCpasswd.TabIndex = 7
        Me.LblCpasswd.Text = "&Confirm Password:"
        '
        'LblNpassword
        '
        Me.LblNpassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNpassword.Location = New System.Drawing.Point(27, 114)
        Me.LblNpassword.Name = "LblNpassword"
        Me.LblNpassword.Size = New System.Drawing.Size(110, 23)
        Me.LblNpassword.TabIndex = 6
        Me.LblNpassword.Text = "&New Password:"
        '
        'Lblcpassword
        '
        Me.Lblcpassword.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lblcpassword.Location = New System.Drawing.Point(15, 88)
        Me.Lblcpassword.Name = "Lblcpassword"
        Me.Lblcpassword.Size = New System.Drawing.Size(114, 23)
        Me.Lblcpassword.TabIndex = 5
        Me.Lblcpassword.Text = "&Current Password:"
        '
        'Lbluserid
        '
        Me.Lbluserid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbluserid.Location = New System.Drawing.Point(44, 62)
        Me.Lbluserid.Name = "Lbluserid"
        Me.Lbluserid.Size = New System.Drawing.Size(67, 23)
        Me.Lbluserid.TabIndex = 3
        Me.Lbluserid.Text = "&User Name:"
        '
        'FrmPassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(361, 241)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPassword"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Password"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCmpassword As System.Windows.Forms.TextBox
    Friend WithEvents txtPCNpassword As System.Windows.Forms.TextBox
    Friend WithEvents txtPCpassword As System.Windows.Forms.TextBox
    Friend WithEvents Lbluserid As System.Windows.Forms.Label
    Friend WithEvents Lblcpassword As System.Windows.Forms.Label
    Friend WithEvents LblCpasswd As System.Windows.Forms.Label
    Friend WithEvents LblNpassword As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
