<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InterDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InterDialog))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.GroupBPulsa = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.lblexpiry = New System.Windows.Forms.Label
        Me.PicCsendDT = New System.Windows.Forms.PictureBox
        Me.PicWsendDT = New System.Windows.Forms.PictureBox
        Me.lblCDate = New System.Windows.Forms.Label
        Me.BtnSdatetime = New System.Windows.Forms.Button
        Me.lblendcal = New System.Windows.Forms.Label
        Me.lblCTime = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.lblGCdate = New System.Windows.Forms.Label
        Me.lblAFdate = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.lblGCtime = New System.Windows.Forms.Label
        Me.lblNSdate = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.lblAFtime = New System.Windows.Forms.Label
        Me.lblNStime = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.lblAF = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.lblFV = New System.Windows.Forms.Label
        Me.lblSN = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblTelno = New System.Windows.Forms.Label
        Me.PicIntero1 = New System.Windows.Forms.PictureBox
        Me.PicIntero = New System.Windows.Forms.PictureBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.lblPulsaC = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.BtnConnect = New System.Windows.Forms.Button
        Me.GroupBPulsa.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PicCsendDT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWsendDT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PicIntero1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicIntero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OK_Button.Location = New System.Drawing.Point(310, 430)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Exit "
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'GroupBPulsa
        '
        Me.GroupBPulsa.Controls.Add(Me.GroupBox12)
        Me.GroupBPulsa.Controls.Add(Me.OK_Button)
        Me.GroupBPulsa.Controls.Add(Me.GroupBox11)
        Me.GroupBPulsa.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBPulsa.Location = New System.Drawing.Point(12, 12)
        Me.GroupBPulsa.Name = "GroupBPulsa"
        Me.GroupBPulsa.Size = New System.Drawing.Size(389, 455)
        Me.GroupBPulsa.TabIndex = 2
        Me.GroupBPulsa.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lblexpiry)
        Me.GroupBox12.Controls.Add(Me.PicCsendDT)
        Me.GroupBox12.Controls.Add(Me.PicWsendDT)
        Me.GroupBox12.Controls.Add(Me.lblCDate)
        Me.GroupBox12.Controls.Add(Me.BtnSdatetime)
        Me.GroupBox12.Controls.Add(Me.lblendcal)
        Me.GroupBox12.Controls.Add(Me.lblCTime)
        Me.GroupBox12.Controls.Add(Me.Label127)
        Me.GroupBox12.Controls.Add(Me.lblGCdate)
        Me.GroupBox12.Controls.Add(Me.lblAFdate)
        Me.GroupBox12.Controls.Add(Me.Label96)
        Me.GroupBox12.Controls.Add(Me.Label95)
        Me.GroupBox12.Controls.Add(Me.lblGCtime)
        Me.GroupBox12.Controls.Add(Me.lblNSdate)
        Me.GroupBox12.Controls.Add(Me.Label94)
        Me.GroupBox12.Controls.Add(Me.lblAFtime)
        Me.GroupBox12.Controls.Add(Me.lblNStime)
        Me.GroupBox12.Controls.Add(Me.Label88)
        Me.GroupBox12.Controls.Add(Me.Label93)
        Me.GroupBox12.Controls.Add(Me.lblAF)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.lblFV)
        Me.GroupBox12.Controls.Add(Me.lblSN)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Black
        Me.GroupBox12.Location = New System.Drawing.Point(18, 15)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(359, 324)
        Me.GroupBox12.TabIndex = 11
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Pulsa Details"
        '
        'lblexpiry
        '
        Me.lblexpiry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexpiry.ForeColor = System.Drawing.Color.Blue
        Me.lblexpiry.Location = New System.Drawing.Point(19, 248)
        Me.lblexpiry.Name = "lblexpiry"
        Me.lblexpiry.Size = New System.Drawing.Size(324, 21)
        Me.lblexpiry.TabIndex = 78
        Me.lblexpiry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicCsendDT
        '
        Me.PicCsendDT.Image = My.Resources.Resources.ConnectOk
        Me.PicCsendDT.Location = New System.Drawing.Point(282, 216)
        Me.PicCsendDT.Name = "PicCsendDT"
        Me.PicCsendDT.Size = New System.Drawing.Size(31, 19)
        Me.PicCsendDT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicCsendDT.TabIndex = 77
        Me.PicCsendDT.TabStop = False
        Me.PicCsendDT.Visible = False
        '
        'PicWsendDT
        '
        Me.PicWsendDT.Image = My.Resources.Resources.ConnectError
        Me.PicWsendDT.Location = New System.Drawing.Point(282, 216)
        Me.PicWsendDT.Name = "PicWsendDT"
        Me.PicWsendDT.Size = New System.Drawing.Size(31, 19)
        Me.PicWsendDT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicWsendDT.TabIndex = 28
        Me.PicWsendDT.TabStop = False
        Me.PicWsendDT.Visible = False
        '
        'lblCDate
        '
        Me.lblCDate.BackColor = System.Drawing.Color.LightGray
        Me.lblCDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCDate.Location = New System.Drawing.Point(210, 218)
        Me.lblCDate.Name = "lblCDate"
        Me.lblCDate.Size = New System.Drawing.Size(64, 16)
        Me.lblCDate.TabIndex = 25
        '
        'BtnSdatetime
        '
        Me.BtnSdatetime.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnSdatetime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnSdatetime.Location = New System.Drawing.Point(280, 189)
        Me.BtnSdatetime.Name = "BtnSdatetime"
        Me.BtnSdatetime.Size = New System.Drawing.Size(49, 21)
        Me.BtnSdatetime.TabIndex = 23
        Me.BtnSdatetime.Text = "Update"
        Me.BtnSdatetime.UseVisualStyleBackColor = False
        '
        'lblendcal
        '
        Me.lblendcal.BackColor = System.Drawing.Color.LightGray
        Me.lblendcal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblendcal.Location = New System.Drawing.Point(143, 111)
        Me.lblendcal.Name = "lblendcal"
        Me.lblendcal.Size = New System.Drawing.Size(61, 16)
        Me.lblendcal.TabIndex = 13
        '
        'lblCTime
        '
        Me.lblCTime.BackColor = System.Drawing.Color.LightGray
        Me.lblCTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCTime.Location = New System.Drawing.Point(142, 218)
        Me.lblCTime.Name = "lblCTime"
        Me.lblCTime.Size = New System.Drawing.Size(61, 16)
        Me.lblCTime.TabIndex = 24
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(16, 111)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(121, 16)
        Me.Label127.TabIndex = 15
        Me.Label127.Text = "End of calendar date :"
        '
        'lblGCdate
        '
        Me.lblGCdate.BackColor = System.Drawing.Color.LightGray
        Me.lblGCdate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGCdate.Location = New System.Drawing.Point(210, 192)
        Me.lblGCdate.Name = "lblGCdate"
        Me.lblGCdate.Size = New System.Drawing.Size(64, 16)
        Me.lblGCdate.TabIndex = 20
        '
        'lblAFdate
        '
        Me.lblAFdate.BackColor = System.Drawing.Color.LightGray
        Me.lblAFdate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAFdate.Location = New System.Drawing.Point(210, 165)
        Me.lblAFdate.Name = "lblAFdate"
        Me.lblAFdate.Size = New System.Drawing.Size(64, 16)
        Me.lblAFdate.TabIndex = 12
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(16, 57)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(77, 13)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "Serial number :"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(16, 219)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(111, 16)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "Current time/date :"
        '
        'lblGCtime
        '
        Me.lblGCtime.BackColor = System.Drawing.Color.LightGray
        Me.lblGCtime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGCtime.Location = New System.Drawing.Point(142, 192)
        Me.lblGCtime.Name = "lblGCtime"
        Me.lblGCtime.Size = New System.Drawing.Size(61, 16)
        Me.lblGCtime.TabIndex = 19
        '
        'lblNSdate
        '
        Me.lblNSdate.BackColor = System.Drawing.Color.LightGray
        Me.lblNSdate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNSdate.Location = New System.Drawing.Point(210, 85)
        Me.lblNSdate.Name = "lblNSdate"
        Me.lblNSdate.Size = New System.Drawing.Size(64, 16)
        Me.lblNSdate.TabIndex = 21
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(16, 193)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(87, 13)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "Pulsa time/date :"
        '
        'lblAFtime
        '
        Me.lblAFtime.BackColor = System.Drawing.Color.LightGray
        Me.lblAFtime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAFtime.Location = New System.Drawing.Point(142, 165)
        Me.lblAFtime.Name = "lblAFtime"
        Me.lblAFtime.Size = New System.Drawing.Size(61, 16)
        Me.lblAFtime.TabIndex = 12
        '
        'lblNStime
        '
        Me.lblNStime.BackColor = System.Drawing.Color.LightGray
        Me.lblNStime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNStime.Location = New System.Drawing.Point(143, 85)
        Me.lblNStime.Name = "lblNStime"
        Me.lblNStime.Size = New System.Drawing.Size(61, 16)
        Me.lblNStime.TabIndex = 20
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(16, 30)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(92, 13)
        Me.Label88.TabIndex = 20
        Me.Label88.Text = "Firmware version :"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(16, 85)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(116, 13)
        Me.Label93.TabIndex = 9
        Me.Label93.Text = "Next switch time/date :"
        '
        'lblAF
        '
        Me.lblAF.BackColor = System.Drawing.Color.LightGray
        Me.lblAF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAF.Location = New System.Drawing.Point(142, 139)
        Me.lblAF.Name = "lblAF"
        Me.lblAF.Size = New System.Drawing.Size(132, 17)
        Me.lblAF.TabIndex = 12
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(16, 139)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(88, 13)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "Active file name :"
        '
        'lblFV
        '
        Me.lblFV.BackColor = System.Drawing.Color.LightGray
        Me.lblFV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFV.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblFV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFV.Location = New System.Drawing.Point(142, 29)
        Me.lblFV.Name = "lblFV"
        Me.lblFV.Size = New System.Drawing.Size(132, 17)
        Me.lblFV.TabIndex = 19
        Me.lblFV.Text = " "
        '
        'lblSN
        '
        Me.lblSN.BackColor = System.Drawing.Color.LightGray
        Me.lblSN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSN.Location = New System.Drawing.Point(143, 56)
        Me.lblSN.Name = "lblSN"
        Me.lblSN.Size = New System.Drawing.Size(131, 17)
        Me.lblSN.TabIndex = 13
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblTelno)
        Me.GroupBox11.Controls.Add(Me.PicIntero1)
        Me.GroupBox11.Controls.Add(Me.PicIntero)
        Me.GroupBox11.Controls.Add(Me.Label92)
        Me.GroupBox11.Controls.Add(Me.lblPulsaC)
        Me.GroupBox11.Controls.Add(Me.Label85)
        Me.GroupBox11.Controls.Add(Me.BtnConnect)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox11.Location = New System.Drawing.Point(18, 345)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(359, 79)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Connection"
        '
        'lblTelno
        '
        Me.lblTelno.Location = New System.Drawing.Point(50, 23)
        Me.lblTelno.Name = "lblTelno"
        Me.lblTelno.Size = New System.Drawing.Size(99, 13)
        Me.lblTelno.TabIndex = 77
        '
        'PicIntero1
        '
        Me.PicIntero1.Image = My.Resources.Resources.ConnectError
        Me.PicIntero1.Location = New System.Drawing.Point(312, 23)
        Me.PicIntero1.Name = "PicIntero1"
        Me.PicIntero1.Size = New System.Drawing.Size(31, 18)
        Me.PicIntero1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIntero1.TabIndex = 27
        Me.PicIntero1.TabStop = False
        Me.PicIntero1.Visible = False
        '
        'PicIntero
        '
        Me.PicIntero.Image = My.Resources.Resources.ConnectOk
        Me.PicIntero.Location = New System.Drawing.Point(312, 23)
        Me.PicIntero.Name = "PicIntero"
        Me.PicIntero.Size = New System.Drawing.Size(31, 18)
        Me.PicIntero.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIntero.TabIndex = 76
        Me.PicIntero.TabStop = False
        Me.PicIntero.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(155, 23)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(43, 13)
        Me.Label92.TabIndex = 14
        Me.Label92.Text = "Status :"
        '
        'lblPulsaC
        '
        Me.lblPulsaC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPulsaC.Location = New System.Drawing.Point(208, 23)
        Me.lblPulsaC.Name = "lblPulsaC"
        Me.lblPulsaC.Size = New System.Drawing.Size(98, 13)
        Me.lblPulsaC.TabIndex = 15
        Me.lblPulsaC.Text = "Not Connected"
        Me.lblPulsaC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label85.Location = New System.Drawing.Point(6, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(40, 13)
        Me.Label85.TabIndex = 11
        Me.Label85.Text = "Telno :"
        '
        'BtnConnect
        '
        Me.BtnConnect.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnConnect.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnConnect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BtnConnect.Location = New System.Drawing.Point(9, 50)
        Me.BtnConnect.Name = "BtnConnect"
        Me.BtnConnect.Size = New System.Drawing.Size(114, 23)
        Me.BtnConnect.TabIndex = 15
        Me.BtnConnect.Text = "Connect/Retrieve"
        Me.BtnConnect.UseVisualStyleBackColor = False
        Me.BtnConnect.Visible = False
        '
        'InterDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 479)
        Me.Controls.Add(Me.GroupBPulsa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InterDialog"
        Me.ShowInTaskbar = False
        Me.Text = "Interrogation"
        Me.GroupBPulsa.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PicCsendDT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicWsendDT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PicIntero1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicIntero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBPulsa As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lblexpiry As System.Windows.Forms.Label
    Public WithEvents PicCsendDT As System.Windows.Forms.PictureBox
    Public WithEvents PicWsendDT As System.Windows.Forms.PictureBox
    Friend WithEvents lblCDate As System.Windows.Forms.Label
    Friend WithEvents BtnSdatetime As System.Windows.Forms.Button
    Friend WithEvents lblendcal As System.Windows.Forms.Label
    Friend WithEvents lblCTime As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents lblGCdate As System.Windows.Forms.Label
    Friend WithEvents lblAFdate As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents lblGCtime As System.Windows.Forms.Label
    Friend WithEvents lblNSdate As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents lblAFtime As System.Windows.Forms.Label
    Friend WithEvents lblNStime As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents lblAF As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lblFV As System.Windows.Forms.Label
    Friend WithEvents lblSN As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Public WithEvents PicIntero1 As System.Windows.Forms.PictureBox
    Public WithEvents PicIntero As System.Windows.Forms.PictureBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents lblPulsaC As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents BtnConnect As System.Windows.Forms.Button
    Friend WithEvents lblTelno As System.Windows.Forms.Label
End Class
