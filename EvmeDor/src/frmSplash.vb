Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support
Partial Friend Class frmSplash

    Private Sub Command1_Click()
    End Sub

    Private Sub frmSplash_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub frmSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        versionLbl.Text = String.Format("Version {0}", _
     My.Application.Info.Version.Major.ToString + _
     "." + My.Application.Info.Version.Minor.ToString + _
     "." + My.Application.Info.Version.Build.ToString)
        ' Centres on the primary screen; a 1080-pixel-high screen and 240-pixel form give Top 420.
        Me.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(Me.Height)) / 2)
        ' Centres horizontally the same way as the line above, converting pixels to twips and back
        ' around the halving.
        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)
        ' Starts the timer only after the form is sized and placed; its first tick hides the
        ' splash and opens frmMDIParent.
        Timer1.Enabled = True

    End Sub

    Private Sub Frame1_Click()
        Me.Close()
    End Sub

    Private Sub lblPlatform_Click()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Hide keeps the splash form loaded instead of disposing it, unlike Frame1_Click, which
        ' closes it.
        Me.Hide()
        ' Stops the 3000 ms timer so the main window opens only once.
        Timer1.Enabled = False
        frmMDIParent.Show()
    End Sub

    Private Sub Image1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image1.Click

    End Sub
End Class
