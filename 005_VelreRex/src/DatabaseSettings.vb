' Holds a shared DAO engine reference and a fixed database size limit.
Imports Microsoft.Office.Interop.Access.Dao

Class DatabaseSettings

    Public Const MaxDatabaseSize As Integer = 1024000

    Public Shared Engine As DBEngine

End Class
