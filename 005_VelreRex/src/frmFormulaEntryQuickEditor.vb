''' <summary>
''' Form class declaring a private enum of four move commands, numbered 0 through 3.
''' </summary>
Public Class frmFormulaEntryQuickEditor
    Private Enum MoveCommand
        MOVEFIRST = 0
        MOVEPREVIOUS = 1
        MOVENEXT = 2
        MOVELAST = 3
    End Enum
End Class
