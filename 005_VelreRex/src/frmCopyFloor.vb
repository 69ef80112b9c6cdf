''' <summary>
''' Stores a copy-list name through CopyListName, backed by mCopyList, next to a placeholder-text
''' constant and a string array field.
''' </summary>
Public Class frmCopyFloor
    Private mCopyList As String
    Private Const md_Null As String = "작업 없음"

    Dim aCopyList() As String
    Public Property CopyListName() As String
        Get
            Return mCopyList
        End Get
        Set(ByVal value As String)
            mCopyList = value
        End Set
    End Property


End Class
