' Wraps a C1FlexGridClassic grid and nests a private class that groups row records under string
' keys.
Imports C1.Win.C1FlexGrid.Classic

Public Class cGridOutput
    Private pGrid As C1FlexGridClassic


    Private Class cAdjOneRegData


        ''' <summary>
        ''' One row record: entry, code, spec, unit and three ImSi strings.
        ''' </summary>
        Public Structure sSamSanL
            Dim s_Entry As String
            Dim s_Code As String
            Dim s_Spec As String
            Dim s_Unit As String
            Dim s_ImSi1 As String
            Dim s_ImSi2 As String
            Dim s_ImSi3 As String
        End Structure
        ''' <summary>
        ''' Each key maps to a list, so one key can hold many rows.
        ''' </summary>
        Public p_SanL As Dictionary(Of String, List(Of sSamSanL))
        Public p_DicName As Dictionary(Of String, String)



        ''' <summary>
        ''' A Boolean flag for each string key.
        ''' </summary>
        Private pSan_NotEmpty As Dictionary(Of String, Boolean)
    End Class
End Class
