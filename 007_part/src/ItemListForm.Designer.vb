<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemListForm
    Inherits System.Windows.Forms.Form

    'Windows 폼 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileOpenMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolInputItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolInputItemMultiSheetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents ListGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents ToolSeparator2Menu As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolItemDicMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFieldOptionListMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFieldOptionItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSeparator1Menu As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileNewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditDeleteListMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ItemDicButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InputItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents InputItemMultiSheetButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExcelBlockButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddScheduleButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExcelSearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FileSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileCloseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditAddItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddItemButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditAddListMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelBlockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelSearchProjectMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelSumPerDayMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelSumPerDayButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ItemContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ItemContextAddItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemContextSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ItemContextDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ListContextAddListMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListContextSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListContextDeleteListMenu As System.Windows.Forms.ToolStripMenuItem
End Class
