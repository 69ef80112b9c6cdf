' Holds the state for binding a table to a C1 classic flex grid: the table name, sort text,
' per-field name, type, caption and format arrays with their count, and a public change flag.
Option Strict Off
Option Explicit On

Imports System.Drawing.Color

Friend Class GridDataBinder
    Const NoFieldMessage As String = "필드가 없습니다."
    Dim tableName As String
    Dim sortText As String
    Dim grid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Dim fieldNames() As String
    Dim fieldTypes() As System.Type
    Dim fieldCaptions() As String
    Dim fieldFormats() As String
    Dim fieldCount As Integer
    Public HasChanges As Boolean
End Class
