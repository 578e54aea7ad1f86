Imports EvmeDor.My

' The dialogs that the login and the deploy runs rest on.
Public Class DialogTests
    <Fact>
    Public Sub TheLoginRefusesAWrongEntryAndStaysOpen()
        OnOwnThread(Sub()
                        Dim login = MyProject.Forms.frmLogin
                        login.Show()
                        login.txtUser.Text = "someone"
                        login.txtPassword.Text = "wrong"
                        ' A wrong user name or password gives one message, and the dialog stays
                        ' open with the password box cleared for another try.
                        Assert.Equal({"The user name or password is not correct."}, ClickAnswering(Sub() login.OK_Button.PerformClick()))
                        Assert.True(login.Visible)
                        Assert.Equal("", login.txtPassword.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub StoppingTheTimeOutEndsTheRunAndTheNextShowingStartsAgain()
        OnOwnThread(Sub()
                        Dim pause = MyProject.Forms.TimeOut
                        pause.Show()
                        ' Stop sets the shared TimeoutStop flag that the deploy loop reads, and it
                        ' hides the dialog.
                        pause.btnStop.PerformClick()
                        Assert.True(TimeoutStop)
                        Assert.False(pause.Visible)
                        ' Showing TimeOut again clears the flag, so a stop from an earlier run
                        ' cannot end the next one.
                        MyProject.Forms.TimeOut.Show()
                        Assert.False(TimeoutStop)
                    End Sub)
    End Sub
End Class
