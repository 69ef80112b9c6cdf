''' <summary>
''' Declares an empty Friend class with no members, fields or behavior.
''' </summary>
Friend Class StyleCatalog
End Class
