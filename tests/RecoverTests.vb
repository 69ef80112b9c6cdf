' Drives the frmOldProject recovery screen against SQLite .mdb files kept in a per-test temporary
' folder. Helpers build the damaged and sample files and fill both path boxes. They click
' btnRecover while a timer reads and closes the resulting message box, then query the output file
' for its rows and properties. Other tests check that Mdb.Achive leaves a bad file untouched, that
' btnRecover is enabled only when both paths are set, and that the file picker behaves. xUnit
' makes a new instance per test, so every test gets a fresh form and folder, and Dispose removes
' both.
Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports PrinevikRecover

Public Class RecoverTests
    Implements IDisposable

    ''' <summary>
    ''' The Guid name keeps each test's files apart; Dispose deletes the folder along with
    ''' everything in it.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
    Private ReadOnly form As New frmOldProject()

    Public Sub New()
        ' Showing the form makes its buttons visible, which PerformClick needs before it will
        ' raise Click.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' SQLite creates a missing file on open, so calling this with no statements still leaves an
    ''' empty database file at the returned path.
    ''' </summary>
    Private Function MakeDb(ByVal name As String, ByVal ParamArray statements() As String) As String
        Dim file As String = Path.Combine(folder, name)
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            For Each statement In statements
                Using command As New SqliteCommand(statement, connection)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return file
    End Function

    ''' <summary>
    ''' Each row becomes its values joined by "|"; for example, Code A1 with Qty 10 gives "A1|10".
    ''' </summary>
    Private Shared Function Rows(ByVal file As String, ByVal sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New SqliteCommand(sql, connection), reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetValue(i))))
                End While
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Runs action while a timer hands each modal window that it opens to answer, which closes it.
    ''' </summary>
    Private Shared Sub WithModal(ByVal action As Action, ByVal answer As Action(Of Form))
        ' The action blocks inside a modal loop that keeps pumping messages, so Tick still fires
        ' every 50 ms and hands the newest modal form to answer. The timer stops only when Using
        ' ends after the action returns.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                                       If dialog IsNot Nothing Then answer(dialog)
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>
    ''' Clicks 복구 and returns the text of the message box that it shows.
    ''' </summary>
    Private Function Recover(ByVal damaged As String, ByVal sample As String) As String
        form.txtErrFile.Text = damaged
        form.txtSampleFile.Text = sample
        Dim message As String = Nothing
        WithModal(AddressOf form.btnRecover.PerformClick,
                  Sub(box)
                      ' The text is read through reflection from the box's private msgbox_text
                      ' field.
                      message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                      box.Close()
                  End Sub)
        Return message
    End Function

    Private Const Tables As String = "CREATE TABLE Items (Code TEXT, Qty INTEGER)"
    ''' <summary>
    ''' This is the same property table that Database.AppendProperty creates, so the recovery code
    ''' can read the properties of both files.
    ''' </summary>
    Private Const Props As String = "CREATE TABLE MSysDbProperties (Name TEXT PRIMARY KEY COLLATE NOCASE, Value)"

    <Fact>
    Public Sub RecoverWritesSampleTablesWithDamagedRowsAndProperties()
        Dim damaged = MakeDb("site.mdb", Tables, "INSERT INTO Items VALUES ('A1', 10), ('A2', 20)", Props,
                             "INSERT INTO MSysDbProperties VALUES ('Title', 'site'), ('Author', 'kim'), ('DesignMasterID', 'd'), ('Connection', 'c')")
        Dim sample = MakeDb("sample.mdb", Tables, "INSERT INTO Items VALUES ('S1', 1)", Props,
                            "INSERT INTO MSysDbProperties VALUES ('Title', 'sample'), ('DesignMasterID', 's')")
        ' Creating site_복구.mdb beforehand forces the output onto the next free name, "site_복구
        ' (1).mdb".
        MakeDb("site_복구.mdb")
        Dim expected = Path.Combine(folder, "site_복구 (1).mdb")

        Dim message = Recover(damaged, sample)

        Assert.StartsWith(expected, message)
        Assert.Equal("복구 완료!", form.tsStatus.Text)
        ' Only the damaged file's rows survive; the sample's S1 row is not carried over.
        Assert.Equal({"A1|10", "A2|20"}, Rows(expected, "SELECT * FROM Items ORDER BY Code"))
        ' Author and Title come from the damaged file, DesignMasterID keeps the sample's value
        ' "s", and the damaged file's Connection property is not copied.
        Assert.Equal({"Author|kim", "DesignMasterID|s", "Title|site"}, Rows(expected, "SELECT * FROM MSysDbProperties ORDER BY Name"))
        ' Four files remain (site, sample, site_복구 and site_복구 (1)), so recovery leaves no extra
        ' files behind.
        Assert.Equal(4, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub MismatchedSampleShowsTheErrorAndLeavesNoFile()
        Dim damaged = MakeDb("site.mdb", Tables, "INSERT INTO Items VALUES ('A1', 10)")
        Dim wider = MakeDb("wider.mdb", "CREATE TABLE Items (Code TEXT, Qty INTEGER, Price REAL)")
        Dim extra = MakeDb("extra.mdb", Tables, "CREATE TABLE Extra (Id INTEGER)")

        ' SQLite's error text reaches the message box unchanged. The wider sample expects 3 values
        ' per row but gets 2. Execute attaches the damaged file as "external", and that file has
        ' no Extra table to copy from.
        Assert.Contains("table Items has 3 columns but 2 values were supplied", Recover(damaged, wider))
        Assert.Contains("no such table: external.Extra", Recover(damaged, extra))
        ' A failed recovery must not leave a partial output file.
        Assert.False(File.Exists(Path.Combine(folder, "site_복구.mdb")))
    End Sub

    <Fact>
    Public Sub AchiveReturnsFalseAndLeavesTheFileAloneWhenCompactionFails()
        Dim broken = Path.Combine(folder, "broken.mdb")
        File.WriteAllText(broken, "not a database")
        ' VACUUM INTO cannot read a text file, so compaction throws and Achive must report False.
        Assert.False(Common.Data.Mdb.Achive(New Microsoft.Office.Interop.Access.Dao.DBEngine(), broken, ""))
        Assert.Equal({broken}, Directory.GetFiles(folder))
        Assert.Equal("not a database", File.ReadAllText(broken))
    End Sub

    <Fact>
    Public Sub RecoverIsEnabledOnlyWhileBothPathsAreSet()
        Assert.False(form.btnRecover.Enabled)
        form.txtErrFile.Text = "a.mdb"
        Assert.False(form.btnRecover.Enabled)
        form.txtSampleFile.Text = "b.mdb"
        Assert.True(form.btnRecover.Enabled)
        ' A path of only whitespace counts as unset.
        form.txtErrFile.Text = " "
        Assert.False(form.btnRecover.Enabled)
    End Sub

    <Fact>
    Public Sub FileButtonsPickAnMdbAndCancelKeepsThePath()
        Dim picked = MakeDb("picked.mdb")
        Dim title As String = Nothing
        Dim types As String = Nothing
        WithModal(AddressOf form.btnSampleFile.PerformClick,
                  Sub(dialog)
                      title = dialog.Text
                      Dim boxes = dialog.Controls.OfType(Of ComboBox).ToList()
                      types = String.Join(",", boxes.SelectMany(Function(b) b.Items.Cast(Of Object)))
                      ' The editable combo box holds the file name, so typing the path there and
                      ' accepting picks that file.
                      boxes.First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = picked
                      dialog.AcceptButton.PerformClick()
                  End Sub)
        Assert.Equal("셈플파일 선택", title)
        Assert.Contains("(*.mdb)", types)
        Assert.Equal(picked, form.txtSampleFile.Text)

        ' Cancelling the dialog must leave the earlier path in place.
        WithModal(AddressOf form.btnSampleFile.PerformClick, Sub(dialog) dialog.CancelButton.PerformClick())
        Assert.Equal(picked, form.txtSampleFile.Text)
    End Sub
End Class
