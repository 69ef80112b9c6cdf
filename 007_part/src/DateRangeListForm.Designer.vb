<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateRangeListForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents SetFolderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExcelButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UseTermCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
End Class
