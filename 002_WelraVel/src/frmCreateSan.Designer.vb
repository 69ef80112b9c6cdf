<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateSan
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents txtHeader As System.Windows.Forms.TextBox
    Friend WithEvents txtStartNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtEndNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtTail As System.Windows.Forms.TextBox
    Friend WithEvents lblTail As System.Windows.Forms.Label
    Friend WithEvents lblEndNumber As System.Windows.Forms.Label
    Friend WithEvents lblStartNumer As System.Windows.Forms.Label
    Friend WithEvents txtEntryColor As System.Windows.Forms.TextBox
    Friend WithEvents lblEntryColor As System.Windows.Forms.Label
    Friend WithEvents lblLengthNumber As System.Windows.Forms.Label
    Friend WithEvents txtLengthNumber As System.Windows.Forms.TextBox
End Class
