<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Firmware
 Inherits System.Windows.Forms.Form

 <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
  MyBase.New()
  'This call is required by the Windows Form Designer.
  InitializeComponent()
 End Sub

 'Form overrides dispose to clean up the component list.
 <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
  If Disposing Then
   If Not components Is Nothing Then
    components.Dispose()
   End If
  End If
  MyBase.Dispose(Disposing)
 End Sub
 Public ToolTip1 As System.Windows.Forms.ToolTip
 Public WithEvents DeployBtn As System.Windows.Forms.Button
 Public WithEvents ConnectChk As System.Windows.Forms.CheckBox
 Public WithEvents Command1 As System.Windows.Forms.Button
 Public WithEvents Progress As System.Windows.Forms.ProgressBar
 Public WithEvents Label1 As System.Windows.Forms.Label
 Public WithEvents Frame2 As System.Windows.Forms.GroupBox
 Public dlgOpen As System.Windows.Forms.OpenFileDialog
 Public WithEvents Timer1 As System.Windows.Forms.Timer
 Public WithEvents MSComm1 As AxMSCommLib.AxMSComm
 Public WithEvents CloseBtn As System.Windows.Forms.Button
 Public WithEvents BrowseBtn As System.Windows.Forms.Button
 Public WithEvents FilenameLbl As System.Windows.Forms.Label
 Public WithEvents Frame1 As System.Windows.Forms.GroupBox
 'Required by the Windows Form Designer
 Private components As System.ComponentModel.IContainer

 'NOTE: The following procedure is required by the Windows Form Designer
 'It can be modified using the Windows Form Designer.  
 'Do not modify it using the code editor.
 <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
  Me.components = New System.ComponentModel.Container
  Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Firmware))
  Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
  Me.Frame2 = New System.Windows.Forms.GroupBox
  Me.DeployBtn = New System.Windows.Forms.Button
  Me.ConnectChk = New System.Windows.Forms.CheckBox
  Me.Command1 = New System.Windows.Forms.Button
  Me.Progress = New System.Windows.Forms.ProgressBar
  Me.Label1 = New System.Windows.Forms.Label
  Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
  Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
  Me.MSComm1 = New AxMSCommLib.AxMSComm
  Me.CloseBtn = New System.Windows.Forms.Button
  Me.Frame1 = New System.Windows.Forms.GroupBox
  Me.BrowseBtn = New System.Windows.Forms.Button
  Me.FilenameLbl = New System.Windows.Forms.Label
  Me.Frame2.SuspendLayout()
  CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
  Me.Frame1.SuspendLayout()
  Me.SuspendLayout()
  '
  'Frame2
  '
  Me.Frame2.BackColor = System.Drawing.SystemColors.Control
  Me.Frame2.Controls.Add(Me.DeployBtn)
  Me.Frame2.Controls.Add(Me.ConnectChk)
  Me.Frame2.Controls.Add(Me.Command1)
  Me.Frame2.Controls.Add(Me.Progress)
  Me.Frame2.Controls.Add(Me.Label1)
  Me.Frame2.Enabled = False
  Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
  Me.Frame2.Location = New System.Drawing.Point(8, 92)
  Me.Frame2.Name = "Frame2"
  Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.Frame2.Size = New System.Drawing.Size(655, 137)
  Me.Frame2.TabIndex = 2
  Me.Frame2.TabStop = False
  Me.Frame2.Text = "Connect And Deploy"
  '
  'DeployBtn
  '
  Me.DeployBtn.BackColor = System.Drawing.SystemColors.Control
  Me.DeployBtn.Cursor = System.Windows.Forms.Cursors.Default
  Me.DeployBtn.ForeColor = System.Drawing.SystemColors.ControlText
  Me.DeployBtn.Location = New System.Drawing.Point(249, 35)
  Me.DeployBtn.Name = "DeployBtn"
  Me.DeployBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.DeployBtn.Size = New System.Drawing.Size(116, 25)
  Me.DeployBtn.TabIndex = 5
  Me.DeployBtn.Text = "Deploy"
  Me.DeployBtn.UseVisualStyleBackColor = False
  '
  'ConnectChk
  '
  Me.ConnectChk.BackColor = System.Drawing.SystemColors.Control
  Me.ConnectChk.Cursor = System.Windows.Forms.Cursors.Default
  Me.ConnectChk.ForeColor = System.Drawing.SystemColors.ControlText
  Me.ConnectChk.Location = New System.Drawing.Point(144, 38)
  Me.ConnectChk.Name = "ConnectChk"
  Me.ConnectChk.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.ConnectChk.Size = New System.Drawing.Size(95, 23)
  Me.ConnectChk.TabIndex = 4
  Me.ConnectChk.Text = "Connected"
  Me.ConnectChk.UseVisualStyleBackColor = False
  '
  'Command1
  '
  Me.Command1.BackColor = System.Drawing.SystemColors.Control
  Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
  Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
  Me.Command1.Location = New System.Drawing.Point(18, 35)
  Me.Command1.Name = "Command1"
  Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.Command1.Size = New System.Drawing.Size(116, 25)
  Me.Command1.TabIndex = 3
  Me.Command1.Text = "Scan And Connect"
  Me.Command1.UseVisualStyleBackColor = False
  '
  'Progress
  '
  Me.Progress.Location = New System.Drawing.Point(18, 104)
  Me.Progress.Name = "Progress"
  Me.Progress.Size = New System.Drawing.Size(618, 22)
  Me.Progress.TabIndex = 8
  '
  'Label1
  '
  Me.Label1.BackColor = System.Drawing.SystemColors.Control
  Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
  Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
  Me.Label1.Location = New System.Drawing.Point(18, 79)
  Me.Label1.Name = "Label1"
  Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.Label1.Size = New System.Drawing.Size(144, 16)
  Me.Label1.TabIndex = 9
  Me.Label1.Text = "Progress"
  '
  'Timer1
  '
  Me.Timer1.Interval = 1
  '
  'MSComm1
  '
  Me.MSComm1.Enabled = True
  Me.MSComm1.Location = New System.Drawing.Point(16, 244)
  Me.MSComm1.Name = "MSComm1"
  Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
  Me.MSComm1.Size = New System.Drawing.Size(38, 38)
  Me.MSComm1.TabIndex = 3
  '
  'CloseBtn
  '
  Me.CloseBtn.BackColor = System.Drawing.SystemColors.Control
  Me.CloseBtn.Cursor = System.Windows.Forms.Cursors.Default
  Me.CloseBtn.ForeColor = System.Drawing.SystemColors.ControlText
  Me.CloseBtn.Location = New System.Drawing.Point(594, 236)
  Me.CloseBtn.Name = "CloseBtn"
  Me.CloseBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.CloseBtn.Size = New System.Drawing.Size(69, 22)
  Me.CloseBtn.TabIndex = 1
  Me.CloseBtn.Text = "Close"
  Me.CloseBtn.UseVisualStyleBackColor = False
  '
  'Frame1
  '
  Me.Frame1.BackColor = System.Drawing.SystemColors.Control
  Me.Frame1.Controls.Add(Me.BrowseBtn)
  Me.Frame1.Controls.Add(Me.FilenameLbl)
  Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
  Me.Frame1.Location = New System.Drawing.Point(8, 13)
  Me.Frame1.Name = "Frame1"
  Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.Frame1.Size = New System.Drawing.Size(655, 73)
  Me.Frame1.TabIndex = 0
  Me.Frame1.TabStop = False
  Me.Frame1.Text = "File Location"
  '
  'BrowseBtn
  '
  Me.BrowseBtn.BackColor = System.Drawing.SystemColors.Control
  Me.BrowseBtn.Cursor = System.Windows.Forms.Cursors.Default
  Me.BrowseBtn.ForeColor = System.Drawing.SystemColors.ControlText
  Me.BrowseBtn.Location = New System.Drawing.Point(12, 30)
  Me.BrowseBtn.Name = "BrowseBtn"
  Me.BrowseBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.BrowseBtn.Size = New System.Drawing.Size(113, 25)
  Me.BrowseBtn.TabIndex = 7
  Me.BrowseBtn.Text = "Browse"
  Me.BrowseBtn.UseVisualStyleBackColor = False
  '
  'FilenameLbl
  '
  Me.FilenameLbl.BackColor = System.Drawing.SystemColors.Control
  Me.FilenameLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
  Me.FilenameLbl.Cursor = System.Windows.Forms.Cursors.Default
  Me.FilenameLbl.ForeColor = System.Drawing.SystemColors.ControlText
  Me.FilenameLbl.Location = New System.Drawing.Point(139, 31)
  Me.FilenameLbl.Name = "FilenameLbl"
  Me.FilenameLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.FilenameLbl.Size = New System.Drawing.Size(500, 24)
  Me.FilenameLbl.TabIndex = 6
  '
  'Firmware
  '
  Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
  Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
  Me.BackColor = System.Drawing.SystemColors.Control
  Me.ClientSize = New System.Drawing.Size(672, 259)
  Me.Controls.Add(Me.Frame2)
  Me.Controls.Add(Me.MSComm1)
  Me.Controls.Add(Me.CloseBtn)
  Me.Controls.Add(Me.Frame1)
  Me.Cursor = System.Windows.Forms.Cursors.Default
  Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
  Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
  Me.Location = New System.Drawing.Point(3, 22)
  Me.MaximizeBox = False
  Me.MinimizeBox = False
  Me.Name = "Firmware"
  Me.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.Text = "Firmware Upgrade"
  Me.Frame2.ResumeLayout(False)
  CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
  Me.Frame1.ResumeLayout(False)
  Me.ResumeLayout(False)

 End Sub
End Class
