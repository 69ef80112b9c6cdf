' Holds two public strings, Head and Tail, plus one private integer.
Partial Class CodeInputDialog
    Public Head As String
    Public Tail As String
    Dim ILCODE As Integer

End Class
