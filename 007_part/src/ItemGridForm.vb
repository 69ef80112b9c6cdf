Partial Class ItemGridForm

    Public ShowAllItems As Boolean
    Public Items As List(Of PriceItem)
    Private Const TitleSeparator As String = " - "
    Private Const IntegratedField As String = "통합필드"
    ''' <summary>
    ''' Holds ItemRS until assigned, because ItemRS is the enum's zero value.
    ''' </summary>
    Private currentItemKind As ItemKind
    Private isModified As Boolean
    Private selectedField As String

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Enum ItemKind As Integer
        ItemRS = 0
        ItemClassRS = 1
    End Enum

End Class
