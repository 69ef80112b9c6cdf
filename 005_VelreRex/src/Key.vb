' Holds one integer Value that, being read-only, only a constructor or initializer can assign.
Imports C1.Win.C1FlexGrid

Public Class Key

    Public ReadOnly Property Value As Integer

End Class
