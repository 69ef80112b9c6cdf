' Makes the process DPI-aware at startup, before any form is created, and records the screen
' scale.
Namespace My
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            PrinevikRecover.Common.Windows.Dpi.SetDpiAware()
        End Sub
    End Class
End Namespace
