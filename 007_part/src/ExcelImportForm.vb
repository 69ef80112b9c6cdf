' Exposes public fields for an Excel import form: a selected file path and two DAO recordsets,
' plus a private grid binder.
Imports C1.Win.C1FlexGrid
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Access.Dao
Imports SCert
Imports System.Management
Imports C1.Win.C1FlexGrid.Classic

Friend Class ExcelImportForm

    Public SelectedFilePath As String
    Public MaterialRecords As Recordset
    Public ResultRecords As Recordset

    Private Const EXCEL_MATER_READ As String = "자재 엑셀 읽어오기"

    Private _명세서번호관리 As GridDataBinder

End Class
