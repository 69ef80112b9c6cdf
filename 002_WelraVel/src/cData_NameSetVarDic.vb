' Holds a DAO recordset and database, a form, text and a temporary last count for VarDic.
Imports Microsoft.Office.Interop.Access.Dao

Public Class cData_NameSetVarDic '네임셋 VarDic 테이블용
    Private MyRS As Recordset
    Private MyForm As frmSanEntryDic
    Private MyDB As Database
    Private MyText As String
    Private mTempLastCount As Integer

End Class
