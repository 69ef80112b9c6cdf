' Holds search state: the chosen target and one set of three texts plus a number.
Imports C1.Win.C1FlexGrid

Partial Friend Class CustomerPersonSearchForm

#Region " 선언-선언된 데이타 "
    Public Enum SearchTarget
        None = 0
        Customer = 1
        Person = 2
        CustomerAndPerson = 3
    End Enum
    Public _currentSearch As New SearchParameters
    Friend Class SearchParameters
        ''' <summary>
        ''' Unlike SecondText and ThirdText, FirstText has no initializer and starts as Nothing.
        ''' </summary>
        Public FirstText As String
        Public SecondText As String = ""
        Public ThirdText As String = ""

        ''' <summary>
        ''' Nothing converts to 0 for a Double, so NumericValue starts at zero.
        ''' </summary>
        Public NumericValue As Double = Nothing
    End Class
    Public _selectedTarget As SearchTarget

    Private Const FormTitle As String = _
        "통합검색"

    Private _sectionName As String
#End Region

End Class
