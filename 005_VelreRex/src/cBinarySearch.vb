''' <summary>
''' A generic class whose only state is a case-insensitive comparer field.
''' </summary>
Public Class cBinarySearch(Of T)

    Private _comparer As System.Collections.CaseInsensitiveComparer
     
End Class
