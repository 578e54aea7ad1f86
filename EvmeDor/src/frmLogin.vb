''' <summary>
''' Login shown by FrmMenu.userlogin. The typed name and password go through convert1, because the
''' stored values that compare checks are convert1 outputs.
''' </summary>
Public Class frmLogin

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim accepted As Boolean
        ' compare also walks users(), which is Nothing unless a user file was loaded; that error
        ' counts as a refusal.
        Try
            accepted = compare(convert1(txtUser.Text), convert1(txtPassword.Text))
        Catch
        End Try
        If accepted Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox("The user name or password is not correct.", MsgBoxStyle.Critical, "EvmeDor GSM")
            txtPassword.Clear()
            txtPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' userlogin carries on whatever this dialog returns, so Cancel ends the program.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        End
    End Sub

End Class
