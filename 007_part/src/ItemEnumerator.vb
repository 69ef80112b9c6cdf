Partial Friend Class ItemEnumerator
    Implements IEnumerator

    Public Items() As TableDefinition
    ''' <summary>
    ''' By the IEnumerator contract, the position stays before the first item until MoveNext is
    ''' called.
    ''' </summary>
    Private position As Integer

End Class
