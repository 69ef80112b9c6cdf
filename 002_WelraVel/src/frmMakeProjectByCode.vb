''' <summary>
''' Form class holding a file path, a DAO database with two recordsets, two counters and a
''' string-to-integer dictionary.
''' </summary>
Public Class frmMakeProjectByCode

    Private _szFilePath As String
    Private _db As Microsoft.Office.Interop.Access.Dao.Database

    Private _rsForMain As Microsoft.Office.Interop.Access.Dao.Recordset
    Private _rsForSub As Microsoft.Office.Interop.Access.Dao.Recordset

    Private _nCountOfMainEntry As Integer
    Private _nProgress As Integer

    Private _dicMain As Dictionary(Of String, Integer)

End Class
