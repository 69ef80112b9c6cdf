' Format strings for 8-digit date keys, 24-hour times and month-day stamps.
Option Strict Off
Option Explicit On
Friend Class DateFormats
    Public Const DateKeyFormat As String = "yyyyMMdd"
    Public Const TimeFormat As String = "HHmm"
    Public Const MonthDayFormat As String = "MMdd"
End Class
