''' <summary>
''' Modeless please-wait notice shown while ScanCBT_Click looks for the AlmeZo.
''' </summary>
Public Class wait2

End Class
