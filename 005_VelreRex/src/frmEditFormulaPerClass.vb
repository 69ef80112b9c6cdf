' Holds the form's state: two-level formula lookups keyed by strings, DAO recordsets and a
' database handle, grid row and column tracking, and the current edit mode.
Option Strict On

Imports Microsoft.Office.Interop.Access.Dao
Imports C1.Win.C1FlexGrid.Classic
Imports C1.Win.C1FlexGrid

Partial Public Class frmEditFormulaPerClass

    Private Class FormulaEntry
        Public Formula As String
        Public Description As String
    End Class

    ''' <summary>
    ''' The outer string key selects an inner dictionary, and its string key selects a FormulaEntry.
    ''' </summary>
    Private formulasByClass As Dictionary(Of String, Dictionary(Of String, FormulaEntry))
    Private delimiterChars() As Char
    Private columnIndexes() As Integer

    Private Enum LoadState
        NONE = 0
        ERR = 1
        OPENED = 2
    End Enum

    Private formulaRecordset As Recordset
    Private entryRecordset As Recordset
    Private classRecordset As Recordset
    Private dictionaryDatabase As Database
    Private bufferRecordset As Recordset

    ''' <summary>
    ''' Starts at -2, a value no grid row index and not -1 can match.
    ''' </summary>
    Private previousRow As Integer = -2
    Private isChanged As Boolean
    Private currentClassName As String
    Private isBusy As Boolean
    Private rowMap As Dictionary(Of Integer, Integer)
    Private currentRow As Integer
    Private currentColumn As Integer
    Private Enum EditMode
        pmNONE = 0
        pmNORMAL = 1
        pmBUFFER = 2
    End Enum
    ''' <summary>
    ''' Since pmNONE is 0, the form starts in that mode until this field is assigned.
    ''' </summary>
    Private currentEditMode As EditMode
    Private errorGraphView As ErrorGraph
End Class
