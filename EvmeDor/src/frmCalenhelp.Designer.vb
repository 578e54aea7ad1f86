<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalenhelp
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
        Me.uploadFrm = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.uploadTxt = New System.Windows.Forms.TextBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.uploadFrm.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'uploadFrm
        '
        Me.uploadFrm.BackColor = System.Drawing.SystemColors.Control
        Me.uploadFrm.Controls.Add(Me.Label3)
        Me.uploadFrm.Controls.Add(Me.PictureBox2)
        Me.uploadFrm.Controls.Add(Me.Label2)
        Me.uploadFrm.Controls.Add(Me.Label1)
        Me.uploadFrm.Controls.Add(Me.PictureBox1)
        Me.uploadFrm.Controls.Add(Me.uploadTxt)
        Me.uploadFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uploadFrm.Location = New System.Drawing.Point(25, 12)
        Me.uploadFrm.Name = "uploadFrm"
        Me.uploadFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uploadFrm.Size = New System.Drawing.Size(640, 235)
        Me.uploadFrm.TabIndex = 8
        Me.uploadFrm.TabStop = False
        Me.uploadFrm.Text = "Allocation Tab"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(310, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(297, 23)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Click year, use up and down arrow on the side to select"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.EvmeDor.My.Resources.Resources.calender11
        Me.PictureBox2.Location = New System.Drawing.Point(350, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(181, 136)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(274, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "OR"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(36, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(247, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Click the month's name for the list of months "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.EvmeDor.My.Resources.Resources.calender
        Me.PictureBox1.Location = New System.Drawing.Point(57, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 136)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'uploadTxt
        '
        Me.uploadTxt.AcceptsReturn = True
        Me.uploadTxt.BackColor = System.Drawing.SystemColors.Window
        Me.uploadTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.uploadTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uploadTxt.Location = New System.Drawing.Point(8, 19)
        Me.uploadTxt.MaxLength = 0
        Me.uploadTxt.Multiline = True
        Me.uploadTxt.Name = "uploadTxt"
        Me.uploadTxt.ReadOnly = True
        Me.uploadTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uploadTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uploadTxt.Size = New System.Drawing.Size(626, 197)
        Me.uploadTxt.TabIndex = 8
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(39, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(302, 253)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'frmCalenhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 294)
        Me.Controls.Add(Me.uploadFrm)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalenhelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calendar Instructions"
        Me.uploadFrm.ResumeLayout(False)
        Me.uploadFrm.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents uploadFrm As System.Windows.Forms.GroupBox
    Public WithEvents uploadTxt As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
