' Stand-in for DAO, the Access database engine, which can't be had here. A .mdb file under this
' stand-in is an SQLite file, worked through Mono.Data.Sqlite.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Microsoft.Office.Interop.Access.Dao
    Public Enum DataTypeEnum
        dbText = 10
    End Enum

    Public Class DBEngine
        Public Function OpenDatabase(ByVal Name As String) As Database
            Return New Database(Name)
        End Function

        ''' <summary>
        ''' The locale, options and password arguments have no effect here.
        ''' </summary>
        Public Sub CompactDatabase(ByVal SrcName As String, ByVal DstName As String, Optional ByVal DstLocale As Object = Nothing,
                                   Optional ByVal Options As Object = Nothing, Optional ByVal SrcLocale As Object = Nothing)
            Dim source As New Database(SrcName)
            Try
                source.Run("VACUUM INTO @p0", DstName)
            Finally
                source.Close()
            End Try
        End Sub
    End Class

    Public Class Database
        ''' <summary>
        ''' The database's properties live in this table, named as Access names its system tables.
        ''' </summary>
        Private Const PropertyTable As String = "MSysDbProperties"
        ''' <summary>
        ''' Access's Attributes for a system object (dbSystemObject).
        ''' </summary>
        Private Const SystemObject As Integer = &H80000002
        Private ReadOnly _connection As SqliteConnection

        Friend Sub New(ByVal Name As String)
            _connection = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = Name, .FailIfMissing = True}.ToString())
            _connection.Open()
        End Sub

        ''' <summary>
        ''' Runs Access SQL, rewriting only what SQLite lacks: the * of "Delete * From", and an
        ''' external table [;DATABASE=path].[T], whose file is attached for this statement.
        ''' </summary>
        Public Sub Execute(ByVal Query As String)
            Dim sql As String = Regex.Replace(Query, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim external As Match = Regex.Match(sql, "\[;DATABASE=([^\]]*)\]")
            If Not external.Success Then
                Run(sql)
                Return
            End If
            Run("ATTACH DATABASE @p0 AS external", external.Groups(1).Value)
            Try
                Run(sql.Replace(external.Value, "external"))
            Finally
                Run("DETACH DATABASE external")
            End Try
        End Sub

        Public ReadOnly Property TableDefs As List(Of TableDef)
            Get
                Dim result As New List(Of TableDef)
                Using command = Prepare("SELECT name FROM sqlite_master WHERE type = 'table'"), reader = command.ExecuteReader()
                    While reader.Read()
                        Dim name As String = reader.GetString(0)
                        Dim isSystem As Boolean = name.StartsWith("MSys") OrElse name.StartsWith("sqlite_")
                        result.Add(New TableDef With {.Name = name, .Attributes = If(isSystem, SystemObject, 0)})
                    End While
                End Using
                Return result
            End Get
        End Property

        Public ReadOnly Property Properties As Properties
            Get
                Return New Properties(Me)
            End Get
        End Property

        ''' <summary>
        ''' The type has no effect here: SQLite keeps the value as given.
        ''' </summary>
        Public Function CreateProperty(ByVal Name As String, ByVal Type As Object, ByVal Value As Object) As [Property]
            Return New [Property](Nothing, Name, Value)
        End Function

        Public Sub Close()
            _connection.Close()
        End Sub

        Friend Function ReadProperties() As List(Of [Property])
            Dim result As New List(Of [Property])
            Using command = Prepare("SELECT count(*) FROM sqlite_master WHERE type = 'table' AND name = @p0", PropertyTable)
                If CLng(command.ExecuteScalar()) = 0 Then Return result
            End Using
            Using command = Prepare("SELECT Name, Value FROM " & PropertyTable), reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(New [Property](Me, reader.GetString(0), reader.GetValue(1)))
                End While
            End Using
            Return result
        End Function

        Friend Sub AppendProperty(ByVal Name As String, ByVal Value As Object)
            Run("CREATE TABLE IF NOT EXISTS " & PropertyTable & " (Name TEXT PRIMARY KEY COLLATE NOCASE, Value)")
            Run("INSERT INTO " & PropertyTable & " (Name, Value) VALUES (@p0, @p1)", Name, Value)
        End Sub

        Friend Sub StoreProperty(ByVal Name As String, ByVal Value As Object)
            Run("UPDATE " & PropertyTable & " SET Value = @p1 WHERE Name = @p0", Name, Value)
        End Sub

        Friend Sub Run(ByVal Sql As String, ParamArray Values() As Object)
            Using command = Prepare(Sql, Values)
                command.ExecuteNonQuery()
            End Using
        End Sub

        Private Function Prepare(ByVal Sql As String, ParamArray Values() As Object) As SqliteCommand
            Dim command As New SqliteCommand(Sql, _connection)
            For i As Integer = 0 To Values.Length - 1
                command.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            Return command
        End Function
    End Class

    Public Class TableDef
        Public Property Name As String
        Public Property Attributes As Integer
    End Class

    Public Class Properties
        Implements IEnumerable

        Private ReadOnly _database As Database

        Friend Sub New(ByVal Database As Database)
            _database = Database
        End Sub

        ''' <summary>
        ''' Raises an error when the database has no property of that name, as DAO does.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Name As String) As [Property]
            Get
                Dim found As [Property] = _database.ReadProperties().Find(Function(p) String.Equals(p.Name, Name, StringComparison.OrdinalIgnoreCase))
                If found Is Nothing Then Throw New ArgumentException("Property not found: " & Name)
                Return found
            End Get
        End Property

        Public Sub Append(ByVal [Object] As [Property])
            _database.AppendProperty([Object].Name, [Object].Value)
            [Object].Owner = _database
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _database.ReadProperties().GetEnumerator()
        End Function
    End Class

    Public Class [Property]
        Friend Owner As Database
        Private _value As Object

        Friend Sub New(ByVal Owner As Database, ByVal Name As String, ByVal Value As Object)
            Me.Owner = Owner
            Me.Name = Name
            _value = Value
        End Sub

        Public ReadOnly Property Name As String

        ''' <summary>
        ''' Setting the value of a database's property stores it in that database.
        ''' </summary>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                If Owner IsNot Nothing Then Owner.StoreProperty(Name, value)
                _value = value
            End Set
        End Property
    End Class

    Public Class Recordset
        ''' <summary>
        ''' Nothing here opens a recordset, so there is nothing to release.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class
End Namespace
