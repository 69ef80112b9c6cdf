''' <summary>
''' Form class with public DAO database and recordset fields for its caller to assign, a FindKind
''' selector, and private editing, progress and clipboard state.
''' </summary>
Public Class frmFind

    Private Const m_cntFormName As String = "문자열 찾기"
    Public _DB As Microsoft.Office.Interop.Access.Dao.Database
    Public _DicRS As Microsoft.Office.Interop.Access.Dao.Recordset

    Private _bIsEditable As Boolean

    Private _nPorcessed As Integer

    Private _objClipboard As Object
    Private _szDescription As String

    Public FindKind As FormEnum

    ''' <summary>
    ''' Members follow the four DAO recordset move operations.
    ''' </summary>
    Private Enum MoveDirection
        MOVEFIRST
        MOVEPREVIOUS
        MOVENEXT
        MOVELAST
    End Enum

    Public Enum FormEnum
        VarDic
        VarDicShared
        SanEntryDic
        VarDicBySanDic
    End Enum


End Class
