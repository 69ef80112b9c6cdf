' Holds DAO state for the IxviTra name-set table: a recordset, database, form and text.
Imports Microsoft.Office.Interop.Access.Dao

Public Class cData_NameSetIxviTra '네임셋 IxviTra 테이블용
    Private MyRS As Recordset
    Private MyForm As frmSanEntryDic
    Private pcMyDB As Database
    Private MyText As String

End Class
