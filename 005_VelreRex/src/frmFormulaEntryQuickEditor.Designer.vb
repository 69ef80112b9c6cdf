<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormulaEntryQuickEditor
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Public WithEvents grdInputList As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents GridAddButton As System.Windows.Forms.Button
    Friend WithEvents GridDeleteButton As System.Windows.Forms.Button
    Public WithEvents tsListMove As System.Windows.Forms.ToolStrip
    Friend WithEvents ListMoveSeparator As System.Windows.Forms.ToolStripSeparator
    Public WithEvents ms As System.Windows.Forms.MenuStrip
    Friend WithEvents MoveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditLockCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents tsbList_MoveFirst As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbList_MovePrevious As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbList_MoveNext As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbList_MoveLast As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MoveFirst As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MovePrevious As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MoveNext As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbFormula_MoveLast As System.Windows.Forms.ToolStripButton
    Public WithEvents mnuMove_List_First As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_Previous As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_Next As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_List_Last As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_First As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_Previous As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_Next As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMove_Formula_Last As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PickupCurrentEntryButton As System.Windows.Forms.Button
    Friend WithEvents PickupAllEntryButton As System.Windows.Forms.Button
End Class
