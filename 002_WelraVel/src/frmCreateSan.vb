''' <summary>
''' Form class holding six pairs of string constants, each name constant (m_cnt prefix) matched with
''' a default text value (m_val prefix).
''' </summary>
Public Class frmCreateSan

    Private Const m_cntHeader As String = "Header"
    Private Const m_valHeader As String = "01234567"

    Private Const m_cntTail As String = "Tail"
    Private Const m_valTail As String = "0"

    ''' <summary>
    ''' The numeric defaults here are stored as text, not numbers.
    ''' </summary>
    Private Const m_cntLength As String = "LengthNumber"
    Private Const m_valLength As String = "3"

    Private Const m_cntStart As String = "StartNumber"
    Private Const m_valStart As String = "1"

    Private Const m_cntEnd As String = "EndNumber"
    Private Const m_valEnd As String = "1"

    Private Const m_cntEntryColor As String = "EntryColor"
    Private Const m_valEntryColor As String = "255"

End Class
