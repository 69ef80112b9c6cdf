''' <summary>
''' Declares only one private field, ResourceFile, typed as a plain Object.
''' </summary>
Public Class frmReplace

    Private ResourceFile As Object

End Class
