''' <summary>
''' Holds two private constant key names, START_NUMBER and ADD_NUMBER, and three public fields a
''' caller can read: the Boolean ReturnOk and the Long values ReturnStartNumber and ReturnAddNumber.
''' </summary>
Public Class frmInputSeqSet

    '===================================================================================
    '파라메터 설정
    '===================================================================================
    Const PARAM_START_NUMBER As String = "START_NUMBER"
    Const PARAM_ADD_NUMBER As String = "ADD_NUMBER"

    '===================================================================================
    '변수영역

    Public ReturnOk As Boolean
    Public ReturnStartNumber As Long
    Public ReturnAddNumber As Long


End Class
