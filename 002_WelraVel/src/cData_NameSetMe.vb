' Keeps a DAO recordset, a form reference and a fixed title string for the Me name set.
Imports Microsoft.Office.Interop.Access.Dao
Public Class cData_NameSetMe '네임셋 Me 테이블용
    Private MyRS As Recordset
    Private MyForm As frmSanEntryDic

    Private Const MyTitleName As String = "같은코드의 명칭/규격/단위 일치"


End Class
