''' <summary>
''' Process-wide shared state for the application: helper and settings objects, database connection
''' details, DAO engine, database and recordset handles, image lists, and fixed names, separators
''' and limits. Every member is Shared or Const, so it is used through the class name and all
''' callers see the same values. Nothing here creates or assigns these objects, so each reference
''' field is Nothing and each Integer is 0 until other code sets it.
''' </summary>
Class AppGlobals

    Public Shared ProjectSettings As ProjectSettingsStore
    Public Shared BackupTask As BackupTaskSettings
    Public Shared Workbook As WorkbookHelper
    Public Shared Formatter As FormatHelper
    Public Shared Export As ExportOptions
    Public Shared Lookup As ItemLookup
    Public Shared Messages As MessageStrings
    Public Shared ExcelConfig As ExcelConstants
    Public Shared Dates As DateFormats
    Public Shared Styles As StyleCatalog

    Public Shared ConnectionString As String
    Public Shared DatabasePath As String
    Public Shared LastError As String

    Public Shared RowCount As Integer
    Public Shared ColumnCount As Integer
    Public Shared SheetIndex As Integer

    ''' <summary>
    ''' Bare file name without a directory; the .mdb extension is the Access database format handled
    ''' by the DAO interop types declared below.
    ''' </summary>
    Public Const DatabaseFileName As String = "IxviTraData.mdb"
    Public Const ColumnLimit As Integer = 11

    ''' <summary>
    ''' Backslash is the Windows directory separator; the pipe below is the same character
    ''' EstimateFieldNames uses as its own Separator.
    ''' </summary>
    Public Const PathSeparator As String = "\"
    Public Const ValueSeparator As String = "|"

    Public Const ManagementLabel As String = "관리"
    Public Const DictionaryName As String = "사전"
    Public Const ConfigKeyName As String = "config"
    Public Const OptionKeyName As String = "option"
    Public Const MainBackupName As String = "MainBackup"
    Public Const ItemProjectBackupName As String = "ItemProjectBackup"
    Public Const AutoStartAdminKey As String = "AutoStartAdmin"
    Public Const DateAnniversaryKey As String = "IsDisplayDateAnniversaryLuna"
    Public Const MaxRows As Integer = 10000

#Region " Database, Recordset Declare "

    ''' <summary>
    ''' Shared DAO interop references; since all code reads the same fields, replacing MainRecordset
    ''' or CurrentDatabase changes what every caller sees at once.
    ''' </summary>
    Public Shared DaoEngine As Microsoft.Office.Interop.Access.Dao.DBEngine
    Public Shared ActiveTableName As String
    Public Shared CurrentDatabase As Microsoft.Office.Interop.Access.Dao.Database
    Public Shared MainRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public Shared DetailRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public Shared DetailSumRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public Shared ItemRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public Shared FieldRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public Shared PriceRecordset As Microsoft.Office.Interop.Access.Dao.Recordset
    Public Shared ColumnRecordset As Microsoft.Office.Interop.Access.Dao.Recordset

#End Region

#Region " 설정파일 "

    Public Enum DisplayMode
        Normal = 0  ' 정식버전
        ''' <summary>
        ''' Other takes the value 1, one more than the explicit 0 given to Normal.
        ''' </summary>
        Other
    End Enum

#End Region

    Public Shared SmallIcons As System.Windows.Forms.ImageList
    Public Shared LargeIcons As System.Windows.Forms.ImageList

#Region " Grid 설정 "

    Public Const KeyLabel As String = "키"
    Public Const CodeLabel As String = "코드"
    Public Const DisplayOrderLabel As String = "화면순서"
    Public Const PathLabel As String = "경로"
    Public Const DeskFieldsSetting As String = "DeskFields"
    Public Const DeskFrozenColSetting As String = "DeskFrozenCol"
    Public Const DeskColCaptionSetting As String = "DeskColCaption"
    Public Const DeskColAlignSetting As String = "DeskColAlign"
    Public Const DeskColFormatSetting As String = "DeskColFormat"
    Public Const DeskColHiddenSetting As String = "DeskColHidden"
    Public Const DeskColWidthSetting As String = "DeskColWidth"

#End Region

End Class
