' Stand-in for DAO, the Access database engine, which can't be had here. A .mdb file under this
' stand-in is an SQLite file, worked through Mono.Data.Sqlite.
Namespace Microsoft.Office.Interop.Access.Dao
    Public Enum DataTypeEnum
        dbText = 10
    End Enum

    Public Class DBEngine
    End Class

    Public Class Database
    End Class

    Public Class Recordset
    End Class

    Public Class TableDef
    End Class
End Namespace
