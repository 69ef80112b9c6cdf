<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents WorkFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WorkFileButton As System.Windows.Forms.Button
    Friend WithEvents MainSubFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainSubFileButton As System.Windows.Forms.Button
    Friend WithEvents MainFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainFileButton As System.Windows.Forms.Button
    Friend WithEvents SanDicFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SanDicFileButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
