''' <summary>
''' Modal date and time dialog. Callers read getDate, getTime and cancelled after ShowDialog.
''' </summary>
Public Class TimeDialog

    Public cancelled As Boolean

    ''' <summary>
    ''' The chosen day at midnight, so CStr gives the date alone.
    ''' </summary>
    Public Function getDate() As Date
        Return dtpDate.Value.Date
    End Function

    ''' <summary>
    ''' The chosen time on 1 January of year 1, so CStr gives the time alone.
    ''' </summary>
    Public Function getTime() As Date
        Return Date.MinValue.Add(dtpTime.Value.TimeOfDay)
    End Function

    ''' <summary>
    ''' Each showing starts as cancelled, so Cancel, Escape and the close box leave it True; only
    ''' OK clears it, and the caller's own Close after OK does not change it.
    ''' </summary>
    Private Sub TimeDialog_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then cancelled = True
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        cancelled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
