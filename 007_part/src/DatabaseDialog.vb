' Pairs a public DAO database and table name with a private classic FlexGrid field.
Partial Friend Class DatabaseDialog
    Public _database As Microsoft.Office.Interop.Access.Dao.Database
    Public _tableName As String

    Private _grid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic

End Class
