<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReplaceForChangeFormula
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FindTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChangeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FindLabel As System.Windows.Forms.Label
    Friend WithEvents ChangeLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents RangeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SelectBlockRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AllRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RangeFieldGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PartCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FormulaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NameCheckBox As System.Windows.Forms.CheckBox
End Class
