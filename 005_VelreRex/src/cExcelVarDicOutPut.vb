' Keeps a list of entries, and each entry pairs an integer position with a text label.
Imports C1.Win.C1FlexGrid.Classic
Public Class cExcelVarDicOutPut

 
    Private _entries As List(Of VarOutputEntry)
    Private Structure VarOutputEntry
        Dim Position As Integer
        Dim Label As String
    End Structure

End Class
