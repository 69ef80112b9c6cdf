' Works out the screen's scale factor relative to 96 DPI on first read and caches it in a shared
' field for all later reads.
Imports System.ComponentModel

Class DisplayHelper
    Private Declare Function SetProcessDpiAware Lib "user32" Alias "SetProcessDPIAware" () As Boolean
    Private Shared _scale As Decimal

    Public Shared ReadOnly Property Scale() As Decimal
        Get
            If _scale > 0 Then
                Return _scale
            Else
                ' Set to 1 first, so if reading the DPI throws, later reads return 1 rather than
                ' retrying.
                _scale = 1
                SetProcessDpiAware()
                Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)
                    ' For example, 144 DPI gives a scale of 1.5.
                    _scale = g.DpiX / 96
                End Using
                Return _scale
            End If
        End Get
    End Property
End Class
