''' <summary>
''' Modal pause between two units of a deploy or timer run. It closes itself after the number of
''' seconds in mainWindow's Timeout box; Stop sets TimeoutStop so the caller ends the run.
''' </summary>
Public Class TimeOut

    Private Sub TimeOut_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            TimeoutStop = False
            Timer1.Interval = Math.Max(1, Val(mainWindow.TimeoutTxt.Text)) * 1000
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        Timer1.Enabled = False
        TimeoutStop = True
        Me.Close()
    End Sub

End Class
