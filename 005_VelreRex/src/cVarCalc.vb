''' <summary>
''' Keeps calculation rows, each with a name, formula, source, result, level, and lock and variable
''' flags. It also holds a string-to-integer index, two DAO recordsets, character arrays for
''' operators and reference separators, and a public write counter. Constants supply a ":"
''' separator, circular-reference error text and an error colour code.
''' </summary>
Public Class cVarCalc

    Private Const ERR_CircularReference As String = "오류!(순환참조)"
    Private Const MACRO_ERRORCOLOR As Integer = 4

    Private Const VARSEP As String = ":"

    Private _operatorChars() As Char  '수식의 기호 구분문자
    Private _refSeparators() As Char  '참조변수 구분자
    Private _sourceName, _targetName As String
    Private _varRecordset, _formulaRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public WriteCount As Integer
    Private Class CalcRow
        Public IsLocked, IsVariable As Boolean
        Public Name, Formula As String
        Public Source, Result As String
        Public Level As Integer
    End Class
    Private _rows As List(Of CalcRow)
    Private _rowIndex As Dictionary(Of String, Integer)
End Class
