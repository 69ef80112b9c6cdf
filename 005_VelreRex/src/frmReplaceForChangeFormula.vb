''' <summary>
''' Holds six private string constants naming parameters (FindString, ChangeString,
''' RangeSelectBlock, IsPart, IsName and IsFormula) and one private field, ResourceFile, typed as a
''' plain Object.
''' </summary>
Public Class frmReplaceForChangeFormula

    '===================================================================================
    '패러메타
    '===================================================================================
    Const PARAM_FIND_STRING As String = "FindString"
    Const PARAM_CHANGE_STRING As String = "ChangeString"
    Const PARAM_RANGE_SELECT_BLOCK As String = "RangeSelectBlock"
    Const PARAM_IS_PART As String = "IsPart"
    Const PARAM_IS_NAME As String = "IsName"
    Const PARAM_IS_FORMULA As String = "IsFormula"

    Private ResourceFile As Object



End Class
