' Declares the form's selected-key field, a string that starts as Nothing.
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Partial Friend Class AnniversaryEditForm
    Private _selectedKey As String
End Class
