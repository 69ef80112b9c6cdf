<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditFormulaPerClass
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Public WithEvents grdFinded As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents ms As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents grdFormula As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Public WithEvents ts As System.Windows.Forms.ToolStrip
    Friend WithEvents SearchFieldBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolbarSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeEntryButton As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbSearchDefault As System.Windows.Forms.ToolStripButton
    Public WithEvents ss As System.Windows.Forms.StatusStrip
    Public WithEvents tsSep As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents tsCell As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsBlock As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolbarSeparator2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents tsbSearchEntryGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeEntryMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSearch_Default As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSearch_EntryGroup As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_InsertByEntry As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_CreateNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorMapBox As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorRemarkLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolbarSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectSameEntryMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsbSelectSameEntry As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeTextMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSearch_ScreenUsedEntry As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTool_OutputExcel As System.Windows.Forms.ToolStripMenuItem
End Class
