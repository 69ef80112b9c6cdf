' Makes a list expression enumerable by passing enumeration through to an untyped item store.
#Region " Imports "

#End Region

#Region " ExpressionList "

Partial Friend Class ExpressionList
    Inherits Expression
    Implements IEnumerable

#Region " ** implementation "

    ' ** instance members
    Private _items As Object

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        ' _items must hold an IEnumerable; otherwise the cast fails at run time.
        Return CType(_items, IEnumerable).GetEnumerator()
    End Function
#End Region

End Class
#End Region
