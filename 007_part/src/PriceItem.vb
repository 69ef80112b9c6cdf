' Holds one price list entry with code, name, unit, category, price and rate, all fixed at
' construction except the price, which can be changed afterwards.
Imports System.ComponentModel

Class PriceItem
    Public Sub New(ByVal code As String, ByVal name As String, ByVal unit As String, ByVal category As String, ByVal price As Double, ByVal rate As Double)
        Me._code = code
        Me._name = name
        Me._unit = unit
        Me._category = category
        Me._price = price
        Me._rate = rate
    End Sub
    Public ReadOnly Property Code() As String
        Get
            Return Me._code
        End Get
    End Property
    Private _code As String
    Public ReadOnly Property Name() As String
        Get
            Return Me._name
        End Get
    End Property
    Private _name As String
    Public ReadOnly Property Unit() As String
        Get
            Return Me._unit
        End Get
    End Property
    Private _unit As String
    Public ReadOnly Property Category() As String
        Get
            Return Me._category
        End Get
    End Property
    Private _category As String
    ''' <summary>
    ''' Price is stored as a Double but exposed as a Decimal, so each get and set converts, and a
    ''' Decimal with more digits than a Double holds loses precision once set.
    ''' </summary>
    Public Property Price() As Decimal
        Get
            ' CDec throws if the stored Double is NaN, infinite or outside Decimal's range, which
            ' the constructor's Double argument permits.
            Return CDec(Me._price)
        End Get
        Set(ByVal value As Decimal)
            Me._price = CDbl(value)
        End Set
    End Property
    Private _price As Double
    Public ReadOnly Property Rate() As Double
        Get
            Return Me._rate
        End Get
    End Property
    Private _rate As Double
End Class
