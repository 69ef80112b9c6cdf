' Describes one table column, keeping name, data type and size as strings and converting the last
' two on every read.
Imports System.ComponentModel

Class TableField
    Public Sub New(ByVal name As String, ByVal dataType As String, ByVal size As String)
        Me._name = name
        Me._dataType = dataType
        Me._size = size
    End Sub
    Public ReadOnly Property Name() As String
        Get
            Return Me._name
        End Get
    End Property
    Private _name As String
    Public ReadOnly Property DataType() As Microsoft.Office.Interop.Access.Dao.DataTypeEnum
        Get
            ' The stored type text must parse as an integer, e.g. "10" gives the enum value 10;
            ' non-numeric text makes CInt throw.
            Return CType(CInt(Me._dataType), Microsoft.Office.Interop.Access.Dao.DataTypeEnum)
        End Get
    End Property
    Private _dataType As String
    Public ReadOnly Property Size() As Integer
        Get
            ' CInt rounds "2.5" to 2 by banker's rounding; empty or non-numeric text throws.
            Return CInt(Me._size)
        End Get
    End Property
    Private _size As String
End Class
