Partial Class CustomerPersonSearchForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CustomerGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GridAddCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridDeleteCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridRegHotCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridUnRegHotCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditAddCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditDeleteCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditRegHotCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditUnRegHotCustomItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditCloseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFieldOptionCustomerItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSeparator As System.Windows.Forms.ToolStripSeparator
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Public WithEvents StatusSeparator As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusProgressBar As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents StatusCellLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusBlockLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GridSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GridSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents PersonGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents ToolFieldOptionPersonItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SearchFieldComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchTextComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HotCustomSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HotCustomButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SendButton As System.Windows.Forms.ToolStripButton
End Class
