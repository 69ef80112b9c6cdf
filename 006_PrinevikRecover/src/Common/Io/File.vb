' Builds the first path that does not exist yet, so a caller can write beside a file without
' overwriting anything.
Imports System.IO

Namespace Common.Io
    Public Class File
        Public Shared Function NewWritableFile(ByVal SourceFile As String) As String
            Dim SourceDir, DestFile, SourceFileName As String
            Dim SourceFileEx As String

            SourceDir = Path.GetDirectoryName(SourceFile)
            SourceFileName = Path.GetFileNameWithoutExtension(SourceFile)
            SourceFileEx = Path.GetExtension(SourceFile)

            Dim i As Integer
            ' For an existing data.mdb, tries data (1).mdb, then data (2).mdb, until one is free;
            ' the file itself is not created.
            Do
                If i = 0 Then
                    DestFile = SourceDir & Path.DirectorySeparatorChar & SourceFileName & SourceFileEx
                Else
                    DestFile = SourceDir & Path.DirectorySeparatorChar & SourceFileName & " (" & i & ")" & SourceFileEx
                End If

                If Not System.IO.File.Exists(DestFile) Then
                    Exit Do
                End If
                i += 1
            Loop

            Return DestFile
        End Function
    End Class
End Namespace
