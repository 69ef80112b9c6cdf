''' <summary>
''' Wraps a single item code string in a private field.
''' </summary>
Public Class ItemCode
    Private _code As String
End Class
