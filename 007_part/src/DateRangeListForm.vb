' Declares an empty, Friend-scoped DateRangeListForm class.
Imports C1.Win.C1FlexGrid

Friend Class DateRangeListForm
End Class
