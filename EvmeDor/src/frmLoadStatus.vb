''' <summary>
''' Displays a "Loading ... " message from the caller's text, repaints it at once, then blocks the
''' calling thread for two seconds.
''' </summary>
Public Class frmLoadStatus

    Dim pgvalue As Integer = 0

    Private Sub frmLoadStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub showStatus(ByVal status As String)
        Me.lblStatusInfo.Text = "Loading" + Space(1) + status + "...."
        ' Repaint now, because the Sleep below stops normal painting.
        Me.lblStatusInfo.Refresh()
        System.Threading.Thread.Sleep(2000)
    End Sub

End Class
