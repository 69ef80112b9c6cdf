' Stores a release-date string and a DAO recordset, and declares no methods.
Imports Microsoft.Office.Interop.Access.Dao
Public Class cData_Upgrade_SanEntryDicDB
    Private m_SanDicReleaseDate As String
    Private mrs_TechDB As Recordset
End Class
