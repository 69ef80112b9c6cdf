''' <summary>
''' Declares only a private structure that pairs an integer position with a label.
''' </summary>
Public Class cExcelVarDicOutPutVarValue
 
    Private Structure VarValueEntry
        Dim Position As Integer
        Dim Label As String
    End Structure

End Class
