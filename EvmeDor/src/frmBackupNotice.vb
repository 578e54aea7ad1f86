''' <summary>
''' Declares an empty public class that adds no members or behaviour.
''' </summary>
Public Class frmBackupNotice

End Class
