' Holds the state that links an owner form, input and output classic FlexGrid grids, and an Excel
' application, workbook and worksheet, together with cursor, bounds, sheet index and a
' two-dimensional data buffer.
Imports C1.Win.C1FlexGrid.Classic

Public Class ExcelFormulaPerClass

    Private Const MAXROW As Integer = 1024

    Private Const cnstTabName_InputVariableSheet As String = "변수사전"
    Private Const cnstTabName_OutputVariableSheet As String = "산출사전"

    Private _ownerForm As System.Windows.Forms.Form
    Private _inputGrid, _outputGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    ''' <summary>
    ''' These are typed as Object, so Excel members are resolved by late binding at run time.
    ''' </summary>
    Private _excelApp, _workbook, _worksheet As Object
    Private _currentRow As Integer
    Private _currentCol As Integer
    Private _lastRow As Integer
    Private _lastCol As Integer
    Private _sheetIndex As Integer
    Private _data(,) As Object
    Private _dataRowCount As Integer

End Class
