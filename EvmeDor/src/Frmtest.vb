''' <summary>
''' Declares no members or behaviour; the class body is empty.
''' </summary>
Public Class Frmtest

End Class
