' Holds the grid's current field key plus two fixed Korean names.
Partial Class SearchGridForm
    Private currentFieldKey As String

    Private Const CombinedFieldName As String = "통합필드"
    Private Const CombinedKindName As String = "통합종류"
End Class
