<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMenu))
        Me.BtnGsmloc = New System.Windows.Forms.Button
        Me.BtngsmInt = New System.Windows.Forms.Button
        Me.BtngsmLog = New System.Windows.Forms.Button
        Me.BtnmenuHelp = New System.Windows.Forms.Button
        Me.BtnmenuExit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtnModemSetup = New System.Windows.Forms.Button
        Me.btnCalendar = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnGsmloc
        '
        Me.BtnGsmloc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnGsmloc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGsmloc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGsmloc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnGsmloc.Location = New System.Drawing.Point(17, 67)
        Me.BtnGsmloc.Name = "BtnGsmloc"
        Me.BtnGsmloc.Size = New System.Drawing.Size(197, 42)
        Me.BtnGsmloc.TabIndex = 2
        Me.BtnGsmloc.Text = "GSM Locations"
        Me.BtnGsmloc.UseVisualStyleBackColor = False
        '
        'BtngsmInt
        '
        Me.BtngsmInt.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtngsmInt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtngsmInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtngsmInt.Location = New System.Drawing.Point(17, 115)
        Me.BtngsmInt.Name = "BtngsmInt"
        Me.BtngsmInt.Size = New System.Drawing.Size(197, 42)
        Me.BtngsmInt.TabIndex = 3
        Me.BtngsmInt.Text = "GSM Interrogations"
        Me.BtngsmInt.UseVisualStyleBackColor = False
        '
        'BtngsmLog
        '
        Me.BtngsmLog.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtngsmLog.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtngsmLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtngsmLog.Location = New System.Drawing.Point(17, 163)
        Me.BtngsmLog.Name = "BtngsmLog"
        Me.BtngsmLog.Size = New System.Drawing.Size(197, 42)
        Me.BtngsmLog.TabIndex = 4
        Me.BtngsmLog.Text = "GSM Log"
        Me.BtngsmLog.UseVisualStyleBackColor = False
        '
        'BtnmenuHelp
        '
        Me.BtnmenuHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnmenuHelp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnmenuHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnmenuHelp.Location = New System.Drawing.Point(17, 259)
        Me.BtnmenuHelp.Name = "BtnmenuHelp"
        Me.BtnmenuHelp.Size = New System.Drawing.Size(197, 42)
        Me.BtnmenuHelp.TabIndex = 5
        Me.BtnmenuHelp.Text = "Help"
        Me.BtnmenuHelp.UseVisualStyleBackColor = False
        '
        'BtnmenuExit
        '
        Me.BtnmenuExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnmenuExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnmenuExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnmenuExit.Location = New System.Drawing.Point(17, 307)
        Me.BtnmenuExit.Name = "BtnmenuExit"
        Me.BtnmenuExit.Size = New System.Drawing.Size(197, 42)
        Me.BtnmenuExit.TabIndex = 6
        Me.BtnmenuExit.Text = "Exit"
        Me.BtnmenuExit.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnModemSetup)
        Me.GroupBox1.Controls.Add(Me.btnCalendar)
        Me.GroupBox1.Controls.Add(Me.BtnmenuExit)
        Me.GroupBox1.Controls.Add(Me.BtnGsmloc)
        Me.GroupBox1.Controls.Add(Me.BtngsmInt)
        Me.GroupBox1.Controls.Add(Me.BtnmenuHelp)
        Me.GroupBox1.Controls.Add(Me.BtngsmLog)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 371)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Menu"
        '
        'BtnModemSetup
        '
        Me.BtnModemSetup.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnModemSetup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnModemSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModemSetup.Location = New System.Drawing.Point(17, 211)
        Me.BtnModemSetup.Name = "BtnModemSetup"
        Me.BtnModemSetup.Size = New System.Drawing.Size(197, 42)
        Me.BtnModemSetup.TabIndex = 7
        Me.BtnModemSetup.Text = "Modem Setup"
        Me.BtnModemSetup.UseVisualStyleBackColor = False
        '
        'btnCalendar
        '
        Me.btnCalendar.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCalendar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCalendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalendar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCalendar.Image = CType(resources.GetObject("btnCalendar.Image"), System.Drawing.Image)
        Me.btnCalendar.Location = New System.Drawing.Point(17, 19)
        Me.btnCalendar.Name = "btnCalendar"
        Me.btnCalendar.Size = New System.Drawing.Size(197, 42)
        Me.btnCalendar.TabIndex = 1
        Me.btnCalendar.Text = "Calendar"
        Me.btnCalendar.UseVisualStyleBackColor = False
        '
        'FrmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 395)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmMenu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EvmeDor GSM"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnGsmloc As System.Windows.Forms.Button
    Friend WithEvents BtngsmInt As System.Windows.Forms.Button
    Friend WithEvents BtngsmLog As System.Windows.Forms.Button
    Friend WithEvents BtnmenuHelp As System.Windows.Forms.Button
    Friend WithEvents btnCalendar As System.Windows.Forms.Button
    Friend WithEvents BtnmenuExit As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnModemSetup As System.Windows.Forms.Button
End Class
