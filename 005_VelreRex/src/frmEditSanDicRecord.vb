' Form class exposing a public DAO Recordset field, Nothing until something assigns it.
Imports Microsoft.Office.Interop.Access.Dao

Public Class frmEditSanDicRecord
    Public SanDicRS As Recordset
End Class
