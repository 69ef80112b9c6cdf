' Declares the frmConfig form class with no members of its own.
Imports VelreRex.Common.Windows

Public Class frmConfig

End Class
