''' <summary>
''' Expression subclass holding a string-keyed object dictionary and its path.
''' </summary>
Class DictionaryExpression
    Inherits VelreRex.Expression

    Private varDictionary As Dictionary(Of String, Object)
    Private dictionaryPath As String

End Class
