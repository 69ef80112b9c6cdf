''' <summary>
''' Pairs a callable engine function with its allowed argument-count range.
''' </summary>
Public Class FunctionDefinition    ' -- 함수들의 정의 

    Public [Function] As CalcEngineFunction
    Public ParmMin As Integer
    Public ParmMax As Integer

End Class
