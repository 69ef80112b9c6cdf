''' <summary>
''' Holds a find form's state: target object, search text, an Access DAO database and recordset, a
''' loading flag, a match count and a FormEnum kind.
''' </summary>
Public Class frmFind
    Private _Target As Object
    Private _FindText As String

    Public AccessDatabase As Microsoft.Office.Interop.Access.Dao.Database
    Public DicRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Private Const FormCaption As String = "문자열 찾기"
    Private _Loading As Boolean
    Private _FoundCount As Integer

    Public FindKind As FormEnum
    Public Enum FormEnum
        VarDic
        VarDicShared

        SanEntryDic
        VarDicBySanDic
    End Enum

    ''' <summary>
    ''' Each value matches a DAO Recordset navigation method: MoveFirst, MovePrevious, MoveNext or
    ''' MoveLast.
    ''' </summary>
    Private Enum MoveDirection
        MOVEFIRST
        MOVEPREVIOUS
        MOVENEXT
        MOVELAST
    End Enum
End Class
