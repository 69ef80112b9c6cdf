' Holds one contact's salutation, name, email and phone as strings fixed by the constructor and
' exposed only through read-only properties.
Imports System.ComponentModel

Class Contact
    ''' <summary>
    ''' Stores the four arguments exactly as given, with no trimming, validation or null check, so a
    ''' Nothing argument comes back as Nothing.
    ''' </summary>
    Public Sub New(ByVal salutation As String, ByVal name As String, ByVal email As String, ByVal phone As String)
        Me._salutation = salutation
        Me._name = name
        Me._email = email
        Me._phone = phone
    End Sub
    Public ReadOnly Property Salutation() As String
        Get
            Return Me._salutation
        End Get
    End Property
    Private _salutation As String
    Public ReadOnly Property Name() As String
        Get
            Return Me._name
        End Get
    End Property
    Private _name As String
    Public ReadOnly Property Email() As String
        Get
            Return Me._email
        End Get
    End Property
    Private _email As String
    Public ReadOnly Property Phone() As String
        Get
            Return Me._phone
        End Get
    End Property
    Private _phone As String
End Class
