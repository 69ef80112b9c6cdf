Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Classic
Imports VelreRex.Common
Imports VelreRex.FileFunc
Imports VelreRex.SanDic
Imports VelreRex.SanSik
Imports VelreRex.Vars
Imports CellRangeStruct = System.Collections.Generic.List(Of C1.Win.C1FlexGrid.CellRange)
Imports DAO = Microsoft.Office.Interop.Access.Dao

Public Class frmVarDic
    ''' <summary>경로종류</summary>
    Public Enum PathKind
        ''' <summary>
        ''' Class, List and Formula are 0, 1 and 2. There is no member for the variable grid.
        ''' </summary>
        [Class]
        List
        Formula
    End Enum

    ''' <summary>
    ''' These values do not line up with PathKind. KIND_FORMULA is 3 here but Formula is 2 there, so
    ''' never cast one enum to the other. KIND_NONE is -1, below every real kind.
    ''' </summary>
    Private Enum _KINDENUM
        KIND_NONE = -1
        KIND_CLASS = 0
        KIND_LIST = 1
        KIND_VAR = 2
        KIND_FORMULA = 3
    End Enum

    ''' <summary>
    ''' NONE is 0, so _IsSharedVarOpened and _IsSanDicOpened read as NONE until first assigned. ERR
    ''' is a separate state, so test for OPENED rather than for anything other than NONE.
    ''' </summary>
    Private Enum _OPENENUM
        NONE = 0
        ERR = 1
        OPENED = 2
    End Enum

    Public Property FindListName As String
    ''' <summary>변경 원본</summary>
    Public Property ReplaceSource As String
    ''' <summary>변경 필드</summary>
    Public Property ReplaceField As String
    ''' <summary>복사 Floor용</summary>
    Public Property CopyFloor As List(Of String)

    Private _CheckReplaceChar() As Char
    Private _FormulaEntry_EditOption As Integer

#Region "Ms Access DB"

    ''' <summary>
    ''' A default _DBSETSTRU holds Nothing in DB, ListRS and VarRS until they are assigned.
    ''' </summary>
    Private Structure _DBSETSTRU
        ''' <summary>Database Handle</summary>
        Public DB As DAO.Database

        ''' <summary>구분자 RecordSet</summary>
        Public ListRS As DAO.Recordset

        ''' <summary>Var RecordSet</summary>
        Public VarRS As DAO.Recordset
    End Structure

    ''' <summary>구분 레코드셋</summary>
    Private _ClassRS As DAO.Recordset

    ''' <summary>명칭 레코드셋</summary>
    Private _ListRS As DAO.Recordset

    ''' <summary>Var레코드셋</summary>
    Private _VarRS As DAO.Recordset

    ''' <summary>산식 레코드셋</summary>
    Private _FormulaRS As DAO.Recordset

    Private _DBName As String

#End Region

#Region "Property, Variable"

    ''' <summary>App Path</summary>
    Private _AppPath As String

    ''' <summary>Form Load active</summary>
    Private _Loaded As Boolean

    ''' <summary>Sort Flag</summary>
    Private _IsSorted_Class As Boolean
    ''' <summary>Sort Flag</summary>
    Private _IsSorted_List As Boolean
    ''' <summary>Sort Flag</summary>
    Private _IsSorted_Var As Boolean
    ''' <summary>Sort Flag</summary>
    Private _IsSorted_Formula As Boolean

    ''' <summary>수정 취소 Flag</summary>
    Private _EditCancel As Boolean

    ''' <summary>파일 Open</summary>
    Private _Opened As Boolean

    ''' <summary>Beforeedit에서 Startedit 초기화</summary>
    Private _EditVKey As Integer

    ''' <summary>산출사전 파일 Caption</summary>
    Private Const _SANDICFILE_CAPION As String = "산출사전: "
    Private Const _MessageSanDicNotOpen As String = "산출사전 지정되지 않았습니다"
    Private _SanDicFile_Err As String

    ''' <summary>Bookmark : listname Field명 legth</summary>
    Private Const _SHAREDLISTNAME_REPLACELENGTH As Integer = 6

    ''' <summary>Bookmark : listname Field명</summary>
    Private Const _BOOKMARK_LISTNAME As String = "BOOKMARK_LISTNAME"

    ''' <summary>Bookmark : classname Field명</summary>
    Private Const _BOOKMARK_CLASSNAME As String = "BOOKMARK_CLASSNAME"

    ''' <summary>Shared Check Database 열기 상태</summary>
    Private _IsSharedVarOpened As _OPENENUM
    Private _SDB As DAO.Database
    Private _SVarRS As DAO.Recordset
    Private _SListRS As DAO.Recordset

#End Region

#Region "Dao sandic"
    ''' <summary>산출사전 Open 상태</summary>
    Private _IsSanDicOpened As _OPENENUM
    Private _SanDicDB As DAO.Database
    Private _SanDicRS As DAO.Recordset

