' A RichTextBox subclass that declares the user32 SendMessage entry point with a structure passed
' by reference, which lets the native side read and fill it, along with message constants for
' sending messages to a window handle.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Friend Class ExtendedRichTextBox
    Inherits System.Windows.Forms.RichTextBox

    <DllImport("USER32.DLL", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
    Public Shared Function SendMessage(ByVal hWnd As System.IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByRef lParam As NotifyItemInfo) As IntPtr
    End Function

    '포인터 선언 부분
    Public Structure NotifyItemInfo
        Public HwndFrom As System.IntPtr        'NMHDR값
        Public IdFrom As System.IntPtr
        Public ItemBounds As Rectangle         'RECT
        Public ClientBounds As Rectangle         'RECT
        Public RowIndex As Integer             'UINT
        Public ColumnIndex As Integer
    End Structure

    '포인터 값 선언 부분
    Private Const WM_USER As Integer = 1024
    ''' <summary>
    ''' 1081 is WM_USER (1024) plus 57.
    ''' </summary>
    Private Const EM_FORMATRANGE As Integer = 1081


End Class
