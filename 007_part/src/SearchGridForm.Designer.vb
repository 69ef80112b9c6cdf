<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchGridForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridList As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GridDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Public WithEvents StatusSeparator As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusText As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents StatusCell As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusBlock As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FieldOptionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditCloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SearchFieldBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchKindBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MemoEdit As System.Windows.Forms.RichTextBox
End Class
