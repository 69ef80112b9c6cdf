' Describes a table by a fixed name plus field and index lists that callers assign and can replace
' or edit in place.
Imports System.ComponentModel

Class TableDefinition
    Public Sub New(ByVal name As String)
        Me._name = name
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return Me._name
        End Get
    End Property

    Private _name As String
    ''' <summary>
    ''' Both lists start as Nothing and the getters return the stored list itself, so a list must be
    ''' assigned before items are added.
    ''' </summary>
    Private _fields As List(Of TableField)
    Public Property Fields() As List(Of TableField)
        Get
            Return Me._fields
        End Get
        Set(ByVal value As List(Of TableField))
            Me._fields = value
        End Set
    End Property

    Private _indexes As List(Of IndexInfo)
    Public Property Indexes() As List(Of IndexInfo)
        Get
            Return Me._indexes
        End Get
        Set(ByVal value As List(Of IndexInfo))
            Me._indexes = value
        End Set
    End Property
End Class
