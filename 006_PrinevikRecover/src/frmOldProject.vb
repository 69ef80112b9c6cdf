' Rebuilds a damaged Access .mdb by copying an intact sample database of the same structure,
' emptying its plain tables and refilling them from the damaged file. The two browse buttons fill
' the path boxes, and their change handler enables recovery only when both paths are non-blank.
' psRecover runs the steps in order: copy the sample, open the copy, move records table by table,
' copy database properties, close, then compact. The exclusion dictionary is rebuilt at the start
' of each run and read by CopyProperty.
Imports System.IO


Public Class frmOldProject

#Region " 변수 및 초기화 "

    Private _DE As New DAO.DBEngine
    ''' <summary>
    ''' Comma-separated database property names that CopyProperty skips; psRecover splits this into
    ''' the dictionary below.
    ''' </summary>
    Private Const _NotUse_Properties As String = "DesignMasterID,Connection"
    ''' <summary>
    ''' Only ContainsKey is consulted; the Boolean value is never read.
    ''' </summary>
    Private _NotUseProperiesDict As New Dictionary(Of String, Boolean)

#End Region

#Region " 폼 "

    Private Sub btnErrFile_Click(ByVal sender As Object, ByVal e As EventArgs) _
            Handles btnErrFile.Click

        Dim FilePath As String = GetOpenFile("오류파일 선택")
        If FilePath.Length <> 0 Then txtErrFile.Text = FilePath
    End Sub

    Private Sub btnSampleFile_Click(ByVal sender As Object, ByVal e As EventArgs) _
            Handles btnSampleFile.Click

        Dim FilePath As String = GetOpenFile("셈플파일 선택")
        If FilePath.Length <> 0 Then txtSampleFile.Text = FilePath
    End Sub

    Private Sub btnRecover_Click(ByVal sender As Object, ByVal e As EventArgs) _
            Handles btnRecover.Click

        psRecover(txtErrFile.Text, txtSampleFile.Text)
    End Sub

    ''' <summary>
    ''' Returns an empty string on cancel, so the callers leave the previous path in the box.
    ''' </summary>
    Private Function GetOpenFile(ByVal Title As String) As String

        Dim OFDlg As New OpenFileDialog
        OFDlg.Title = Title
        OFDlg.Filter = "(*.mdb)|*.mdb"
        If OFDlg.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
            GetOpenFile = ""
        Else
            GetOpenFile = OFDlg.FileName
        End If
        OFDlg.Dispose()
    End Function

    Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As EventArgs) _
            Handles txtErrFile.TextChanged, txtSampleFile.TextChanged

        ' Trimming keeps the button disabled when a box holds only spaces.
        btnRecover.Enabled = txtErrFile.Text.Trim.Length <> 0 AndAlso
            txtSampleFile.Text.Trim.Length <> 0
    End Sub

#End Region

