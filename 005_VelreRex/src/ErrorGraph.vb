''' <summary>
''' Holds total and error amounts as Single values, and Korean label text for a colour legend
''' heading and for bracket, variable, function and calculation errors.
''' </summary>
Public Class ErrorGraph

    Private _totalValue As Single
    Private _errorValue As Single

    Private Const cnst_최초주석 As String = "변수/수식 오류 색상:"
    Private Const cnst_괄호오류 As String = "괄호"
    Private Const cnst_변수오류 As String = "변수"
    Private Const cnst_함수오류 As String = "함수"
    Private Const cnst_계산오류 As String = "계산"

End Class
