' Declares the diary form's state and its private record types. A DayRecord bundles a date with
' lists of AnniversaryEntry and NoteEntry objects, and the form keeps these records in an
' integer-keyed dictionary alongside an array of cell dates.
Partial Friend Class DiaryForm
    Private _currentKey As String
    Private _firstDayOffset As Integer
    ''' <summary>
    ''' Starts as Nothing, so it must be allocated before any cell date is stored.
    ''' </summary>
    Private _cellDates As DateTime()
    ''' <summary>
    ''' Also starts as Nothing, so it must be created before any record is added.
    ''' </summary>
    Private _dayRecords As Dictionary(Of Integer, DayRecord)
    Private _selectedRow As Integer
    Private _selectedCol As Integer
    Private _editor As ExtendedRichTextBox
    Private _isLoading As Boolean

    Private Class NoteEntry
        Public _text As String
        Public _date As DateTime
        Public _isImportant As Boolean
        Public _startHour As Integer
        Public _endHour As Integer
    End Class

    Private Class DayRecord
        Public _date As DateTime
        Public _anniversaries As List(Of AnniversaryEntry)
        Public _notes As List(Of NoteEntry)
    End Class

    Private Class AnniversaryEntry
        Public _name As String
        Public _isSolar As Boolean
        Public _isLunar As Boolean
        Public _isYearly As Boolean
    End Class

    Private Class ScheduleEntry
        Public _title As String
        Public _startHour As Integer
        Public _endHour As Integer
        Public _priority As Integer
        Public _isSolar As Boolean
        Public _isLunar As Boolean
    End Class

    ''' <summary>
    ''' Holds drawing settings; its font field refers to a disposable GDI+ object.
    ''' </summary>
    Private Class CellStyle
        Public _leftPadding As Integer
        Public _topPadding As Integer
        Public _font As System.Drawing.Font
        Public _textColor As System.Drawing.Color
        Public _alignment As Integer
    End Class
End Class
