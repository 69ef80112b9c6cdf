''' <summary>
''' Holds a customer list form's grid, selected key, modified flag and section name.
''' </summary>
Friend Class CustomerListForm

    Public _resultGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public SelectedKey As String
    Private _modified As Boolean
    Private _sectionName As String

End Class
