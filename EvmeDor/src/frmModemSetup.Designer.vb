<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModemSetup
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
        Me.components = New System.ComponentModel.Container()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.LstboxCom = New System.Windows.Forms.ListBox()
        Me.txtmodName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.mskCom = New System.Windows.Forms.MaskedTextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.mskDailpre = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbldailpre = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblcom = New System.Windows.Forms.Label()
        Me.lblMname = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.BtnFindModem = New System.Windows.Forms.Button()
        Me.BtnSaveModem = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tmrReadComPort = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDelay = New System.Windows.Forms.Timer(Me.components)
        Me.Worker1 = New System.ComponentModel.BackgroundWorker()
        Me.lbstatus = New System.Windows.Forms.Label()
        Me.ProgressModem = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 111)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 30)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Close"
        '
        'LstboxCom
        '
        Me.LstboxCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstboxCom.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LstboxCom.FormattingEnabled = True
        Me.LstboxCom.Location = New System.Drawing.Point(9, 214)
        Me.LstboxCom.Name = "LstboxCom"
        Me.LstboxCom.Size = New System.Drawing.Size(486, 121)
        Me.LstboxCom.TabIndex = 1
        '
        'txtmodName
        '
        Me.txtmodName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmodName.Location = New System.Drawing.Point(9, 165)
        Me.txtmodName.MaxLength = 200
        Me.txtmodName.Name = "txtmodName"
        Me.txtmodName.Size = New System.Drawing.Size(415, 20)
        Me.txtmodName.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mskCom)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.mskDailpre)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LstboxCom)
        Me.GroupBox1.Controls.Add(Me.txtmodName)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(586, 359)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'mskCom
        '
        Me.mskCom.AllowPromptAsInput = False
        Me.mskCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskCom.HidePromptOnLeave = True
        Me.mskCom.Location = New System.Drawing.Point(430, 165)
        Me.mskCom.Mask = "00"
        Me.mskCom.Name = "mskCom"
        Me.mskCom.Size = New System.Drawing.Size(65, 20)
        Me.mskCom.TabIndex = 14
        Me.mskCom.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(541, 8)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Help"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(498, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Dailing Prefix :"
        '
        'mskDailpre
        '
        Me.mskDailpre.AllowPromptAsInput = False
        Me.mskDailpre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskDailpre.HidePromptOnLeave = True
        Me.mskDailpre.Location = New System.Drawing.Point(501, 165)
        Me.mskDailpre.Mask = "00"
        Me.mskDailpre.Name = "mskDailpre"
        Me.mskDailpre.Size = New System.Drawing.Size(79, 20)
        Me.mskDailpre.TabIndex = 12
        Me.mskDailpre.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbldailpre)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblcom)
        Me.GroupBox2.Controls.Add(Me.lblMname)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(567, 113)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Current Modem"
        '
        'lbldailpre
        '
        Me.lbldailpre.AutoSize = True
        Me.lbldailpre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldailpre.Location = New System.Drawing.Point(110, 87)
        Me.lbldailpre.Name = "lbldailpre"
        Me.lbldailpre.Size = New System.Drawing.Size(0, 13)
        Me.lbldailpre.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Dailing Prefix :"
        '
        'lblcom
        '
        Me.lblcom.AutoSize = True
        Me.lblcom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcom.Location = New System.Drawing.Point(110, 63)
        Me.lblcom.Name = "lblcom"
        Me.lblcom.Size = New System.Drawing.Size(0, 13)
        Me.lblcom.TabIndex = 3
        '
        'lblMname
        '
        Me.lblMname.AutoSize = True
        Me.lblMname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMname.Location = New System.Drawing.Point(110, 26)
        Me.lblMname.Name = "lblMname"
        Me.lblMname.Size = New System.Drawing.Size(0, 13)
        Me.lblMname.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "COMM Port :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Modem Name :"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btncancel)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Controls.Add(Me.BtnFindModem)
        Me.Panel1.Controls.Add(Me.BtnSaveModem)
        Me.Panel1.Location = New System.Drawing.Point(501, 214)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(82, 144)
        Me.Panel1.TabIndex = 9
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(4, 72)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(75, 30)
        Me.btncancel.TabIndex = 8
        Me.btncancel.Text = "Cancel"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'BtnFindModem
        '
        Me.BtnFindModem.Location = New System.Drawing.Point(3, 0)
        Me.BtnFindModem.Name = "BtnFindModem"
        Me.BtnFindModem.Size = New System.Drawing.Size(75, 30)
        Me.BtnFindModem.TabIndex = 7
        Me.BtnFindModem.Text = "Find Modem"
        Me.BtnFindModem.UseVisualStyleBackColor = True
        '
        'BtnSaveModem
        '
        Me.BtnSaveModem.Location = New System.Drawing.Point(3, 36)
        Me.BtnSaveModem.Name = "BtnSaveModem"
        Me.BtnSaveModem.Size = New System.Drawing.Size(75, 30)
        Me.BtnSaveModem.TabIndex = 6
        Me.BtnSaveModem.Text = "Save"
        Me.BtnSaveModem.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 198)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Select Modem from the list"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(427, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "COMM Port :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Modem Name :"
        '
        'TimerDelay
        '
        Me.TimerDelay.Interval = 30000
        '
        'Worker1
        '
        Me.Worker1.WorkerReportsProgress = True
        Me.Worker1.WorkerSupportsCancellation = True
        '
        'lbstatus
        '
        Me.lbstatus.AutoSize = True
        Me.lbstatus.Location = New System.Drawing.Point(18, 369)
        Me.lbstatus.Name = "lbstatus"
        Me.lbstatus.Size = New System.Drawing.Size(38, 13)
        Me.lbstatus.TabIndex = 5
        Me.lbstatus.Text = "Ready"
        '
        'ProgressModem
        '
        Me.ProgressModem.Location = New System.Drawing.Point(12, 377)
        Me.ProgressModem.Name = "ProgressModem"
        Me.ProgressModem.Size = New System.Drawing.Size(586, 20)
        Me.ProgressModem.TabIndex = 6
        Me.ProgressModem.Visible = False
        '
        'frmModemSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 409)
        Me.Controls.Add(Me.ProgressModem)
        Me.Controls.Add(Me.lbstatus)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmModemSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Modem Setup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents LstboxCom As System.Windows.Forms.ListBox
    Friend WithEvents txtmodName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnSaveModem As System.Windows.Forms.Button
    Friend WithEvents BtnFindModem As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblcom As System.Windows.Forms.Label
    Friend WithEvents lblMname As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents mskDailpre As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbldailpre As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TimerDelay As System.Windows.Forms.Timer
    Public WithEvents tmrReadComPort As System.Windows.Forms.Timer
    Friend WithEvents mskCom As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Worker1 As System.ComponentModel.BackgroundWorker
    Public WithEvents lbstatus As System.Windows.Forms.Label
    Friend WithEvents ProgressModem As System.Windows.Forms.ProgressBar
    Friend WithEvents btncancel As System.Windows.Forms.Button

End Class
