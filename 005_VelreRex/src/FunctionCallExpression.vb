' An Expression subclass that pairs a FunctionDefinition with a list of Expression arguments.
#Region " Imports "

#End Region

#Region " FunctionCallExpression "

Friend Class FunctionCallExpression
    Inherits Expression

#Region " ** implementation "

    ' ** instance members
    Private _functionDef As FunctionDefinition
    Private _parms As List(Of Expression)

#End Region

End Class
#End Region
