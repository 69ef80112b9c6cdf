Imports System.Globalization
Partial Public Class Expression
    Implements IComparable(Of Expression)

    ''' <summary>
    ''' Shared by every Expression instance, so changing it affects all of them.
    ''' </summary>
    Private Shared _culture As System.Globalization.CultureInfo
    Friend _rootNode As ExpressionNode

End Class