#End Region

#Region "Cilpbord"

    ''' <summary>복사-붙이기 Cilpbord구조체</summary>
    Private Structure _CLIPSTRU
        ''' <summary>복사 구분</summary>
        Public Kind As _KINDENUM

        ''' <summary>복사 파일명</summary>
        Public File As String

        ''' <summary>복사 ID배열</summary>
        Public List As List(Of Integer)
    End Structure

    ''' <summary>
    ''' A default _CLIPSTRU has Kind = KIND_CLASS (0), not KIND_NONE, and List = Nothing. An empty
    ''' clipboard therefore cannot be told from Kind alone, and List must be created before anything
    ''' is added.
    ''' </summary>
    Private _Clip As _CLIPSTRU

#End Region

#Region "메뉴 락 플래그"

    ''' <summary>메뉴사용가능 판단 플레그 : 삭제</summary>
    Private _MnuEnabledBackup_Del As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 삭제 : 구분명칭</summary>
    Private _MnuEnabledBackup_DelClass As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 삭제 : 명칭</summary>
    Private _MnuEnabledBackup_DelList As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 삭제 : 산출항목</summary>
    Private _MnuEnabledBackup_DelVar As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 삭제 : 산식항목</summary>
    Private _MnuEnabledBackup_DelFormula As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 복사</summary>
    Private _MnuEnabledBackup_Copy As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 복사 : 구분명칭</summary>
    Private _MnuEnabledBackup_CopyClass As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 복사 : 명칭</summary>
    Private _MnuEnabledBackup_CopyList As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 복사 : 산출항목</summary>
    Private _MnuEnabledBackup_CopyVar As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 복사 : 산식항목</summary>
    Private _MnuEnabledBackup_CopyFormula As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 붙여넣기</summary>
    Private _MnuEnabledBackup_Paste As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 붙여넣기 : 구분명칭</summary>
    Private _MnuEnabledBackup_PasteClass As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 붙여넣기 : 명칭</summary>
    Private _MnuEnabledBackup_PasteList As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 붙여넣기 : 산출항목</summary>
    Private _MnuEnabledBackup_PasteVar As Boolean

    ''' <summary>메뉴사용가능 판단 플레그 : 붙여넣기 : 산식항목</summary>
    Private _MnuEnabledBackup_PasteFormula As Boolean

#End Region

#Region "오류 그래프"

    Private _ErrorGraph As ErrorGraph
#End Region

    Private _CommandArg As String
    Private pPartList As List(Of String)
    Private pEntryList As List(Of String)

#Region "계산"

    Private Enum _CALCVARENUM
        NONE = 0
        FUNC = 1
        ADDRESS = 2
    End Enum

    ''' <summary>
    ''' A default _CALCSTRU has CalcType NONE, IsCalc False and Vars Nothing, so Vars must be sized
    ''' before it is indexed.
    ''' </summary>
    Private Structure _CALCSTRU
        Public CalcType As _CALCVARENUM
        Public IsCalc As Boolean
        Public Key As Integer
        Public Var As String
        Public Name As String
        Public Formula As String
        Public Func As String
        Public Vars() As String
        Public Address As String
    End Structure

    ''' <summary>
    ''' A default _VARSTRU has Calculated False, so a new entry counts as not yet calculated.
    ''' </summary>
    Private Structure _VARSTRU
        Public Calculated As Boolean
        Public Name As String
        Public Formula As String
    End Structure

#End Region
End Class
