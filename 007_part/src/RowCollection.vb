' Enumerates its TableDefinition array through a fresh ItemEnumerator, same as ItemCollection.
Partial Friend Class RowCollection
    Implements IEnumerable

    Private rows() As TableDefinition

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return New ItemEnumerator(rows)
    End Function

End Class
