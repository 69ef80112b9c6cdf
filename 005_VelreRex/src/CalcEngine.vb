''' <summary>
''' Mathematical expression evaluator.
''' Calculates the value of a passed in expression with support for variables and functions.
''' </summary>
Public Class CalcEngine

#Region "Simple Properties"

    Public ErrorMsg As String

    ''' <summary>
    ''' Globalization information, like how decimals are handled.
    ''' </summary>
    Public Property CultureInfo As System.Globalization.CultureInfo
        Get
            ' An unset culture never yields Nothing; it falls back to the current thread
            ' culture, read again on each get, so later thread culture changes apply.
            If m_CultureInfo Is Nothing Then
                Return System.Globalization.CultureInfo.CurrentCulture
            End If
            Return m_CultureInfo
        End Get
        Set(ByVal Value As System.Globalization.CultureInfo)
            ' Assigning Nothing brings back the fallback to the current culture.
            m_CultureInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Data context for expression to be evaluated.
    ''' </summary>
    Public Overridable Property DataContext As Object

    ''' <summary>
    ''' Associates external variables with the Expression Evaluator
    ''' that can be referenced from expressions by name.
    ''' </summary>
    Public ReadOnly Property Variables As Dictionary(Of String, Object)

    Private m_CultureInfo As System.Globalization.CultureInfo

#End Region


#Region "Private Variables"

    Private ParameterList As Dictionary(Of Object, ParameterBinding)

    Private currentParameter As ParameterBinding

    Private DecimalSeparator As Char
    Private ArgumentSeparator As Char
    Private NegativeSign As Char

    Private _curExpression As String

    Private parserIndex As Integer

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' Function to turn expression caching on or off
    ''' </summary>
    Public Property CacheExpressions As Boolean

    Public Property OptimizeExpressions As Boolean

    Public ReadOnly Property Functions As Dictionary(Of String, FunctionDefinition)

    Public Property IdentifierChars As String

    ''' <summary>
    ''' Caches expressions that are parsed.
    ''' </summary>
    Private _expressionCache As ExpressionCache

    Private ExpressionEvaluationCounter As Integer

#End Region


End Class

Friend Class ExpressionCache

    Private _calcEngine As VelreRex.CalcEngine

    ''' <summary>
    ''' Weak references let parsed expressions be reclaimed by the garbage collector, so an entry
    ''' can outlive its target and a hit is only usable while the target is still alive.
    ''' </summary>
    Private _cache As Dictionary(Of String, WeakReference)

    Private _hitCount As Integer

End Class
