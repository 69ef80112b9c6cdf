<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFind
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FindTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FindLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents WholeWordCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TableLabel As System.Windows.Forms.Label
    Public WithEvents grdResult As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents LocateButton As System.Windows.Forms.Button
    Friend WithEvents EditableCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents tsListMove As System.Windows.Forms.ToolStrip
    Public WithEvents tsbList_MoveFirst As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbList_MovePrevious As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbList_MoveNext As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbList_MoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListSeparator As System.Windows.Forms.ToolStripSeparator
    Public WithEvents tsbFormula_MoveFirst As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MovePrevious As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MoveNext As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MoveLast As System.Windows.Forms.ToolStripButton
    Public WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents MoveMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_First As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_Previous As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_Next As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_Last As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuMove_Formula_First As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_Previous As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_Next As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_Last As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
