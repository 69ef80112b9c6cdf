''' <summary>
''' Gathers constants and shared state for driving Excel through COM automation: the ProgID, numeric
''' codes, file extensions, an open-file dialog filter, a read limit and two Korean error messages.
''' The shared fields hold an Excel version number and the current workbook file and sheet name for
''' all callers; they start as 0 and Nothing.
''' </summary>
Class ExcelConstants

    ''' <summary>
    ''' The registered COM ProgID of the Excel application object.
    ''' </summary>
    Public Const ExcelProgId As String = "Excel.Application"
    ''' <summary>
    ''' Each name repeats its value; several values recur under lettered names, such as 1 six times
    ''' and -4105 three times, and these are separate constants, so editing one leaves its twins
    ''' unchanged.
    ''' </summary>
    Public Const ExcelCode7 As Integer = 7
    Public Const ExcelCode8 As Integer = 8
    Public Const ExcelCode9 As Integer = 9
    Public Const ExcelCode10 As Integer = 10
    Public Const ExcelCode11 As Integer = 11
    Public Const ExcelCode12 As Integer = 12
    Public Const ExcelCode1 As Integer = 1
    Public Const ExcelCodeMinus4105 As Integer = -4105
    Public Const ExcelCode2 As Integer = 2
    Public Const ExcelCodeMinus4143 As Integer = -4143
    Public Const ExcelCodeMinus4140 As Integer = -4140
    Public Const ExcelCodeMinus4137 As Integer = -4137
    Public Const ExcelCodeMinus4117 As Integer = -4117
    Public Const ExcelCodeMinus4130 As Integer = -4130
    Public Const ExcelCodeMinus4131 As Integer = -4131
    Public Const ExcelCodeMinus4152 As Integer = -4152
    Public Const ExcelCodeMinus4142 As Integer = -4142
    Public Const ExcelCodeMinus4162 As Integer = -4162
    Public Const ExcelCodeMinus4135 As Integer = -4135
    Public Const ExcelCodeMinus4105B As Integer = -4105
    Public Const ExcelCode2B As Integer = 2
    Public Const ExcelCodeMinus4105C As Integer = -4105
    Public Const ExcelCode1B As Integer = 1
    Public Const ExcelCodeMinus4108 As Integer = -4108
    Public Const ExcelCodeMinus4142B As Integer = -4142
    Public Const ExcelCode1C As Integer = 1
    Public Const ExcelCode2C As Integer = 2
    Public Const ExcelCode9B As Integer = 9
    Public Const ExcelCode12B As Integer = 12
    Public Const ExcelCode1D As Integer = 1
    Public Const ExcelCode2D As Integer = 2
    Public Const ExcelCodeMinus1 As Integer = -1
    Public Const ExcelCode5 As Integer = 5
    Public Const ExcelCode6 As Integer = 6
    Public Const ExcelCode1E As Integer = 1
    Public Const ExcelCode1F As Integer = 1
    Public Const ExcelCodeMinus4163 As Integer = -4163
    Public Const ExcelCodeMinus4119 As Integer = -4119
    Public Const ExcelCode5B As Integer = 5
    Public Const ExcelCodeMinus4142C As Integer = -4142
    Public Const ExcelCode2E As Integer = 2
    Public Const ExcelCode4 As Integer = 4
    Public Const ExcelCode51 As Integer = 51
    Public Const ExcelCode52 As Integer = 52

    ''' <summary>
    ''' vbLf is a single line feed, not the CR+LF pair used in FileInUseMessages.
    ''' </summary>
    Public Const NewLineText As String = vbLf
    Public Const StandardRowHeight As Double = 19.5
    ''' <summary>
    ''' Extensions carry no leading dot.
    ''' </summary>
    Public Const XlsExtension As String = "xls"
    Public Const XlsxExtension As String = "xlsx"
    Public Const XlsmExtension As String = "xlsm"

    ''' <summary>
    ''' Pairs of description|pattern; *.xls* matches .xls, .xlsx and .xlsm alike.
    ''' </summary>
    Public Const DataFileFilter As String = "DataFile(엑셀파일)|*.xls*|All File(*.*)|*.*"

    Public Const ReadRowLimit As Integer = 1000

    Private Const CannotStartExcelMessage As String = "엑셀을 구동할 수 없습니다"
    Private Const CannotOpenFileMessage As String = "엑셀파일을 열 수 없습니다"

    Public Shared ExcelVersionNumber As Integer

    Public Shared ExcelFileName As String
    Public Shared ExcelSheetName As String

End Class
