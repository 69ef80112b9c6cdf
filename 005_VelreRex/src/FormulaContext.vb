' An Expression subclass that holds a list of ExpressionBinding objects, a CultureInfo and a
' CalcEngine reference.
#Region " Imports "

Imports System.Globalization

#End Region

#Region " FormulaContext "

Friend Class FormulaContext
    Inherits Expression

#Region " ** implementation "

    ' ** instance members
    Private _bindings As List(Of ExpressionBinding)
    Private _culture As CultureInfo
    Private _engine As CalcEngine
#End Region

End Class
#End Region
