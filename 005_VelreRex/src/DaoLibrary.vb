''' <summary>
''' Holds one public constant, the file name of a DLL.
''' </summary>
Module DaoLibrary

    Public Const FileName As String = "PrinevikDaoProc64.dll"

End Module
