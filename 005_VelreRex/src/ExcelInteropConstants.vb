' Collects the Excel automation ProgID and a flat set of integer constants so the rest of the
' program can use them by name. They are plain Integer constants, not an enumeration, so nothing
' stops one from being passed where another was meant. Every name with a letter suffix repeats a
' value declared earlier, so each such pair is interchangeable.
Imports System.Reflection
Imports System

Module ExcelInteropConstants

    ''' <summary>
    ''' This is the standard COM ProgID under which Excel's Application object is registered.
    ''' </summary>
    Public Const ExcelProgId As String = "Excel.Application"

    Public Const ExcelValue07 As Integer = 7
    Public Const ExcelValue08 As Integer = 8
    Public Const ExcelValue09 As Integer = 9
    Public Const ExcelValue10 As Integer = 10
    Public Const ExcelValue11 As Integer = 11
    Public Const ExcelValue12 As Integer = 12
    Public Const ExcelValue01 As Integer = 1
    Public Const ExcelValue02 As Integer = 2
    Public Const ExcelValueMinus4143 As Integer = -4143
    Public Const ExcelValueMinus4140 As Integer = -4140
    Public Const ExcelValueMinus4137 As Integer = -4137
    Public Const ExcelValueMinus4117 As Integer = -4117
    Public Const ExcelValueMinus4130 As Integer = -4130
    Public Const ExcelValueMinus4131 As Integer = -4131
    Public Const ExcelValueMinus4152 As Integer = -4152
    Public Const ExcelValueMinus4142 As Integer = -4142
    Public Const ExcelValueMinus4162 As Integer = -4162
    Public Const ExcelValueMinus4135 As Integer = -4135
    Public Const ExcelValueMinus4105 As Integer = -4105
    ''' <summary>
    ''' From here on, suffixed names such as ExcelValue2B and ExcelValueMinus4105B duplicate earlier
    ''' values. Only Minus4108, Minus1, 05, 06 and Minus4163 add new values.
    ''' </summary>
    Public Const ExcelValue2B As Integer = 2
    Public Const ExcelValueMinus4105B As Integer = -4105
    Public Const ExcelValue1B As Integer = 1
    Public Const ExcelValueMinus4108 As Integer = -4108
    Public Const ExcelValueMinus4142B As Integer = -4142
    Public Const ExcelValue1C As Integer = 1
    Public Const ExcelValue2C As Integer = 2
    Public Const ExcelValue09B As Integer = 9
    Public Const ExcelValue12B As Integer = 12
    Public Const ExcelValue1D As Integer = 1
    Public Const ExcelValue2D As Integer = 2
    Public Const ExcelValueMinus1 As Integer = -1
    Public Const ExcelValue05 As Integer = 5
    Public Const ExcelValue06 As Integer = 6
    Public Const ExcelValue1E As Integer = 1
    Public Const ExcelValue1F As Integer = 1
    Public Const ExcelValueMinus4163 As Integer = -4163

End Module
