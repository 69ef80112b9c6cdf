' Holds DAO source and target recordsets, a list of SanRow records, and string-keyed dictionaries
' that map to row positions, to San groups and to single San entries. San entries sort through
' SanComparer, which orders them by Code without regard to case. Each SanRow carries text
' identifiers and numeric quantity, cost, total, weight and percentage values.
Imports Microsoft.Office.Interop.Access.Dao
Partial Public Class cData_SanSum

    Private _rsSource As Recordset
    Private _rsTarget As Recordset

    Private _rows As List(Of SanRow)
    Private _rowIndex As Dictionary(Of String, Integer)
    Private _sanGroups As Dictionary(Of String, List(Of San))
    Private _sanByCode As Dictionary(Of String, San)

    Private _comparer As SanComparer
    Public Class San
        Public Code As String
        Public Name As String
        Public Size As String
        Public Unit As String
        Public SanQty As String
    End Class

    Partial Private Class SanComparer
        Implements IComparer(Of San)

        Private _comparer As System.Collections.CaseInsensitiveComparer

        Public Sub New()
            _comparer = New System.Collections.CaseInsensitiveComparer()
        End Sub

        Public Function Compare(ByVal x As San, ByVal y As San) As Integer Implements IComparer(Of San).Compare
            ' Only Code is compared, ignoring case, so "a1" and "A1" compare as equal whatever
            ' their Name or Size. A Nothing argument throws when its Code is read.
            Return _comparer.Compare(x.Code, y.Code)
        End Function
    End Class

    Private Class SanRow
        Public Code2 As String
        Public Description As String
        Public Category As String
        Public Source As String
        Public Quantity As Double
        Public Cost As Double
        Public Total As Double
        Public Weight As Double
        Public Percentage As Double
    End Class

End Class
