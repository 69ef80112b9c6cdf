Partial Friend Class ItemCollection
    Implements IEnumerable

    ''' <summary>
    ''' Backing array for enumeration. As an array field it stays Nothing until assigned.
    ''' </summary>
    Private tables() As TableDefinition

End Class
