' Holds a DAO database and two recordsets, a parent form, a column count and a fixed title string.
Imports Microsoft.Office.Interop.Access.Dao

Public Class cExcelSanEntryDicExcelPaste

    ''' <summary>
    ''' The limit of seven is fixed here, while mColumnCount is a separate, changeable count.
    ''' </summary>
    Private Const MaxColumnNumber As Integer = 7
    Private mColumnCount As Integer
    Private MyDB As Database
    Private TempRS As Recordset

    Private pRst As Recordset

    Private MyParentForm As Form

    Private Const MyTitleName As String = "엑셀 복사내용 붙이기"

End Class
