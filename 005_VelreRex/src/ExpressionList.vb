#Region " Imports "

#End Region

#Region " ExpressionList "

Partial Friend Class ExpressionList
    Inherits Expression
    Implements IEnumerable

#Region " ** implementation "

    ' ** instance members
    Private _items As Object
#End Region

End Class
#End Region
