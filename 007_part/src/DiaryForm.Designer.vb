<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaryForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MonthRightButton As System.Windows.Forms.Button
    Friend WithEvents MonthLeftButton As System.Windows.Forms.Button
    Friend WithEvents DiaryGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents MenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditAnniversaryMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditScheduleMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolScheduleDicMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kind1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Kind0CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents ScheduleDicButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ScheduleButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AnniversaryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddScheduleByCustomerButton As System.Windows.Forms.ToolStripButton
End Class
