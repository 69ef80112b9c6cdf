''' <summary>
''' Holds a public IsGood flag, False by default, and a private requestCode string.
''' </summary>
Public Class frmLockNe
    Public IsGood As Boolean
    Private requestCode As String

End Class
