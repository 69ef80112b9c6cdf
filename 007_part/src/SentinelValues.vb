' Two -1 constants meaning no index or no value, plus a shared index.
Option Strict Off
Option Explicit On
Friend Class SentinelValues
    Public Const NoneIndex As Integer = -1
    Public Const NoneValue As Integer = -1
    Public Shared CurrentIndex As Integer
End Class
