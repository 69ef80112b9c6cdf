''' <summary>
''' Groups a name and its list of expressions with two reflected properties, ValueProperty and
''' ExtraProperty.
''' </summary>
Friend Class ExpressionBinding

    Public Property Name As String

    Public Property Expressions As List(Of VelreRex.Expression)

    Public Property ValueProperty As System.Reflection.PropertyInfo

    Public Property ExtraProperty As System.Reflection.PropertyInfo

End Class
