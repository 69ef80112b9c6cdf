''' <summary>
''' Holds the program's shared state as public module fields: paths and report text, DAO engine and
''' database handles, calculation engine objects, colours, row and column bounds, split characters,
''' flags and startup arguments. None of them is initialised here. Strings, objects and arrays start
''' as Nothing, numbers at zero, flags at False and colours empty until other code assigns them, so
''' code such as DAO access must run after that assignment. Constants fix names, version labels,
''' sheet index keys, palette, style and border numbers. FileKind has explicit values 0 to 5, so
''' stored numbers stay the same even if its members are reordered.
''' </summary>
Module ProgramGlobals

    Public ReportTitle As String
    Public ReportFooter As String
    Public SourceSheetName As String
    Public OutputFolder As String
    Public TemplateFile As String
    Public BackupFolder As String
    Public LogFile As String
    Public SearchText As String
    Public ReplaceText As String
    Public SelectedCategory As String
    Public LastError As String
    Public DaoEngine As Microsoft.Office.Interop.Access.Dao.DBEngine
    Public Const ApiProductName As String = "SOLNETAPI"
    Public Const EditorProductName As String = "솔산출사전편집기"
    Public Const OutputDatabaseName As String = "솔산출2012"
    Public Const HistoryDatabaseName As String = "솔내역2012"
    Public Const VersionLabel3 As String = "2012.3"
    Public Const VersionLabel2 As String = "2012.2"
    Public Const VersionLabel1 As String = "2012.1"
    Public Const ProductVersion As String = "4.0"
    Public MainDatabase As Microsoft.Office.Interop.Access.Dao.Database

    Public CalcEngineInstance As VelreRex.CalcEngine
    Public PrinevikFunctionInstance As VelreRex.cPrinevikFunc
    Public HeaderColor As System.Drawing.Color
    Public SelectionColor As System.Drawing.Color
    Public ErrorColor As System.Drawing.Color
    Public HighlightColor As System.Drawing.Color
    Public Const FormulaEntryEditOption As String = "FormulaEntryEditOption"
    Public Const PathSeparator As String = " / "

    Public SplitCharsPrimary As Char()
    Public SplitCharsSecondary As Char()
    Public FirstRowNumber As Integer
    Public LastRowNumber As Integer
    Public FirstColumnNumber As Integer
    Public LastColumnNumber As Integer

    Public PrimaryBackColor As System.Drawing.Color
    Public SecondaryBackColor As System.Drawing.Color
    Public AccentColor As System.Drawing.Color
    Public WarningColor As System.Drawing.Color
    Public NeutralColor As System.Drawing.Color

    Public Const OnText As String = "ON"
    Public Const OffText As String = "OFF"

    Public IsCalcEnabled As Boolean
    Public IsAutoSaveEnabled As Boolean
    Public CurrentSelectionTag As String
    Public Const MarkSymbol As String = "◎"
    Public Const EqualsSign As String = "="
    Public IsDirty As Boolean
    Public Const PipeSeparator As String = "|"
    Public Const PlusSymbol As Char = "+"c
    Public Const DigitOneChar As Char = "1"c
    Public Const DigitTwoChar As Char = "2"c
    Public Const DigitThreeChar As Char = "3"c
    Public Const DigitFourChar As Char = "4"c
    Public Const DigitFiveChar As Char = "5"c
    Public Const DigitSixChar As Char = "6"c

    Public Const SheetIndexKey1 As String = "sIndex1"
    Public Const SheetIndexKey2 As String = "sIndex2"
    Public Const SheetIndexKey3 As String = "sIndex3"
    Public Const SheetIndexKey4 As String = "sIndex4"
    Public Const SheetIndexKey5 As String = "sIndex5"
    Public Const SheetIndexKey6 As String = "sIndex6"
    Public Const SheetIndexKey7 As String = "sIndex7"
    Public Const SheetIndexKey8 As String = "sIndex8"
    Public Const SheetIndexKey9 As String = "sIndex9"
    Public Const SheetIndexKey10 As String = "sIndex10"
    Public Const SheetIndexKey11 As String = "sIndex11"
    Public Const SheetIndexKey12 As String = "sIndex12"
    Public Const SheetIndexKey13 As String = "sIndex13"

    Public Const ShadeIndexLight As Integer = 252
    Public Const ShadeIndexMid As Integer = 170
    Public Const ShadeIndexDark As Integer = 70
    Public Const TintIndexA As Integer = 210
    Public Const TintIndexB As Integer = 190
    Public Const PaletteMaxIndex As Integer = 256
    Public Const PaletteMinIndex As Integer = 0
    Public Const PaletteWhiteIndex As Integer = 255

    Public Const StyleLevel1 As Integer = 1
    Public Const StyleLevel2 As Integer = 2
    Public Const StyleLevel3 As Integer = 3
    Public Const StyleLevel4 As Integer = 4
    Public Const StyleLevel5 As Integer = 5
    Public Const StyleLevel6 As Integer = 6

    Public Enum FileKind
        Work = 0
        Main = 1
        MainSub = 2
        SanDic = 3
        VarDic = 4
        Etc = 5
    End Enum

    Public Const BorderStyleA As Integer = 1
    Public Const BorderStyleB As Integer = 2
    Public Const BorderStyleC As Integer = 3
    Public Const BorderStyleD As Integer = 4
    Public Const BorderStyleF As Integer = 6
    Public Const BorderStyleE As Integer = 5

    Public Const EntryDicDbVariable As String = "SOLCAD_MDBFILE_ENTRYDIC"
    Public Const VarDicDbVariable As String = "SOLCAD_MDBFILE_VARDIC"
    Public Const WorkFileVariable As String = "SOLCAD_FILE_WORK"
    Public Const MainFileVariable As String = "SOLCAD_FILE_MAIN"
    Public Const MainSubFileVariable As String = "SOLCAD_FILE_MAINSUB"
    Public StartupArgs As String()

    Public Const MaxRetryCount As Integer = 3
    Public IconImageList As System.Windows.Forms.ImageList
    Public ToolbarImageList As System.Windows.Forms.ImageList

End Module
