<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemGridForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents ItemTree As System.Windows.Forms.TreeView
    Friend WithEvents ItemGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GridAddItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Public WithEvents StatusSeparator As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusMessage As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents CellLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents BlockLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolAddByPrinevikDicMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFieldOptionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditCloseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditAddItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GridSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolUpdateByPrinevikDicMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SearchFieldCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchTextCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SendButton As System.Windows.Forms.ToolStripButton
End Class
