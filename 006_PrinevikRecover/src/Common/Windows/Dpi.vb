' Marks the process DPI-aware and keeps a shared screen scale, which the conversion methods apply
' to pixel values.
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace Common.Windows
    Public Class Dpi
        <DllImport("user32", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
        Private Shared Function SetProcessDPIAware() As Boolean
        End Function

        ''' <summary>
        ''' Stays 1 until SetDpiAware or CheckDpiScale measures the screen.
        ''' </summary>
        Private Shared _Scale As Decimal = 1

        Public Shared ReadOnly Property Scale() As Decimal
            Get
                Return _Scale
            End Get
        End Property

        Public Shared Function SetDpiAware() As Boolean
            Try
                ' If the call fails, the handler returns False and the scale keeps its previous
                ' value.
                SetProcessDPIAware()
                _Scale = GetDpiScale()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Sub CheckDpiScale()
            _Scale = GetDpiScale()
        End Sub

        Private Shared Function GetDpiScale() As Decimal
            Using g As Drawing.Graphics = Drawing.Graphics.FromHwnd(IntPtr.Zero)
                ' 96 DPI is the unscaled baseline, so a 144 DPI screen gives 1.5.
                Return g.DpiY / 96
            End Using
        End Function

        Public Shared Function ConvertDpi(ByVal Value As Integer) As Integer
            ' At scale 1.5, 100 becomes 150; the Decimal product is rounded to Integer on return.
            Return Value * _Scale
        End Function

        Public Shared Function ConvertDpiF(ByVal Value As Double) As Double
            Return Value * _Scale
        End Function

        Public Shared Function InvertDpi(ByVal Value As Integer) As Integer
            ' Zero returns early without dividing.
            If Value = 0 Then Return 0

            Return Value / _Scale
        End Function
    End Class
End Namespace
