' Works out the screen scale factor on first use and caches it in a shared field, where zero means
' it has not been worked out yet.
Namespace Common.Windows
    Public Class Dpi
        '모니터의 해상도에 따른 화면 배율을 구하는 스케일 클래스
        Private Declare Function SetProcessDPIAware Lib "user32" () As Boolean
        Private Shared mScale As Decimal

        Public Shared ReadOnly Property Scale As Decimal
            Get
                If mScale = 0D Then
                    Try
                        SetProcessDPIAware()
                        Using label As New Label, graphics = label.CreateGraphics
                            ' DpiX divided by the 96 DPI baseline gives the scale, so 144 DPI
                            ' gives 1.5.
                            mScale = graphics.DpiX / 96
                        End Using
                    Catch
                        mScale = 1
                    End Try
                End If
                Return mScale
            End Get
        End Property

    End Class
End Namespace
