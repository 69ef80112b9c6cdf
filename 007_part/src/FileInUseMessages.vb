''' <summary>
''' Holds a two-line file-in-use warning and a string-keyed message dictionary.
''' </summary>
Class FileInUseMessages

    Private Const FileInUseMessage As String = "파일이 사용중입니다." & vbCrLf & vbCrLf & "파일을 닫고 작업하세요"

    Private messages As Dictionary(Of String, String)

End Class
