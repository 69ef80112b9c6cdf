Imports System.Globalization
Partial Public Class Expression
    Implements IComparable(Of Expression)

    ''' <summary>
    ''' Shared by every Expression instance, so changing it affects all of them.
    ''' </summary>
    Private Shared _culture As System.Globalization.CultureInfo
    Friend _rootNode As ParameterBinding

    ''' <summary>
    ''' Orders by the root tokens' Payload; a missing token counts as Nothing.
    ''' </summary>
    Public Function CompareTo(ByVal other As Expression) As Integer Implements IComparable(Of Expression).CompareTo
        Return Collections.Comparer.Default.Compare(_rootNode?.Payload, other._rootNode?.Payload)
    End Function

End Class
