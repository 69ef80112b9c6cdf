' Stand-in for the ComponentOne grid (C1FlexGridClassic and CellRange), which is not served: a
' plain control with the members that the designers call on it.
Namespace C1.Win.C1FlexGrid.Classic
    Public Class C1FlexGridClassic
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property DefaultRow As String

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace C1.Win.C1FlexGrid
    Public Structure CellRange
    End Structure
End Namespace
