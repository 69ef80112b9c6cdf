<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnniversaryEditForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents YearlyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HolidayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents LunarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AnniversaryGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents FieldOptionButton As System.Windows.Forms.Button
End Class
