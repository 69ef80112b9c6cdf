''' <summary>
''' A class whose only state is a private source path string.
''' </summary>
Public Class cData_Upgrade_VarDB

    Private _sourcePath As String
    
End Class
