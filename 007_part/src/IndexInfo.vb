' Describes one table index: its name, its field names as a single string, and primary, unique and
' required flags, all fixed at construction and exposed read-only.
Imports System.ComponentModel

Class IndexInfo
    ''' <summary>
    ''' The three flags are stored independently; nothing here makes a primary index also unique or
    ''' required.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal fieldNames As String, ByVal primary As Boolean, ByVal unique As Boolean, ByVal required As Boolean)
        Me._name = name
        Me._fieldNames = fieldNames
        Me._primary = primary
        Me._unique = unique
        Me._required = required
    End Sub
    Public ReadOnly Property Name() As String
        Get
            Return Me._name
        End Get
    End Property
    Private _name As String
    ''' <summary>
    ''' Returns the field names as the one string passed in; this class does no splitting or parsing
    ''' of it.
    ''' </summary>
    Public ReadOnly Property FieldNames() As String
        Get
            Return Me._fieldNames
        End Get
    End Property
    Private _fieldNames As String
    Public ReadOnly Property Primary As Boolean
        Get
            Return Me._primary
        End Get
    End Property
    Private _primary As Boolean
    Public ReadOnly Property Unique As Boolean
        Get
            Return Me._unique
        End Get
    End Property
    Private _unique As Boolean
    Public ReadOnly Property Required As Boolean
        Get
            Return Me._required
        End Get
    End Property
    Private _required As Boolean
End Class
