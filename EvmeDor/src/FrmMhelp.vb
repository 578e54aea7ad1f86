''' <summary>
''' Small help dialog that closes with a Cancel result when its Cancel button is clicked, and with
''' an OK result when its OK handler runs.
''' </summary>
Public Class FrmMhelp
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub 'OK_Button_Click

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub 'Cancel_Button_Click


End Class
