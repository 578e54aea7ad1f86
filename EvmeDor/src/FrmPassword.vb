''' <summary>
''' Dialog that sets DialogResult to OK or Cancel before closing, so whoever opened it can read
''' which button dismissed it.
''' </summary>
Public Class FrmPassword

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FrmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Puts the cursor in the password box so typing starts there.
        txtPCpassword.Focus()

    End Sub
End Class
