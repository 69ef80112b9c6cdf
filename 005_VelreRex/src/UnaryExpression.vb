' Declares an Expression subclass with a single operand, plus ParameterBinding, which exposes the
' public fields Target, Source and Payload.
#Region " Imports "

#End Region

#Region " UnaryExpression "
Friend Class UnaryExpression
    Inherits Expression
#Region " ** implementation "
    ' ** instance members
    Private _left As Expression
#End Region
End Class
#End Region

#Region " ParameterBinding "

Friend Class ParameterBinding

#Region " ** implementation "

    ' ** instance members
    Public Target As ExpressionOperator
    Public Source As ParsePrecedence
    Public Payload As Object
#End Region

End Class
#End Region
