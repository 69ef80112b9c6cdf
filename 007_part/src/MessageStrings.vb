''' <summary>
''' Holds two Korean message texts as constants that are private to this class.
''' </summary>
Friend Class MessageStrings
    Const NoFieldMessage As String = "필드가 없습니다."
    Const LoadingDataMessage As String = "자료 로딩"
End Class
