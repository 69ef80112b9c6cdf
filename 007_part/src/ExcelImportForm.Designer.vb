<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelImportForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Public WithEvents SeparatorLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusText As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents CellLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents BlockLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ListGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadDefaultMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents DecimalPointLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DecimalPointCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FieldOptionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpTips As System.Windows.Forms.ToolTip
    Friend WithEvents ReadCustomerMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
