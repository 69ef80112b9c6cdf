''' <summary>
''' Stores one release-date string as its only field, and declares no methods.
''' </summary>
Public Class cData_Upgrade_VarDB
    Private m_VarDBReleaseDate As String
End Class
