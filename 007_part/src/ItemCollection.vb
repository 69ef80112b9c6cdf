' Enumerates its TableDefinition array through a fresh ItemEnumerator on each For Each.
Partial Friend Class ItemCollection
    Implements IEnumerable

    Private tables() As TableDefinition

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return New ItemEnumerator(tables)
    End Function

End Class
