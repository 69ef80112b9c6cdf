' DAO Access database helpers: closing database and recordset references and clearing the caller's
' variable, compacting a password-protected file in place through a temporary copy, and testing
' whether a property collection holds a name.
Imports System.Reflection
Imports DAO

Namespace Common.Data
    Public Class Mdb
        Public Shared Sub CloseDB(ByRef DB As DAO.Database)
            If DB IsNot Nothing Then
                DB.Close()
            End If
            ' ByRef lets this clear the caller's variable, so a second call does nothing.
            DB = Nothing
        End Sub

        Public Shared Sub CloseRS(ByRef RS As DAO.Recordset)
            If RS IsNot Nothing Then
                RS.Close()
            End If
            RS = Nothing
        End Sub

        Public Shared Function Achive(ByVal DaoEngine As DAO.DBEngine, ByVal File As String, ByVal PassWord As String) As Boolean
            Dim TempFile As String = Common.Io.File.NewWritableFile(File)
            Try
                ' The source password opens the original, and the destination connect string gives
                ' the compacted copy the same password.
                DaoEngine.CompactDatabase(File, TempFile, ";LANGID=0x0412;CP=949;COUNTRY=0;pwd=" & PassWord, Missing.Value, ";pwd=" & PassWord)
                Try
                    ' The original is replaced only after compaction succeeds.
                    System.IO.File.Delete(File)
                    System.IO.File.Move(TempFile, File)
                    Return True
                Catch ex As Exception
                    Return False
                End Try
            Catch ex As Exception
                ' A partial copy left by a failed compaction is removed.
                Try
                    System.IO.File.Delete(TempFile)
                Catch
                End Try
                Return False
            End Try
        End Function

        Public Shared Function IsThere(ByVal Properties As DAO.Properties, ByVal PropertyName As String) As Boolean
            Try
                ' Indexing a missing name throws, which the handler turns into False.
                Dim v As Object = Properties(PropertyName)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
