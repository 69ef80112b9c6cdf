Public Class cPrinevikFunc

    Public InternalFuncs As String() 'UDF 내장함수
    ''' <summary>
    ''' Stored apart from the array, so it must be updated whenever InternalFuncs is resized.
    ''' </summary>
    Public InternalFuncsBound As Integer 'UDF 내장함수 크기

    Private _udfIndex As Integer 'UDF DB 인덱스

    'UDF DB 함수
    Private _udfFuncs As Dictionary(Of String, Integer)

    'UDF DB 시나리오 함수
    Private _scenarioFuncs As Dictionary(Of String, Integer)
    Private _scenarioFuncVars As Dictionary(Of String, Integer)

    'UDF DB 변수 변수
    Private _varVars As Dictionary(Of String, Integer)

    'UDF DB 수식 변수
    Private _formulaVars As Dictionary(Of String, Integer)

End Class
