<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBackup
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
        Me.bBrowseDirs = New System.Windows.Forms.Button
        Me.tbSource = New System.Windows.Forms.TextBox
        Me.tbDest = New System.Windows.Forms.TextBox
        Me.bBrowse1 = New System.Windows.Forms.Button
        Me.bStopBackups = New System.Windows.Forms.Button
        Me.dlgDestBrowse = New System.Windows.Forms.FolderBrowserDialog
        Me.dlgSrcBrowse = New System.Windows.Forms.OpenFileDialog
        Me.timBackupTimer = New System.Timers.Timer
        Me.cbAmPm = New System.Windows.Forms.ComboBox
        Me.tbBackupTime = New System.Windows.Forms.TextBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.cntxSysTray = New System.Windows.Forms.ContextMenu
        Me.mnuShowHide = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.icoSysTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.timBackupTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bBrowseDirs
        '
        Me.bBrowseDirs.Location = New System.Drawing.Point(286, 40)
        Me.bBrowseDirs.Name = "bBrowseDirs"
        Me.bBrowseDirs.Size = New System.Drawing.Size(86, 23)
        Me.bBrowseDirs.TabIndex = 0
        Me.bBrowseDirs.Text = "Browse"
        Me.bBrowseDirs.UseVisualStyleBackColor = True
        '
        'tbSource
        '
        Me.tbSource.Location = New System.Drawing.Point(12, 3)
        Me.tbSource.Name = "tbSource"
        Me.tbSource.ReadOnly = True
        Me.tbSource.Size = New System.Drawing.Size(265, 20)
        Me.tbSource.TabIndex = 1
        Me.tbSource.Visible = False
        '
        'tbDest
        '
        Me.tbDest.Location = New System.Drawing.Point(15, 42)
        Me.tbDest.Name = "tbDest"
        Me.tbDest.ReadOnly = True
        Me.tbDest.Size = New System.Drawing.Size(265, 20)
        Me.tbDest.TabIndex = 2
        '
        'bBrowse1
        '
        Me.bBrowse1.Location = New System.Drawing.Point(283, 3)
        Me.bBrowse1.Name = "bBrowse1"
        Me.bBrowse1.Size = New System.Drawing.Size(86, 23)
        Me.bBrowse1.TabIndex = 3
        Me.bBrowse1.Text = "Browse"
        Me.bBrowse1.UseVisualStyleBackColor = True
        Me.bBrowse1.Visible = False
        '
        'bStopBackups
        '
        Me.bStopBackups.Location = New System.Drawing.Point(267, 122)
        Me.bStopBackups.Name = "bStopBackups"
        Me.bStopBackups.Size = New System.Drawing.Size(97, 23)
        Me.bStopBackups.TabIndex = 4
        Me.bStopBackups.Text = "Stop Backups"
        Me.bStopBackups.UseVisualStyleBackColor = True
        '
        'dlgDestBrowse
        '
        Me.dlgDestBrowse.Description = "Select Main Backup Directory"
        '
        'dlgSrcBrowse
        '
        Me.dlgSrcBrowse.DefaultExt = "mdb"
        Me.dlgSrcBrowse.Filter = "Access Databases|*.mdb"
        Me.dlgSrcBrowse.Title = "Select Database"
        '
        'timBackupTimer
        '
        Me.timBackupTimer.Enabled = True
        Me.timBackupTimer.SynchronizingObject = Me
        '
        'cbAmPm
        '
        Me.cbAmPm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAmPm.Items.AddRange(New Object() {"AM", "PM"})
        Me.cbAmPm.Location = New System.Drawing.Point(184, 98)
        Me.cbAmPm.Name = "cbAmPm"
        Me.cbAmPm.Size = New System.Drawing.Size(45, 21)
        Me.cbAmPm.TabIndex = 9
        '
        'tbBackupTime
        '
        Me.tbBackupTime.Location = New System.Drawing.Point(139, 99)
        Me.tbBackupTime.Name = "tbBackupTime"
        Me.tbBackupTime.Size = New System.Drawing.Size(39, 20)
        Me.tbBackupTime.TabIndex = 8
        Me.tbBackupTime.Text = "12:00"
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(26, 98)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(106, 23)
        Me.lbl1.TabIndex = 7
        Me.lbl1.Text = "Backup file daily at:"
        '
        'cntxSysTray
        '
        Me.cntxSysTray.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuShowHide, Me.mnuExit})
        '
        'mnuShowHide
        '
        Me.mnuShowHide.DefaultItem = True
        Me.mnuShowHide.Index = 0
        Me.mnuShowHide.Text = "Show App"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 1
        Me.mnuExit.Text = "Exit (Stop Backups)"
        '
        'icoSysTray
        '
        Me.icoSysTray.ContextMenu = Me.cntxSysTray
        Me.icoSysTray.Text = "Database Backup Utility"
        Me.icoSysTray.Visible = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Click browse to select your backup destination"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(267, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FrmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 157)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbAmPm)
        Me.Controls.Add(Me.tbBackupTime)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.bStopBackups)
        Me.Controls.Add(Me.bBrowse1)
        Me.Controls.Add(Me.tbDest)
        Me.Controls.Add(Me.tbSource)
        Me.Controls.Add(Me.bBrowseDirs)
        Me.Name = "FrmBackup"
        Me.Text = "FrmBackup"
        CType(Me.timBackupTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bBrowseDirs As System.Windows.Forms.Button
    Friend WithEvents tbSource As System.Windows.Forms.TextBox
    Friend WithEvents tbDest As System.Windows.Forms.TextBox
    Friend WithEvents bBrowse1 As System.Windows.Forms.Button
    Friend WithEvents bStopBackups As System.Windows.Forms.Button
    Friend WithEvents dlgDestBrowse As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents dlgSrcBrowse As System.Windows.Forms.OpenFileDialog
    Friend WithEvents timBackupTimer As System.Timers.Timer
    Friend WithEvents cbAmPm As System.Windows.Forms.ComboBox
    Friend WithEvents tbBackupTime As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents cntxSysTray As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuShowHide As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents icoSysTray As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
