Partial Friend Class RowCollection
    Implements IEnumerable

    ''' <summary>
    ''' Holds rows as TableDefinition values, the same element type that ItemCollection holds.
    ''' </summary>
    Private rows() As TableDefinition

End Class
