Public Interface IValueObject    ' -- A class implements IValueObject can be used directly as a value in an Expression.
    ''' <summary>
    ''' The return type is Object, so callers must handle any value type.
    ''' </summary>
    Function GetValue() As Object
End Interface
