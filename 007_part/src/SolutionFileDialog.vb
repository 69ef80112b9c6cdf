' Holds public fields for a file-name list and source and target DAO recordsets; FileNames starts
' as Nothing until assigned.
Imports Microsoft.Office.Interop
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Classic

Friend Class SolutionFileDialog

    Public FileNames As List(Of String)
    Public SourceRecords As Access.Dao.Recordset
    Public TargetRecords As Access.Dao.Recordset

End Class
