''' <summary>
''' Holds a native library file name and a module-level AppGlobals reference.
''' </summary>
Module NativeLibraryModule


#Region " Constants "

    Public Const DaoLibraryName As String = "PrinevikDaoProc64.dll"

#End Region

    Public Globals As AppGlobals

End Module
