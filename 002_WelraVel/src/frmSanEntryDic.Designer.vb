<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSanEntryDic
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

    Public WithEvents ms As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuFile_Exit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewItem_San As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuEdit_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents spc As System.Windows.Forms.SplitContainer
    Public WithEvents grdDic As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents ss As System.Windows.Forms.StatusStrip
    Public WithEvents tsSep As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents tsCell As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsBlock As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents mnuFile_NewDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_OpenDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents grdList As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents mnuEdit_Sep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsList As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsList_NewList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsList_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsList_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsDic As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsDic_NewItem_San As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsDic_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsDic_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTool As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTool_PickupSanFromMain As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewItem_List As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewItem_Item As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsDic_NewItem_Item As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsDic_NewItem_List As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_MoveList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_Sep3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsDic_MoveList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsDic_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_IsUseSort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Replace As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_RefreshBlockFromMain As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_SaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents spcMenu As System.Windows.Forms.SplitContainer
    Public WithEvents lblSanDicFile As System.Windows.Forms.Label
    Friend WithEvents mnuTool_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_GridOutput_Notepad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_GridOutput_Excel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_AddVarDic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_AddVarDicQuickSan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_EntryNumberSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsDic_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsDic_EntryNumberSet As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_Find As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_Sep5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_NameSetMe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_NameSetProject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_NameSetProject_SanByItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewItem_San_Creator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_ExcelPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_Paste As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsList_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsDic_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsDic_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_SizePaserFormulaWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsDic_SizePaserFormulaWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spc1 As System.Windows.Forms.SplitContainer
    Public WithEvents grdClass As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents cmsClass As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsClass_NewClass As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsClass_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsClass_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewClass As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_AddVarDicByList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_SanSikEditAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_ColorEditAll As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTool_PickupItemFromMain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_Sep8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_MakeSubDicByItemCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_NameSyncToSubDic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_NameSyncToProject As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_NameSyncToIxviTra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_MakeProjectByItemCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_NameSyncToVarDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTool_PickupSanFromMainSub As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTool_PickupItemFromMainSub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_RefreshBlockFromMainSub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_RefreshAllFromMain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_RefreshAllFromMainSub As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_VarDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_AddVarDicBySize As System.Windows.Forms.ToolStripMenuItem
End Class
