<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CodeInputDialog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeadTextBox As System.Windows.Forms.TextBox
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusMessage As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents TailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewCodeLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
End Class
