''' <summary>
''' Holds a DAO engine, a source database and a target database, plus a caption constant.
''' </summary>
Class DatabaseSaver
    Const OldVersionCaption As String = "구 버전으로 저장"

    Dim dbEngine As dao.DBEngine
    Dim sourceDb As dao.Database
    Dim targetDb As dao.Database

End Class
