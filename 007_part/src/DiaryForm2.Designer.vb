<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DiaryForm2
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DiaryText As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Private WithEvents lblTitle As System.Windows.Forms.Label
    Private WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents AlarmCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DayPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DiaryGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents MemoText As System.Windows.Forms.RichTextBox
    Friend WithEvents FieldOptionButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents MoveButton As System.Windows.Forms.Button
    Friend WithEvents MemoEditText As System.Windows.Forms.RichTextBox
    Private WithEvents lblMemo As System.Windows.Forms.Label
    Private WithEvents lblMemoEdit As System.Windows.Forms.Label
    Friend WithEvents MemoEditButton As System.Windows.Forms.Button
    Public WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Public WithEvents SeparatorLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents CellLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents BlockLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