#Region " 루틴 "

    Private Sub psRecover(ByVal ErrorFile As String, ByVal SampleFile As String)

        '' 속성 복구에 사용 하지 않을 속성이름들을 사전에 추가시킴
        _NotUseProperiesDict = New Dictionary(Of String, Boolean)
        ' Dictionary.Add throws on a repeated key, so each name may appear only once in the
        ' constant.
        For Each PropertyName As String In _NotUse_Properties.Split(CChar(","))
            _NotUseProperiesDict.Add(PropertyName, True)
        Next

        Dim RecoverFile As String = ""
        Dim RecoverDB As DAO.Database = Nothing

        Try

            '=============================================================================
            '-- 작업파일 복사
            '=============================================================================

            Dim DirPath As String = Path.GetDirectoryName(ErrorFile)
            Dim FileName As String = Path.GetFileNameWithoutExtension(ErrorFile)
            Dim Extension As String = Path.GetExtension(ErrorFile)
            ' Target sits beside the damaged file with "_복구" before the extension, e.g.
            ' C:\a\job.mdb gives C:\a\job_복구.mdb, and the path returned by NewWritableFile is the
            ' one used from here on.
            RecoverFile = Common.Io.File.NewWritableFile(DirPath & Path.DirectorySeparatorChar _
                        & FileName & "_복구" & Extension)
            ' File.Copy without overwrite throws if the target already exists.
            File.Copy(SampleFile, RecoverFile)

            '=============================================================================
            '-- 작업파일 열기
            '=============================================================================

            RecoverDB = _DE.OpenDatabase(RecoverFile)

            '=============================================================================
            '-- 레코드 복원
            '=============================================================================

            Dim tbList As List(Of String) = GetTableList(RecoverDB)
            Dim SQL As String = ""
            For Each TableName As String In tbList

                psStatus("테이블 복구: " & TableName)

                '' 셈플 전부 삭제
                SQL = "Delete * From [" & TableName & "]"
                ' Sample rows are cleared first so the result holds only the damaged file's
                ' records.
                RecoverDB.Execute(SQL)

                '' 오류파일의 레코드 추가
                SQL = "INSERT INTO [" & TableName & "] SELECT * FROM " _
                    & "[;DATABASE=" & ErrorFile & "].[" & TableName & "]"
                RecoverDB.Execute(SQL)
            Next

            '=============================================================================
            '-- 속성 복구
            '=============================================================================

            Dim ErrorDB As DAO.Database = _DE.OpenDatabase(ErrorFile)
            ' Run after the records are moved while both databases are open.
            CopyProperty(ErrorDB, RecoverDB)
            Common.Data.Mdb.CloseDB(ErrorDB)

            '=============================================================================
            '-- 복구 완료 처리
            '=============================================================================

            Common.Data.Mdb.CloseDB(RecoverDB)

            psStatus("데이타 최적화(압축)")
            Common.Data.Mdb.Achive(_DE, RecoverFile, "")

            psStatus("복구 완료!")
            MessageBox.Show(RecoverFile & vbCrLf & vbCrLf & "위 파일로 복구 성공!")
        Catch ex As Exception
            ' The partial copy is closed and deleted; a failed delete is ignored so the original
            ' error is still shown.
            Common.Data.Mdb.CloseDB(RecoverDB)
            Try
                File.Delete(RecoverFile)
            Catch
            End Try
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf _
                            & "위 오류 메시지에 ""알 수 없는 파일 이름 '??'이(가) 있습니다""라고 " _
                            & "나오면 구조가 맞지 않으므로, 셈플공사를 다른파일로 설정해야 함")
        End Try

    End Sub

    Private Sub psStatus(ByVal StatusMessage As String)
        tsStatus.Text = StatusMessage
        ' Forces a repaint because the whole recovery runs on the UI thread without yielding.
        ss.Refresh()
    End Sub

    Private Sub CopyProperty(ByVal ErrorDB As DAO.Database, ByVal RecoverDB As DAO.Database)

        psStatus("데이타베이스 속성 복구")
        For Each Prop As DAO.Property In ErrorDB.Properties
            ' Existing properties are overwritten and missing ones appended as text; any error on
            ' one property is swallowed so the rest are still copied.
            If _NotUseProperiesDict.ContainsKey(Prop.Name) = False Then
                Try
                    If Common.Data.Mdb.IsThere(RecoverDB.Properties, Prop.Name) = True Then
                        RecoverDB.Properties(Prop.Name).Value = Prop.Value
                    Else
                        RecoverDB.Properties.Append(RecoverDB.CreateProperty _
                                (Prop.Name, DAO.DataTypeEnum.dbText, Prop.Value))
                    End If
                Catch

                End Try
            End If
        Next
    End Sub

    Private Function GetTableList(ByVal DB As DAO.Database) As List(Of String)

        GetTableList = New List(Of String)
        For Each tb As DAO.TableDef In DB.TableDefs
            ' Attributes of 0 keeps ordinary local tables; system and linked tables carry nonzero
            ' flags and are left out.
            If tb.Attributes = 0 Then GetTableList.Add(tb.Name)
        Next
    End Function

#End Region
End Class
