' Declares two menu caption constants and one string field for this partial form.
Option Strict On
Option Explicit On
Imports System.Drawing.Printing
Imports C1.Win.C1FlexGrid
Imports System.Windows.Forms.ToolStripMenuItem

Partial Class CustomerForm
    ''' <summary>
    ''' In each caption, &amp;R makes R the menu access key.
    ''' </summary>
    Private Const REG_HOT As String = "중요거래처 등록(&R)"
    Private Const UNREG_HOT As String = "중요거래처 해제(&R)"
    Private mstrBossName As String
End Class
