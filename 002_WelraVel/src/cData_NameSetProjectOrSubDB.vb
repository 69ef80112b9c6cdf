Imports Microsoft.Office.Interop.Access.Dao

Public Class cData_NameSetProjectOrSubDB '네임셋 프로젝트 또는 서브DB 테이블용
    Private MyRS As Recordset
    Private MyForm As frmSanEntryDic
    ''' <summary>
    ''' Keeps its own Database, unlike cData_NameSetMe, which holds only MyRS.
    ''' </summary>
    Private pcMyDB As Database
    Private MyText As String


End Class
