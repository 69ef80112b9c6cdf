' Holds a left and a right Expression operand as an Expression subclass.
#Region " Imports "

#End Region

#Region " BinaryExpression "

Friend Class BinaryExpression
    Inherits Expression

#Region " ** implementation "
    ' ** instance members
    Private _left As Expression
    Private _right As Expression
#End Region

End Class
#End Region
