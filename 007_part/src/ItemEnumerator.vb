' Steps through a TableDefinition array by index for For Each over the collections.
Partial Friend Class ItemEnumerator
    Implements IEnumerator

    Public Items() As TableDefinition
    Private position As Integer

    Public Sub New(ByVal items() As TableDefinition)
        Me.Items = items
        Reset()
    End Sub

    Public ReadOnly Property Current() As Object Implements IEnumerator.Current
        Get
            Return Items(position)
        End Get
    End Property

    ''' <summary>
    ''' Starting from -1, the first call moves to 0; with 3 items the calls return True, True, True,
    ''' then False.
    ''' </summary>
    Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
        position += 1
        Return position < Items.Length
    End Function

    Public Sub Reset() Implements IEnumerator.Reset
        position = -1
    End Sub

End Class
