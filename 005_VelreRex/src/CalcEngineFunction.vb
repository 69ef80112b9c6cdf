''' <summary>
''' Signature for engine functions: they take parsed argument expressions and return any object.
''' </summary>
Public Delegate Function CalcEngineFunction(ByVal parms As List(Of Expression)) As Object
