''' <summary>
''' Form class whose only declared state is a Boolean, _bIsCanceled.
''' </summary>
Public Class frmListChoice
    Dim _bIsCanceled As Boolean
End Class
