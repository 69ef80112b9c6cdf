''' <summary>
''' Keeps a shared decimal scale factor and declares the user32 SetProcessDPIAware import.
''' </summary>
Friend Class DpiHelper
    Private Shared scaleFactor As Decimal

    Private Declare Ansi Function SetProcessDPIAware Lib "user32" () As Boolean
End Class
