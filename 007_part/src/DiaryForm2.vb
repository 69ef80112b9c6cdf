' Declares a single private string field, sFormTitle, for this partial form class.
Partial Friend Class DiaryForm2

    Private sFormTitle As String

End Class
