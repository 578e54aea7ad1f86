<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackupNotice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
    Friend WithEvents barCopyProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblBackingUp As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.barCopyProgress = New System.Windows.Forms.ProgressBar
        Me.lblBackingUp = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'barCopyProgress
        '
        Me.barCopyProgress.Location = New System.Drawing.Point(24, 52)
        Me.barCopyProgress.Name = "barCopyProgress"
        Me.barCopyProgress.Size = New System.Drawing.Size(216, 23)
        Me.barCopyProgress.TabIndex = 0
        '
        'lblBackingUp
        '
        Me.lblBackingUp.Location = New System.Drawing.Point(12, 9)
        Me.lblBackingUp.Name = "lblBackingUp"
        Me.lblBackingUp.Size = New System.Drawing.Size(218, 32)
        Me.lblBackingUp.TabIndex = 1
        Me.lblBackingUp.Text = "Please wait while the Backup Utility copies your database file..."
        '
        'frmBackupNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 87)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblBackingUp)
        Me.Controls.Add(Me.barCopyProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBackupNotice"
        Me.Text = "Copying File"
        Me.ResumeLayout(False)

    End Sub

End Class
