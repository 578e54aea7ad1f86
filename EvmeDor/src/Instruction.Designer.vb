<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instruction
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents uploadTxt As System.Windows.Forms.TextBox
    Public WithEvents uploadFrm As System.Windows.Forms.GroupBox
    Public WithEvents menuTxt As System.Windows.Forms.TextBox
    Public WithEvents menuFrm As System.Windows.Forms.GroupBox
    Public WithEvents allocationTxt As System.Windows.Forms.TextBox
    Public WithEvents allocationFrm As System.Windows.Forms.GroupBox
    Public WithEvents definitionTxt As System.Windows.Forms.TextBox
    Public WithEvents definitionFrm As System.Windows.Forms.GroupBox
    Public WithEvents OKButton As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Instruction))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.uploadFrm = New System.Windows.Forms.GroupBox
        Me.uploadTxt = New System.Windows.Forms.TextBox
        Me.menuFrm = New System.Windows.Forms.GroupBox
        Me.menuTxt = New System.Windows.Forms.TextBox
        Me.allocationFrm = New System.Windows.Forms.GroupBox
        Me.allocationTxt = New System.Windows.Forms.TextBox
        Me.definitionFrm = New System.Windows.Forms.GroupBox
        Me.definitionTxt = New System.Windows.Forms.TextBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.uploadFrm.SuspendLayout()
        Me.menuFrm.SuspendLayout()
        Me.allocationFrm.SuspendLayout()
        Me.definitionFrm.SuspendLayout()
        Me.SuspendLayout()
        '
        'uploadFrm
        '
        Me.uploadFrm.BackColor = System.Drawing.SystemColors.Control
        Me.uploadFrm.Controls.Add(Me.uploadTxt)
        Me.uploadFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uploadFrm.Location = New System.Drawing.Point(8, 8)
        Me.uploadFrm.Name = "uploadFrm"
        Me.uploadFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uploadFrm.Size = New System.Drawing.Size(385, 161)
        Me.uploadFrm.TabIndex = 7
        Me.uploadFrm.TabStop = False
        Me.uploadFrm.Text = "Deployment Tab"
        '
        'uploadTxt
        '
        Me.uploadTxt.AcceptsReturn = True
        Me.uploadTxt.BackColor = System.Drawing.SystemColors.Window
        Me.uploadTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.uploadTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.uploadTxt.Location = New System.Drawing.Point(10, 16)
        Me.uploadTxt.MaxLength = 0
        Me.uploadTxt.Multiline = True
        Me.uploadTxt.Name = "uploadTxt"
        Me.uploadTxt.ReadOnly = True
        Me.uploadTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uploadTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.uploadTxt.Size = New System.Drawing.Size(369, 137)
        Me.uploadTxt.TabIndex = 8
        '
        'menuFrm
        '
        Me.menuFrm.BackColor = System.Drawing.SystemColors.Control
        Me.menuFrm.Controls.Add(Me.menuTxt)
        Me.menuFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.menuFrm.Location = New System.Drawing.Point(8, 8)
        Me.menuFrm.Name = "menuFrm"
        Me.menuFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.menuFrm.Size = New System.Drawing.Size(385, 161)
        Me.menuFrm.TabIndex = 5
        Me.menuFrm.TabStop = False
        Me.menuFrm.Text = "Menus"
        '
        'menuTxt
        '
        Me.menuTxt.AcceptsReturn = True
        Me.menuTxt.BackColor = System.Drawing.SystemColors.Window
        Me.menuTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.menuTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.menuTxt.Location = New System.Drawing.Point(8, 16)
        Me.menuTxt.MaxLength = 0
        Me.menuTxt.Multiline = True
        Me.menuTxt.Name = "menuTxt"
        Me.menuTxt.ReadOnly = True
        Me.menuTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.menuTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.menuTxt.Size = New System.Drawing.Size(369, 137)
        Me.menuTxt.TabIndex = 6
        '
        'allocationFrm
        '
        Me.allocationFrm.BackColor = System.Drawing.SystemColors.Control
        Me.allocationFrm.Controls.Add(Me.allocationTxt)
        Me.allocationFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.allocationFrm.Location = New System.Drawing.Point(8, 8)
        Me.allocationFrm.Name = "allocationFrm"
        Me.allocationFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.allocationFrm.Size = New System.Drawing.Size(385, 161)
        Me.allocationFrm.TabIndex = 3
        Me.allocationFrm.TabStop = False
        Me.allocationFrm.Text = "Allocation Tab"
        '
        'allocationTxt
        '
        Me.allocationTxt.AcceptsReturn = True
        Me.allocationTxt.BackColor = System.Drawing.SystemColors.Window
        Me.allocationTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.allocationTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.allocationTxt.Location = New System.Drawing.Point(8, 16)
        Me.allocationTxt.MaxLength = 0
        Me.allocationTxt.Multiline = True
        Me.allocationTxt.Name = "allocationTxt"
        Me.allocationTxt.ReadOnly = True
        Me.allocationTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.allocationTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.allocationTxt.Size = New System.Drawing.Size(369, 137)
        Me.allocationTxt.TabIndex = 4
        '
        'definitionFrm
        '
        Me.definitionFrm.BackColor = System.Drawing.SystemColors.Control
        Me.definitionFrm.Controls.Add(Me.definitionTxt)
        Me.definitionFrm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.definitionFrm.Location = New System.Drawing.Point(8, 8)
        Me.definitionFrm.Name = "definitionFrm"
        Me.definitionFrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.definitionFrm.Size = New System.Drawing.Size(385, 161)
        Me.definitionFrm.TabIndex = 1
        Me.definitionFrm.TabStop = False
        Me.definitionFrm.Text = "Definition Tab"
        '
        'definitionTxt
        '
        Me.definitionTxt.AcceptsReturn = True
        Me.definitionTxt.BackColor = System.Drawing.SystemColors.Window
        Me.definitionTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.definitionTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.definitionTxt.Location = New System.Drawing.Point(8, 16)
        Me.definitionTxt.MaxLength = 0
        Me.definitionTxt.Multiline = True
        Me.definitionTxt.Name = "definitionTxt"
        Me.definitionTxt.ReadOnly = True
        Me.definitionTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.definitionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.definitionTxt.Size = New System.Drawing.Size(369, 137)
        Me.definitionTxt.TabIndex = 2
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(312, 176)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKButton.Size = New System.Drawing.Size(81, 25)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'Instruction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(402, 213)
        Me.Controls.Add(Me.uploadFrm)
        Me.Controls.Add(Me.menuFrm)
        Me.Controls.Add(Me.allocationFrm)
        Me.Controls.Add(Me.definitionFrm)
        Me.Controls.Add(Me.OKButton)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Instruction"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Instructions"
        Me.uploadFrm.ResumeLayout(False)
        Me.menuFrm.ResumeLayout(False)
        Me.allocationFrm.ResumeLayout(False)
        Me.definitionFrm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
