' Exposes a GridDataBinder record source and title publicly and keeps its classic FlexGrid
' private.
Partial Friend Class RecordPickerDialog
    Public _recordSource As GridDataBinder
    Public _title As String

    Private _grid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic

End Class
