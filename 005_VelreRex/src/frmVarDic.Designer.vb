<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVarDic
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Public WithEvents ms As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuFile_Exit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewVar As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuEdit_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents spc As System.Windows.Forms.SplitContainer
    Public WithEvents grdVar As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents ss As System.Windows.Forms.StatusStrip
    Public WithEvents tsSep As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents tsCell As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsBlock As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents tsSanDic As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents mnuFile_NewDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_OpenDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents grdList As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents mnuEdit_Sep3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents lblVarFile As System.Windows.Forms.Label
    Public WithEvents cmsList As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsList_NewList As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsList_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsList_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsVar As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsVar_NewItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsVar_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsVar_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsVar_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents spc2 As System.Windows.Forms.SplitContainer
    Public WithEvents grdFormula As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents mnuEdit_NewFormula As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsFormula As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsFormula_NewFormula As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsFormula_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsFormula_Sep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsFormula_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsVar_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsVar_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_Paste As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsList_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents spc1 As System.Windows.Forms.SplitContainer
    Public WithEvents grdClass As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Public WithEvents cmsClass As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmsClass_NewClass As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsClass_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents cmsClass_Del As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_NewClass As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_FormulaNameRefreshBySanEntryDic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_IsUseSort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Replace As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_FormulaNameRefreshBySanEntryDicPlus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_FormulaPartNameRefreshBySanEntryDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_SaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_RefreshSharedVar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_VarCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption_EntryEditOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption_EntryEditOption_None As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption_EntryEditOption_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption_EntryEditOption_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption_EntryEditOption_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_ExcelOutPut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spcLabel As System.Windows.Forms.SplitContainer
    Friend WithEvents spcMenu As System.Windows.Forms.SplitContainer
    Public WithEvents lblSanDicFile As System.Windows.Forms.Label
    Public WithEvents mnuEdit_Find As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_CopyFloor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_ExcelOutPut_VarValue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_ExcelInPut_VarValue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_FormulaEntryQuickEditer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_CopyFloor_Auto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_CopyFloor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_CopyFloor_Auto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_VarCalc_F8 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsFormula_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsFormula_PartCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_PartPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsFormula_PreviousEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_NextEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_EntryCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_EntryPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Sep5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView_ListMovePrevious As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView_ListMoveNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsVar_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsVar_ListMovePrevious As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsVar_ListMoveNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Sep6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsFormula_ListMovePrevious As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_ListMoveNext As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit_FindBySanDic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_GetVarBySanDicSanSik As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_ChangeSharedListName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_Sep7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_ListNameNumberSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsList_ListNameNumberSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_SanSikEditAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_FormulaWriteSanSum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_FormulaDeleteSanSum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_FormulaAddPumCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Sep7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsFormula_AddPumCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit_ListNameEndAddSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_ListNameEndAddSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_SanSikEditAll_BASE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Option As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_Sep1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuEdit_FindGroupBySanDic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsClass_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsClass_Paste As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents cmsClass_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit_ListUpChangeFormula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_ExcelInPut_Formula As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool_SansikRemoveSingleParentheses As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_SanEntryDic As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsClass_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsClass_SanDicEntryChangeSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsClass_SanDicEntryChangeAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsClass_SanDicEntryResetSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsClass_SanDicEntryResetAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_Sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmsList_SanDicEntryChangeSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_SanDicEntryChangeAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_SanDicEntryResetSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsList_SanDicEntryResetAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_SanDicEntryChangeSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_SanDicEntryChangeAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_SanDicEntryResetSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_SanDicEntryResetAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_SanDicEntryEditRecord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFormula_Sep8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTool_SelectRowsNotUsedVar As System.Windows.Forms.ToolStripMenuItem
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ms = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_NewDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_OpenDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_SanEntryDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFile_SaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFile_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFile_Sep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Find = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_FindBySanDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_FindGroupBySanDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Sep6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_CopyFloor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_CopyFloor_Auto = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Sep5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_IsUseSort = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Replace = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Sep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_FormulaEntryQuickEditer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_ListUpChangeFormula = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_NewClass = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_NewList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_NewFormula = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_NewVar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_Sep7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEdit_ListNameNumberSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit_ListNameEndAddSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_ExcelOutPut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_ExcelOutPut_VarValue = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_ExcelInPut_VarValue = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTool_GetVarBySanDicSanSik = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_RefreshSharedVar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_ChangeSharedListName = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTool_FormulaNameRefreshBySanEntryDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_FormulaNameRefreshBySanEntryDicPlus = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_FormulaPartNameRefreshBySanEntryDic = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTool_VarCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_VarCalc_F8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_Sep5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTool_FormulaAddPumCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_Sep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTool_SanSikEditAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_SanSikEditAll_BASE = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_FormulaWriteSanSum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_FormulaDeleteSanSum = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_SansikRemoveSingleParentheses = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_ExcelInPut_Formula = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_SelectRowsNotUsedVar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool_Option = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOption_EntryEditOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOption_EntryEditOption_None = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOption_EntryEditOption_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOption_EntryEditOption_2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOption_EntryEditOption_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView_ListMovePrevious = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView_ListMoveNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.spc = New System.Windows.Forms.SplitContainer()
        Me.spc1 = New System.Windows.Forms.SplitContainer()
        Me.grdClass = New C1.Win.C1FlexGrid.Classic.C1FlexGridClassic()
        Me.cmsClass = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsClass_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsClass_NewClass = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsClass_SanDicEntryChangeSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_SanDicEntryChangeAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_SanDicEntryResetSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_SanDicEntryResetAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsClass_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.spcLabel = New System.Windows.Forms.SplitContainer()
        Me.lblSanDicFile = New System.Windows.Forms.Label()
        Me.spc2 = New System.Windows.Forms.SplitContainer()
        Me.lblVarFile = New System.Windows.Forms.Label()
        Me.grdList = New C1.Win.C1FlexGrid.Classic.C1FlexGridClassic()
        Me.cmsList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsList_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsList_NewList = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsList_ListNameNumberSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_ListNameEndAddSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_Sep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsList_SanDicEntryChangeSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_SanDicEntryChangeAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_SanDicEntryResetSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_SanDicEntryResetAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_CopyFloor = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_CopyFloor_Auto = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsList_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsVar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsVar_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsVar_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsVar_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsVar_NewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsVar_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsVar_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsVar_ListMovePrevious = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsVar_ListMoveNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsVar_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsFormula = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsFormula_NewFormula = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_PartCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_PartPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_AddPumCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsFormula_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsFormula_Del = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsFormula_PreviousEntry = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_NextEntry = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_EntryCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_EntryPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_Sep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsFormula_SanDicEntryChangeSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_SanDicEntryChangeAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_SanDicEntryResetSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_SanDicEntryResetAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_SanDicEntryEditRecord = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_Sep8 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmsFormula_ListMovePrevious = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_ListMoveNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsFormula_Sep5 = New System.Windows.Forms.ToolStripSeparator()
        Me.spcMenu = New System.Windows.Forms.SplitContainer()
        Me.grdFormula = New C1.Win.C1FlexGrid.Classic.C1FlexGridClassic()
        Me.ss = New System.Windows.Forms.StatusStrip()
        Me.tsStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsSep = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsCell = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsBlock = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsSanDic = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ms.SuspendLayout()
        CType(Me.spc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spc.Panel1.SuspendLayout()
        Me.spc.Panel2.SuspendLayout()
        Me.spc.SuspendLayout()
        CType(Me.spc1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spc1.Panel1.SuspendLayout()
        Me.spc1.Panel2.SuspendLayout()
        Me.spc1.SuspendLayout()
        CType(Me.grdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsClass.SuspendLayout()
        Me.spcLabel.Panel1.SuspendLayout()
        Me.spcLabel.Panel2.SuspendLayout()
        Me.spcLabel.SuspendLayout()
        CType(Me.spc2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spc2.Panel1.SuspendLayout()
        Me.spc2.Panel2.SuspendLayout()
        Me.spc2.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsList.SuspendLayout()
        Me.cmsVar.SuspendLayout()
        Me.cmsFormula.SuspendLayout()
        CType(Me.spcMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spcMenu.Panel1.SuspendLayout()
        Me.spcMenu.Panel2.SuspendLayout()
        Me.spcMenu.SuspendLayout()
        CType(Me.grdFormula, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ss.SuspendLayout()
        Me.SuspendLayout()
        '
        'ms
        '
        Me.ms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuTool, Me.mnuOption, Me.mnuView})
        Me.ms.Location = New System.Drawing.Point(0, 0)
        Me.ms.Name = "ms"
        Me.ms.Size = New System.Drawing.Size(834, 24)
        Me.ms.TabIndex = 0
        Me.ms.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile_NewDic, Me.mnuFile_OpenDic, Me.mnuFile_SanEntryDic, Me.mnuFile_Sep1, Me.mnuFile_SaveAs, Me.mnuFile_Sep2, Me.mnuFile_Exit, Me.mnuFile_Sep3, Me.mnuFile_Sep4})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(38, 20)
        Me.mnuFile.Text = "파일"
        '
        'mnuFile_NewDic
        '
        Me.mnuFile_NewDic.Name = "mnuFile_NewDic"
        Me.mnuFile_NewDic.Size = New System.Drawing.Size(180, 22)
        Me.mnuFile_NewDic.Text = "새 사전"
        '
        'mnuFile_OpenDic
        '
        Me.mnuFile_OpenDic.Name = "mnuFile_OpenDic"
        Me.mnuFile_OpenDic.Size = New System.Drawing.Size(180, 22)
        Me.mnuFile_OpenDic.Text = "변수사전 열기"
        '
        'mnuFile_SanEntryDic
        '
        Me.mnuFile_SanEntryDic.Name = "mnuFile_SanEntryDic"
        Me.mnuFile_SanEntryDic.Size = New System.Drawing.Size(180, 22)
        Me.mnuFile_SanEntryDic.Text = "산출사전 열기"
        '
        'mnuFile_Sep1
        '
        Me.mnuFile_Sep1.Name = "mnuFile_Sep1"
        Me.mnuFile_Sep1.Size = New System.Drawing.Size(177, 6)
        '
        'mnuFile_SaveAs
        '
        Me.mnuFile_SaveAs.Name = "mnuFile_SaveAs"
        Me.mnuFile_SaveAs.Size = New System.Drawing.Size(180, 22)
        Me.mnuFile_SaveAs.Text = "다른 이름으로 저장"
        '
        'mnuFile_Sep2
        '
        Me.mnuFile_Sep2.Name = "mnuFile_Sep2"
        Me.mnuFile_Sep2.Size = New System.Drawing.Size(177, 6)
        '
        'mnuFile_Exit
        '
        Me.mnuFile_Exit.Name = "mnuFile_Exit"
        Me.mnuFile_Exit.Size = New System.Drawing.Size(180, 22)
        Me.mnuFile_Exit.Text = "끝내기"
        '
        'mnuFile_Sep3
        '
        Me.mnuFile_Sep3.Name = "mnuFile_Sep3"
        Me.mnuFile_Sep3.Size = New System.Drawing.Size(177, 6)
        '
        'mnuFile_Sep4
        '
        Me.mnuFile_Sep4.Name = "mnuFile_Sep4"
        Me.mnuFile_Sep4.Size = New System.Drawing.Size(177, 6)
        '
        'mnuEdit
        '
        Me.mnuEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEdit_Find, Me.mnuEdit_FindBySanDic, Me.mnuEdit_FindGroupBySanDic, Me.mnuEdit_Sep6, Me.mnuEdit_CopyFloor, Me.mnuEdit_CopyFloor_Auto, Me.mnuEdit_Sep5, Me.mnuEdit_Sep2, Me.mnuEdit_IsUseSort, Me.mnuEdit_Copy, Me.mnuEdit_Paste, Me.mnuEdit_Replace, Me.mnuEdit_Sep4, Me.mnuEdit_FormulaEntryQuickEditer, Me.mnuEdit_ListUpChangeFormula, Me.mnuEdit_Sep1, Me.mnuEdit_NewClass, Me.mnuEdit_NewList, Me.mnuEdit_NewFormula, Me.mnuEdit_NewVar, Me.mnuEdit_Sep3, Me.mnuEdit_Del, Me.mnuEdit_Sep7, Me.mnuEdit_ListNameNumberSet, Me.mnuEdit_ListNameEndAddSet})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(38, 20)
        Me.mnuEdit.Text = "편집"
        '
        'mnuEdit_Find
        '
        Me.mnuEdit_Find.Name = "mnuEdit_Find"
        Me.mnuEdit_Find.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_Find.Text = "찾기"
        '
        'mnuEdit_FindBySanDic
        '
        Me.mnuEdit_FindBySanDic.Name = "mnuEdit_FindBySanDic"
        Me.mnuEdit_FindBySanDic.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_FindBySanDic.Text = "산출항목 찾기"
        '
        'mnuEdit_FindGroupBySanDic
        '
        Me.mnuEdit_FindGroupBySanDic.Name = "mnuEdit_FindGroupBySanDic"
        Me.mnuEdit_FindGroupBySanDic.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_FindGroupBySanDic.Text = "그룹 항목 찾기"
        '
        'mnuEdit_Sep6
        '
        Me.mnuEdit_Sep6.Name = "mnuEdit_Sep6"
        Me.mnuEdit_Sep6.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_CopyFloor
        '
        Me.mnuEdit_CopyFloor.Name = "mnuEdit_CopyFloor"
        Me.mnuEdit_CopyFloor.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_CopyFloor.Text = "복사 Floor"
        '
        'mnuEdit_CopyFloor_Auto
        '
        Me.mnuEdit_CopyFloor_Auto.Name = "mnuEdit_CopyFloor_Auto"
        Me.mnuEdit_CopyFloor_Auto.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_CopyFloor_Auto.Text = "복사 Floor"
        '
        'mnuEdit_Sep5
        '
        Me.mnuEdit_Sep5.Name = "mnuEdit_Sep5"
        Me.mnuEdit_Sep5.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_Sep2
        '
        Me.mnuEdit_Sep2.Name = "mnuEdit_Sep2"
        Me.mnuEdit_Sep2.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_IsUseSort
        '
        Me.mnuEdit_IsUseSort.CheckOnClick = True
        Me.mnuEdit_IsUseSort.Name = "mnuEdit_IsUseSort"
        Me.mnuEdit_IsUseSort.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_IsUseSort.Text = "SORT 사용"
        '
        'mnuEdit_Copy
        '
        Me.mnuEdit_Copy.Name = "mnuEdit_Copy"
        Me.mnuEdit_Copy.ShortcutKeyDisplayString = "Ctrl+c"
        Me.mnuEdit_Copy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuEdit_Copy.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_Copy.Text = "복사"
        '
        'mnuEdit_Paste
        '
        Me.mnuEdit_Paste.Name = "mnuEdit_Paste"
        Me.mnuEdit_Paste.ShortcutKeyDisplayString = "Ctrl+v"
        Me.mnuEdit_Paste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuEdit_Paste.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_Paste.Text = "붙여넣기"
        '
        'mnuEdit_Replace
        '
        Me.mnuEdit_Replace.Name = "mnuEdit_Replace"
        Me.mnuEdit_Replace.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_Replace.Text = "바꾸기"
        '
        'mnuEdit_Sep4
        '
        Me.mnuEdit_Sep4.Name = "mnuEdit_Sep4"
        Me.mnuEdit_Sep4.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_FormulaEntryQuickEditer
        '
        Me.mnuEdit_FormulaEntryQuickEditer.Name = "mnuEdit_FormulaEntryQuickEditer"
        Me.mnuEdit_FormulaEntryQuickEditer.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_FormulaEntryQuickEditer.Text = "산식항목 빠른편집"
        '
        'mnuEdit_ListUpChangeFormula
        '
        Me.mnuEdit_ListUpChangeFormula.Name = "mnuEdit_ListUpChangeFormula"
        Me.mnuEdit_ListUpChangeFormula.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_ListUpChangeFormula.Text = "상위산식 변환"
        '
        'mnuEdit_Sep1
        '
        Me.mnuEdit_Sep1.Name = "mnuEdit_Sep1"
        Me.mnuEdit_Sep1.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_NewClass
        '
        Me.mnuEdit_NewClass.Name = "mnuEdit_NewClass"
        Me.mnuEdit_NewClass.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_NewClass.Text = "구분 추가"
        '
        'mnuEdit_NewList
        '
        Me.mnuEdit_NewList.Name = "mnuEdit_NewList"
        Me.mnuEdit_NewList.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_NewList.Text = "명칭 추가"
        '
        'mnuEdit_NewFormula
        '
        Me.mnuEdit_NewFormula.Name = "mnuEdit_NewFormula"
        Me.mnuEdit_NewFormula.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_NewFormula.Text = "산식 추가"
        '
        'mnuEdit_NewVar
        '
        Me.mnuEdit_NewVar.Name = "mnuEdit_NewVar"
        Me.mnuEdit_NewVar.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_NewVar.Text = "산출 항목 추가"
        '
        'mnuEdit_Sep3
        '
        Me.mnuEdit_Sep3.Name = "mnuEdit_Sep3"
        Me.mnuEdit_Sep3.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_Del
        '
        Me.mnuEdit_Del.Name = "mnuEdit_Del"
        Me.mnuEdit_Del.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_Del.Text = "행 삭제"
        '
        'mnuEdit_Sep7
        '
        Me.mnuEdit_Sep7.Name = "mnuEdit_Sep7"
        Me.mnuEdit_Sep7.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEdit_ListNameNumberSet
        '
        Me.mnuEdit_ListNameNumberSet.Name = "mnuEdit_ListNameNumberSet"
        Me.mnuEdit_ListNameNumberSet.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_ListNameNumberSet.Text = "명칭 번호 설정"
        '
        'mnuEdit_ListNameEndAddSet
        '
        Me.mnuEdit_ListNameEndAddSet.Name = "mnuEdit_ListNameEndAddSet"
        Me.mnuEdit_ListNameEndAddSet.Size = New System.Drawing.Size(155, 22)
        Me.mnuEdit_ListNameEndAddSet.Text = "명칭 말단 추가 설정"
        '
        'mnuTool
        '
        Me.mnuTool.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTool_ExcelOutPut, Me.mnuTool_ExcelOutPut_VarValue, Me.mnuTool_ExcelInPut_VarValue, Me.mnuTool_Sep3, Me.mnuTool_GetVarBySanDicSanSik, Me.mnuTool_RefreshSharedVar, Me.mnuTool_ChangeSharedListName, Me.mnuTool_Sep2, Me.mnuTool_FormulaNameRefreshBySanEntryDic, Me.mnuTool_FormulaNameRefreshBySanEntryDicPlus, Me.mnuTool_FormulaPartNameRefreshBySanEntryDic, Me.mnuTool_Sep1, Me.mnuTool_VarCalc, Me.mnuTool_VarCalc_F8, Me.mnuTool_Sep5, Me.mnuTool_FormulaAddPumCode, Me.mnuTool_Sep4, Me.mnuTool_SanSikEditAll, Me.mnuTool_FormulaWriteSanSum, Me.mnuTool_FormulaDeleteSanSum, Me.mnuTool_SansikRemoveSingleParentheses, Me.mnuTool_ExcelInPut_Formula, Me.mnuTool_SelectRowsNotUsedVar, Me.mnuTool_Option})
        Me.mnuTool.Name = "mnuTool"
        Me.mnuTool.Size = New System.Drawing.Size(50, 20)
        Me.mnuTool.Text = "Tools"
        '
        'mnuTool_ExcelOutPut
        '
        Me.mnuTool_ExcelOutPut.Name = "mnuTool_ExcelOutPut"
        Me.mnuTool_ExcelOutPut.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_ExcelOutPut.Text = "엑셀 출력 수정"
        '
        'mnuTool_ExcelOutPut_VarValue
        '
        Me.mnuTool_ExcelOutPut_VarValue.Name = "mnuTool_ExcelOutPut_VarValue"
        Me.mnuTool_ExcelOutPut_VarValue.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_ExcelOutPut_VarValue.Text = "엑셀 출력 항목값 수정"
        '
        'mnuTool_ExcelInPut_VarValue
        '
        Me.mnuTool_ExcelInPut_VarValue.Name = "mnuTool_ExcelInPut_VarValue"
        Me.mnuTool_ExcelInPut_VarValue.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_ExcelInPut_VarValue.Text = "엑셀 입력 항목값 변경"
        '
        'mnuTool_Sep3
        '
        Me.mnuTool_Sep3.Name = "mnuTool_Sep3"
        Me.mnuTool_Sep3.Size = New System.Drawing.Size(216, 6)
        '
        'mnuTool_GetVarBySanDicSanSik
        '
        Me.mnuTool_GetVarBySanDicSanSik.Name = "mnuTool_GetVarBySanDicSanSik"
        Me.mnuTool_GetVarBySanDicSanSik.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_GetVarBySanDicSanSik.Text = "산출사전-산식 변수 가져오기"
        '
        'mnuTool_RefreshSharedVar
        '
        Me.mnuTool_RefreshSharedVar.Name = "mnuTool_RefreshSharedVar"
        Me.mnuTool_RefreshSharedVar.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_RefreshSharedVar.Text = "공유 변수 업데이트"
        '
        'mnuTool_ChangeSharedListName
        '
        Me.mnuTool_ChangeSharedListName.Name = "mnuTool_ChangeSharedListName"
        Me.mnuTool_ChangeSharedListName.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_ChangeSharedListName.Text = "공유 변수 명칭 변환"
        '
        'mnuTool_Sep2
        '
        Me.mnuTool_Sep2.Name = "mnuTool_Sep2"
        Me.mnuTool_Sep2.Size = New System.Drawing.Size(216, 6)
        '
        'mnuTool_FormulaNameRefreshBySanEntryDic
        '
        Me.mnuTool_FormulaNameRefreshBySanEntryDic.Name = "mnuTool_FormulaNameRefreshBySanEntryDic"
        Me.mnuTool_FormulaNameRefreshBySanEntryDic.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_FormulaNameRefreshBySanEntryDic.Text = "산식 산출항목 갱신"
        '
        'mnuTool_FormulaNameRefreshBySanEntryDicPlus
        '
        Me.mnuTool_FormulaNameRefreshBySanEntryDicPlus.Name = "mnuTool_FormulaNameRefreshBySanEntryDicPlus"
        Me.mnuTool_FormulaNameRefreshBySanEntryDicPlus.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_FormulaNameRefreshBySanEntryDicPlus.Text = "산식 산출항목 갱신+"
        '
        'mnuTool_FormulaPartNameRefreshBySanEntryDic
        '
        Me.mnuTool_FormulaPartNameRefreshBySanEntryDic.Name = "mnuTool_FormulaPartNameRefreshBySanEntryDic"
        Me.mnuTool_FormulaPartNameRefreshBySanEntryDic.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_FormulaPartNameRefreshBySanEntryDic.Text = "산식 추적항목 갱신"
        '
        'mnuTool_Sep1
        '
        Me.mnuTool_Sep1.Name = "mnuTool_Sep1"
        Me.mnuTool_Sep1.Size = New System.Drawing.Size(216, 6)
        '
        'mnuTool_VarCalc
        '
        Me.mnuTool_VarCalc.Name = "mnuTool_VarCalc"
        Me.mnuTool_VarCalc.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_VarCalc.Text = "계산(F7)"
        '
        'mnuTool_VarCalc_F8
        '
        Me.mnuTool_VarCalc_F8.Name = "mnuTool_VarCalc_F8"
        Me.mnuTool_VarCalc_F8.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_VarCalc_F8.Text = "계산 상세(F8)"
        '
        'mnuTool_Sep5
        '
        Me.mnuTool_Sep5.Name = "mnuTool_Sep5"
        Me.mnuTool_Sep5.Size = New System.Drawing.Size(216, 6)
        '
        'mnuTool_FormulaAddPumCode
        '
        Me.mnuTool_FormulaAddPumCode.Name = "mnuTool_FormulaAddPumCode"
        Me.mnuTool_FormulaAddPumCode.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_FormulaAddPumCode.Text = "산식에 품명 추가"
        '
        'mnuTool_Sep4
        '
        Me.mnuTool_Sep4.Name = "mnuTool_Sep4"
        Me.mnuTool_Sep4.Size = New System.Drawing.Size(216, 6)
        '
        'mnuTool_SanSikEditAll
        '
        Me.mnuTool_SanSikEditAll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTool_SanSikEditAll_BASE})
        Me.mnuTool_SanSikEditAll.Name = "mnuTool_SanSikEditAll"
        Me.mnuTool_SanSikEditAll.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_SanSikEditAll.Text = "산식 전체 수정"
        '
        'mnuTool_SanSikEditAll_BASE
        '
        Me.mnuTool_SanSikEditAll_BASE.Name = "mnuTool_SanSikEditAll_BASE"
        Me.mnuTool_SanSikEditAll_BASE.Size = New System.Drawing.Size(148, 22)
        Me.mnuTool_SanSikEditAll_BASE.Text = "산출항목 고정"
        '
        'mnuTool_FormulaWriteSanSum
        '
        Me.mnuTool_FormulaWriteSanSum.Name = "mnuTool_FormulaWriteSanSum"
        Me.mnuTool_FormulaWriteSanSum.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_FormulaWriteSanSum.Text = "산식 산출합계 표기"
        '
        'mnuTool_FormulaDeleteSanSum
        '
        Me.mnuTool_FormulaDeleteSanSum.Name = "mnuTool_FormulaDeleteSanSum"
        Me.mnuTool_FormulaDeleteSanSum.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_FormulaDeleteSanSum.Text = "산식 산출합계 삭제"
        '
        'mnuTool_SansikRemoveSingleParentheses
        '
        Me.mnuTool_SansikRemoveSingleParentheses.Name = "mnuTool_SansikRemoveSingleParentheses"
        Me.mnuTool_SansikRemoveSingleParentheses.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_SansikRemoveSingleParentheses.Text = "단일항목 괄호 삭제"
        '
        'mnuTool_ExcelInPut_Formula
        '
        Me.mnuTool_ExcelInPut_Formula.Name = "mnuTool_ExcelInPut_Formula"
        Me.mnuTool_ExcelInPut_Formula.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_ExcelInPut_Formula.Text = "엑셀 입력 산식 변경"
        '
        'mnuTool_SelectRowsNotUsedVar
        '
        Me.mnuTool_SelectRowsNotUsedVar.Name = "mnuTool_SelectRowsNotUsedVar"
        Me.mnuTool_SelectRowsNotUsedVar.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_SelectRowsNotUsedVar.Text = "미사용 산출항목 선택"
        '
        'mnuTool_Option
        '
        Me.mnuTool_Option.Name = "mnuTool_Option"
        Me.mnuTool_Option.Size = New System.Drawing.Size(219, 22)
        Me.mnuTool_Option.Text = "옵션"
        '
        'mnuOption
        '
        Me.mnuOption.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOption_EntryEditOption})
        Me.mnuOption.Name = "mnuOption"
        Me.mnuOption.Size = New System.Drawing.Size(60, 20)
        Me.mnuOption.Text = "Options"
        '
        'mnuOption_EntryEditOption
        '
        Me.mnuOption_EntryEditOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOption_EntryEditOption_None, Me.mnuOption_EntryEditOption_1, Me.mnuOption_EntryEditOption_2, Me.mnuOption_EntryEditOption_3})
        Me.mnuOption_EntryEditOption.Name = "mnuOption_EntryEditOption"
        Me.mnuOption_EntryEditOption.Size = New System.Drawing.Size(171, 22)
        Me.mnuOption_EntryEditOption.Text = "산식 수정 옵션"
        '
        'mnuOption_EntryEditOption_None
        '
        Me.mnuOption_EntryEditOption_None.CheckOnClick = True
        Me.mnuOption_EntryEditOption_None.Name = "mnuOption_EntryEditOption_None"
        Me.mnuOption_EntryEditOption_None.Size = New System.Drawing.Size(117, 22)
        Me.mnuOption_EntryEditOption_None.Tag = "0"
        Me.mnuOption_EntryEditOption_None.Text = "사용않음"
        '
        'mnuOption_EntryEditOption_1
        '
        Me.mnuOption_EntryEditOption_1.Checked = True
        Me.mnuOption_EntryEditOption_1.CheckOnClick = True
        Me.mnuOption_EntryEditOption_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOption_EntryEditOption_1.Name = "mnuOption_EntryEditOption_1"
        Me.mnuOption_EntryEditOption_1.Size = New System.Drawing.Size(117, 22)
        Me.mnuOption_EntryEditOption_1.Tag = "1"
        Me.mnuOption_EntryEditOption_1.Text = "OPTIONALL"
        '
        'mnuOption_EntryEditOption_2
        '
        Me.mnuOption_EntryEditOption_2.CheckOnClick = True
        Me.mnuOption_EntryEditOption_2.Name = "mnuOption_EntryEditOption_2"
        Me.mnuOption_EntryEditOption_2.Size = New System.Drawing.Size(117, 22)
        Me.mnuOption_EntryEditOption_2.Tag = "2"
        Me.mnuOption_EntryEditOption_2.Text = "AND/OR"
        '
        'mnuOption_EntryEditOption_3
        '
        Me.mnuOption_EntryEditOption_3.CheckOnClick = True
        Me.mnuOption_EntryEditOption_3.Name = "mnuOption_EntryEditOption_3"
        Me.mnuOption_EntryEditOption_3.Size = New System.Drawing.Size(117, 22)
        Me.mnuOption_EntryEditOption_3.Tag = "3"
        Me.mnuOption_EntryEditOption_3.Text = "NUMBER"
        '
        'mnuView
        '
        Me.mnuView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuView_ListMovePrevious, Me.mnuView_ListMoveNext})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "보기"
        '
        'mnuView_ListMovePrevious
        '
        Me.mnuView_ListMovePrevious.Name = "mnuView_ListMovePrevious"
        Me.mnuView_ListMovePrevious.Size = New System.Drawing.Size(243, 22)
        Me.mnuView_ListMovePrevious.Text = "IIF문 List Prev."
        '
        'mnuView_ListMoveNext
        '
        Me.mnuView_ListMoveNext.Name = "mnuView_ListMoveNext"
        Me.mnuView_ListMoveNext.Size = New System.Drawing.Size(243, 22)
        Me.mnuView_ListMoveNext.Text = "IIF문 List Next"
        '
        'spc
        '
        Me.spc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spc.Location = New System.Drawing.Point(0, 0)
        Me.spc.Name = "spc"
        '
        'spc.Panel1
        '
        Me.spc.Panel1.Controls.Add(Me.spc1)
        '
        'spc.Panel2
        '
        Me.spc.Panel2.Controls.Add(Me.spcLabel)
        Me.spc.Size = New System.Drawing.Size(834, 415)
        Me.spc.SplitterDistance = 232
        Me.spc.TabIndex = 0
        '
        'spc1
        '
        Me.spc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spc1.Location = New System.Drawing.Point(0, 0)
        Me.spc1.Name = "spc1"
        Me.spc1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spc1.Panel1
        '
        Me.spc1.Panel1.Controls.Add(Me.grdClass)
        '
        'spc1.Panel2
        '
        Me.spc1.Panel2.Controls.Add(Me.spcMenu)
        Me.spc1.Size = New System.Drawing.Size(232, 415)
        Me.spc1.SplitterDistance = 206
        Me.spc1.TabIndex = 1
        '
        'grdClass
        '
        Me.grdClass.ContextMenuStrip = Me.cmsClass
        Me.grdClass.DefaultRow = "1"
        Me.grdClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdClass.Location = New System.Drawing.Point(0, 0)
        Me.grdClass.Name = "grdClass"
        Me.grdClass.Size = New System.Drawing.Size(232, 206)
        Me.grdClass.TabIndex = 0
        '
        'cmsClass
        '
        Me.cmsClass.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsClass_Copy, Me.cmsClass_Paste, Me.cmsClass_Sep1, Me.cmsClass_NewClass, Me.cmsClass_Del, Me.cmsClass_Sep3, Me.cmsClass_SanDicEntryChangeSel, Me.cmsClass_SanDicEntryChangeAll, Me.cmsClass_SanDicEntryResetSel, Me.cmsClass_SanDicEntryResetAll, Me.cmsClass_Sep2})
        Me.cmsClass.Name = "cmsClass"
        Me.cmsClass.Size = New System.Drawing.Size(209, 226)
        '
        'cmsClass_Copy
        '
        Me.cmsClass_Copy.Name = "cmsClass_Copy"
        Me.cmsClass_Copy.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_Copy.Text = "복사"
        '
        'cmsClass_Paste
        '
        Me.cmsClass_Paste.Name = "cmsClass_Paste"
        Me.cmsClass_Paste.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_Paste.Text = "붙여넣기"
        '
        'cmsClass_Sep1
        '
        Me.cmsClass_Sep1.Name = "cmsClass_Sep1"
        Me.cmsClass_Sep1.Size = New System.Drawing.Size(205, 6)
        '
        'cmsClass_NewClass
        '
        Me.cmsClass_NewClass.Name = "cmsClass_NewClass"
        Me.cmsClass_NewClass.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_NewClass.Text = "행 추가"
        '
        'cmsClass_Del
        '
        Me.cmsClass_Del.Name = "cmsClass_Del"
        Me.cmsClass_Del.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_Del.Text = "행 삭제"
        '
        'cmsClass_Sep3
        '
        Me.cmsClass_Sep3.Name = "cmsClass_Sep3"
        Me.cmsClass_Sep3.Size = New System.Drawing.Size(205, 6)
        '
        'cmsClass_SanDicEntryChangeSel
        '
        Me.cmsClass_SanDicEntryChangeSel.Name = "cmsClass_SanDicEntryChangeSel"
        Me.cmsClass_SanDicEntryChangeSel.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_SanDicEntryChangeSel.Text = "산출사전 항목 변환 : 선택"
        '
        'cmsClass_SanDicEntryChangeAll
        '
        Me.cmsClass_SanDicEntryChangeAll.Name = "cmsClass_SanDicEntryChangeAll"
        Me.cmsClass_SanDicEntryChangeAll.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_SanDicEntryChangeAll.Text = "산출사전 항목 변환 : 전체"
        '
        'cmsClass_SanDicEntryResetSel
        '
        Me.cmsClass_SanDicEntryResetSel.Name = "cmsClass_SanDicEntryResetSel"
        Me.cmsClass_SanDicEntryResetSel.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_SanDicEntryResetSel.Text = "산출사전 항목 원상복구 : 선택"
        '
        'cmsClass_SanDicEntryResetAll
        '
        Me.cmsClass_SanDicEntryResetAll.Name = "cmsClass_SanDicEntryResetAll"
        Me.cmsClass_SanDicEntryResetAll.Size = New System.Drawing.Size(208, 22)
        Me.cmsClass_SanDicEntryResetAll.Text = "산출사전 항목 원상복구 : 전체"
        '
        'cmsClass_Sep2
        '
        Me.cmsClass_Sep2.Name = "cmsClass_Sep2"
        Me.cmsClass_Sep2.Size = New System.Drawing.Size(205, 6)
        '
        'spcLabel
        '
        Me.spcLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spcLabel.Location = New System.Drawing.Point(0, 0)
        Me.spcLabel.Name = "spcLabel"
        Me.spcLabel.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spcLabel.Panel1
        '
        Me.spcLabel.Panel1.Controls.Add(Me.lblSanDicFile)
        '
        'spcLabel.Panel2
        '
        Me.spcLabel.Panel2.Controls.Add(Me.spc2)
        Me.spcLabel.Size = New System.Drawing.Size(598, 415)
        Me.spcLabel.SplitterDistance = 17
        Me.spcLabel.TabIndex = 0
        '
        'lblSanDicFile
        '
        Me.lblSanDicFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSanDicFile.Location = New System.Drawing.Point(0, 0)
        Me.lblSanDicFile.Name = "lblSanDicFile"
        Me.lblSanDicFile.Size = New System.Drawing.Size(598, 17)
        Me.lblSanDicFile.TabIndex = 0
        '
        'spc2
        '
        Me.spc2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spc2.Location = New System.Drawing.Point(0, 0)
        Me.spc2.Name = "spc2"
        '
        'spc2.Panel1
        '
        Me.spc2.Panel1.Controls.Add(Me.lblVarFile)
        Me.spc2.Panel1.Controls.Add(Me.grdList)
        '
        'spc2.Panel2
        '
        Me.spc2.Panel2.Controls.Add(Me.grdFormula)
        Me.spc2.Size = New System.Drawing.Size(598, 394)
        Me.spc2.SplitterDistance = 145
        Me.spc2.TabIndex = 0
        '
        'lblVarFile
        '
        Me.lblVarFile.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVarFile.Location = New System.Drawing.Point(0, 0)
        Me.lblVarFile.Name = "lblVarFile"
        Me.lblVarFile.Size = New System.Drawing.Size(145, 17)
        Me.lblVarFile.TabIndex = 1
        '
        'grdList
        '
        Me.grdList.ContextMenuStrip = Me.cmsList
        Me.grdList.DefaultRow = "1"
        Me.grdList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdList.Location = New System.Drawing.Point(0, 0)
        Me.grdList.Name = "grdList"
        Me.grdList.Size = New System.Drawing.Size(145, 394)
        Me.grdList.TabIndex = 0
        '
        'cmsList
        '
        Me.cmsList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsList_Copy, Me.cmsList_Paste, Me.cmsList_Sep1, Me.cmsList_NewList, Me.cmsList_Del, Me.cmsList_Sep3, Me.cmsList_ListNameNumberSet, Me.cmsList_ListNameEndAddSet, Me.cmsList_Sep4, Me.cmsList_SanDicEntryChangeSel, Me.cmsList_SanDicEntryChangeAll, Me.cmsList_SanDicEntryResetSel, Me.cmsList_SanDicEntryResetAll, Me.cmsList_CopyFloor, Me.cmsList_CopyFloor_Auto, Me.cmsList_Sep2})
        Me.cmsList.Name = "cmsList"
        Me.cmsList.Size = New System.Drawing.Size(135, 236)
        '
        'cmsList_Copy
        '
        Me.cmsList_Copy.Name = "cmsList_Copy"
        Me.cmsList_Copy.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_Copy.Text = "Copy"
        '
        'cmsList_Paste
        '
        Me.cmsList_Paste.Name = "cmsList_Paste"
        Me.cmsList_Paste.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_Paste.Text = "Paste"
        '
        'cmsList_Sep1
        '
        Me.cmsList_Sep1.Name = "cmsList_Sep1"
        Me.cmsList_Sep1.Size = New System.Drawing.Size(131, 6)
        '
        'cmsList_NewList
        '
        Me.cmsList_NewList.Name = "cmsList_NewList"
        Me.cmsList_NewList.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_NewList.Text = "행 추가"
        '
        'cmsList_Del
        '
        Me.cmsList_Del.Name = "cmsList_Del"
        Me.cmsList_Del.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_Del.Text = "행 삭제"
        '
        'cmsList_Sep3
        '
        Me.cmsList_Sep3.Name = "cmsList_Sep3"
        Me.cmsList_Sep3.Size = New System.Drawing.Size(131, 6)
        '
        'cmsList_ListNameNumberSet
        '
        Me.cmsList_ListNameNumberSet.Name = "cmsList_ListNameNumberSet"
        Me.cmsList_ListNameNumberSet.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_ListNameNumberSet.Text = "명칭 번호 설정"
        '
        'cmsList_ListNameEndAddSet
        '
        Me.cmsList_ListNameEndAddSet.Name = "cmsList_ListNameEndAddSet"
        Me.cmsList_ListNameEndAddSet.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_ListNameEndAddSet.Text = "명칭 말단 추가 설정"
        '
        'cmsList_Sep4
        '
        Me.cmsList_Sep4.Name = "cmsList_Sep4"
        Me.cmsList_Sep4.Size = New System.Drawing.Size(131, 6)
        '
        'cmsList_SanDicEntryChangeSel
        '
        Me.cmsList_SanDicEntryChangeSel.Name = "cmsList_SanDicEntryChangeSel"
        Me.cmsList_SanDicEntryChangeSel.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_SanDicEntryChangeSel.Text = "산출사전 항목 변환 : 선택"
        '
        'cmsList_SanDicEntryChangeAll
        '
        Me.cmsList_SanDicEntryChangeAll.Name = "cmsList_SanDicEntryChangeAll"
        Me.cmsList_SanDicEntryChangeAll.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_SanDicEntryChangeAll.Text = "산출사전 항목 변환 : 전체"
        '
        'cmsList_SanDicEntryResetSel
        '
        Me.cmsList_SanDicEntryResetSel.Name = "cmsList_SanDicEntryResetSel"
        Me.cmsList_SanDicEntryResetSel.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_SanDicEntryResetSel.Text = "산출사전 항목 원상복구 : 선택"
        '
        'cmsList_SanDicEntryResetAll
        '
        Me.cmsList_SanDicEntryResetAll.Name = "cmsList_SanDicEntryResetAll"
        Me.cmsList_SanDicEntryResetAll.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_SanDicEntryResetAll.Text = "산출사전 항목 원상복구 : 전체"
        '
        'cmsList_CopyFloor
        '
        Me.cmsList_CopyFloor.Name = "cmsList_CopyFloor"
        Me.cmsList_CopyFloor.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_CopyFloor.Text = "복사 Floor"
        '
        'cmsList_CopyFloor_Auto
        '
        Me.cmsList_CopyFloor_Auto.Name = "cmsList_CopyFloor_Auto"
        Me.cmsList_CopyFloor_Auto.Size = New System.Drawing.Size(134, 22)
        Me.cmsList_CopyFloor_Auto.Text = "복사 Floor"
        '
        'cmsList_Sep2
        '
        Me.cmsList_Sep2.Name = "cmsList_Sep2"
        Me.cmsList_Sep2.Size = New System.Drawing.Size(131, 6)
        '
        'cmsVar
        '
        Me.cmsVar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsVar_Copy, Me.cmsVar_Paste, Me.cmsVar_Sep1, Me.cmsVar_NewItem, Me.cmsVar_Del, Me.cmsVar_Sep2, Me.cmsVar_ListMovePrevious, Me.cmsVar_ListMoveNext, Me.cmsVar_Sep3})
        Me.cmsVar.Name = "cmsVar"
        Me.cmsVar.Size = New System.Drawing.Size(187, 148)
        '
        'cmsVar_Copy
        '
        Me.cmsVar_Copy.Name = "cmsVar_Copy"
        Me.cmsVar_Copy.Size = New System.Drawing.Size(186, 22)
        Me.cmsVar_Copy.Text = "Copy"
        '
        'cmsVar_Paste
        '
        Me.cmsVar_Paste.Name = "cmsVar_Paste"
        Me.cmsVar_Paste.Size = New System.Drawing.Size(186, 22)
        Me.cmsVar_Paste.Text = "Paste"
        '
        'cmsVar_Sep1
        '
        Me.cmsVar_Sep1.Name = "cmsVar_Sep1"
        Me.cmsVar_Sep1.Size = New System.Drawing.Size(183, 6)
        '
        'cmsVar_NewItem
        '
        Me.cmsVar_NewItem.Name = "cmsVar_NewItem"
        Me.cmsVar_NewItem.Size = New System.Drawing.Size(186, 22)
        Me.cmsVar_NewItem.Text = "행 추가"
        '
        'cmsVar_Del
        '
        Me.cmsVar_Del.Name = "cmsVar_Del"
        Me.cmsVar_Del.Size = New System.Drawing.Size(186, 22)
        Me.cmsVar_Del.Text = "행 삭제"
        '
        'cmsVar_Sep2
        '
        Me.cmsVar_Sep2.Name = "cmsVar_Sep2"
        Me.cmsVar_Sep2.Size = New System.Drawing.Size(183, 6)
        '
        'cmsVar_ListMovePrevious
        '
        Me.cmsVar_ListMovePrevious.Name = "cmsVar_ListMovePrevious"
        Me.cmsVar_ListMovePrevious.Size = New System.Drawing.Size(186, 22)
        Me.cmsVar_ListMovePrevious.Text = "IIF문 List Prev."
        '
        'cmsVar_ListMoveNext
        '
        Me.cmsVar_ListMoveNext.Name = "cmsVar_ListMoveNext"
        Me.cmsVar_ListMoveNext.Size = New System.Drawing.Size(186, 22)
        Me.cmsVar_ListMoveNext.Text = "IIF문 List Next"
        '
        'cmsVar_Sep3
        '
        Me.cmsVar_Sep3.Name = "cmsVar_Sep3"
        Me.cmsVar_Sep3.Size = New System.Drawing.Size(183, 6)
        '
        'cmsFormula
        '
        Me.cmsFormula.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsFormula_NewFormula, Me.cmsFormula_PartCopy, Me.cmsFormula_PartPaste, Me.cmsFormula_AddPumCode, Me.cmsFormula_Sep1, Me.cmsFormula_Sep2, Me.cmsFormula_Del, Me.cmsFormula_Sep3, Me.cmsFormula_PreviousEntry, Me.cmsFormula_NextEntry, Me.cmsFormula_EntryCopy, Me.cmsFormula_EntryPaste, Me.cmsFormula_Sep4, Me.cmsFormula_SanDicEntryChangeSel, Me.cmsFormula_SanDicEntryChangeAll, Me.cmsFormula_SanDicEntryResetSel, Me.cmsFormula_SanDicEntryResetAll, Me.cmsFormula_SanDicEntryEditRecord, Me.cmsFormula_Sep8, Me.cmsFormula_ListMovePrevious, Me.cmsFormula_ListMoveNext, Me.cmsFormula_Sep5})
        Me.cmsFormula.Name = "cmsFormula"
        Me.cmsFormula.Size = New System.Drawing.Size(196, 342)
        '
        'cmsFormula_NewFormula
        '
        Me.cmsFormula_NewFormula.Name = "cmsFormula_NewFormula"
        Me.cmsFormula_NewFormula.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_NewFormula.Text = "행 추가"
        '
        'cmsFormula_PartCopy
        '
        Me.cmsFormula_PartCopy.Name = "cmsFormula_PartCopy"
        Me.cmsFormula_PartCopy.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_PartCopy.Text = "추적항목 복사"
        '
        'cmsFormula_PartPaste
        '
        Me.cmsFormula_PartPaste.Name = "cmsFormula_PartPaste"
        Me.cmsFormula_PartPaste.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_PartPaste.Text = "추적항목 붙여넣기"
        '
        'cmsFormula_AddPumCode
        '
        Me.cmsFormula_AddPumCode.Name = "cmsFormula_AddPumCode"
        Me.cmsFormula_AddPumCode.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_AddPumCode.Text = "품명 추가"
        '
        'cmsFormula_Sep1
        '
        Me.cmsFormula_Sep1.Name = "cmsFormula_Sep1"
        Me.cmsFormula_Sep1.Size = New System.Drawing.Size(192, 6)
        '
        'cmsFormula_Sep2
        '
        Me.cmsFormula_Sep2.Name = "cmsFormula_Sep2"
        Me.cmsFormula_Sep2.Size = New System.Drawing.Size(192, 6)
        '
        'cmsFormula_Del
        '
        Me.cmsFormula_Del.Name = "cmsFormula_Del"
        Me.cmsFormula_Del.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_Del.Text = "행 삭제"
        '
        'cmsFormula_Sep3
        '
        Me.cmsFormula_Sep3.Name = "cmsFormula_Sep3"
        Me.cmsFormula_Sep3.Size = New System.Drawing.Size(192, 6)
        '
        'cmsFormula_PreviousEntry
        '
        Me.cmsFormula_PreviousEntry.Name = "cmsFormula_PreviousEntry"
        Me.cmsFormula_PreviousEntry.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_PreviousEntry.Text = "1번째 항목"
        '
        'cmsFormula_NextEntry
        '
        Me.cmsFormula_NextEntry.Name = "cmsFormula_NextEntry"
        Me.cmsFormula_NextEntry.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_NextEntry.Text = "다음항목"
        '
        'cmsFormula_EntryCopy
        '
        Me.cmsFormula_EntryCopy.Name = "cmsFormula_EntryCopy"
        Me.cmsFormula_EntryCopy.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_EntryCopy.Text = "항목 복사"
        '
        'cmsFormula_EntryPaste
        '
        Me.cmsFormula_EntryPaste.Name = "cmsFormula_EntryPaste"
        Me.cmsFormula_EntryPaste.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_EntryPaste.Text = "항목 붙여넣기"
        '
        'cmsFormula_Sep4
        '
        Me.cmsFormula_Sep4.Name = "cmsFormula_Sep4"
        Me.cmsFormula_Sep4.Size = New System.Drawing.Size(192, 6)
        '
        'cmsFormula_SanDicEntryChangeSel
        '
        Me.cmsFormula_SanDicEntryChangeSel.Name = "cmsFormula_SanDicEntryChangeSel"
        Me.cmsFormula_SanDicEntryChangeSel.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_SanDicEntryChangeSel.Text = "산출사전 항목 변환 : 선택"
        '
        'cmsFormula_SanDicEntryChangeAll
        '
        Me.cmsFormula_SanDicEntryChangeAll.Name = "cmsFormula_SanDicEntryChangeAll"
        Me.cmsFormula_SanDicEntryChangeAll.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_SanDicEntryChangeAll.Text = "산출사전 항목 변환 : 전체"
        '
        'cmsFormula_SanDicEntryResetSel
        '
        Me.cmsFormula_SanDicEntryResetSel.Name = "cmsFormula_SanDicEntryResetSel"
        Me.cmsFormula_SanDicEntryResetSel.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_SanDicEntryResetSel.Text = "산출사전 항목 원상복구 : 선택"
        '
        'cmsFormula_SanDicEntryResetAll
        '
        Me.cmsFormula_SanDicEntryResetAll.Name = "cmsFormula_SanDicEntryResetAll"
        Me.cmsFormula_SanDicEntryResetAll.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_SanDicEntryResetAll.Text = "산출사전 항목 원상복구 : 전체"
        '
        'cmsFormula_SanDicEntryEditRecord
        '
        Me.cmsFormula_SanDicEntryEditRecord.Name = "cmsFormula_SanDicEntryEditRecord"
        Me.cmsFormula_SanDicEntryEditRecord.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_SanDicEntryEditRecord.Text = "산출사전 항목 수정기록"
        '
        'cmsFormula_Sep8
        '
        Me.cmsFormula_Sep8.Name = "cmsFormula_Sep8"
        Me.cmsFormula_Sep8.Size = New System.Drawing.Size(192, 6)
        '
        'cmsFormula_ListMovePrevious
        '
        Me.cmsFormula_ListMovePrevious.Name = "cmsFormula_ListMovePrevious"
        Me.cmsFormula_ListMovePrevious.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_ListMovePrevious.Text = "IIF문 List Prev."
        '
        'cmsFormula_ListMoveNext
        '
        Me.cmsFormula_ListMoveNext.Name = "cmsFormula_ListMoveNext"
        Me.cmsFormula_ListMoveNext.Size = New System.Drawing.Size(195, 22)
        Me.cmsFormula_ListMoveNext.Text = "IIF문 List Next"
        '
        'cmsFormula_Sep5
        '
        Me.cmsFormula_Sep5.Name = "cmsFormula_Sep5"
        Me.cmsFormula_Sep5.Size = New System.Drawing.Size(192, 6)
        '
        'spcMenu
        '
        Me.spcMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spcMenu.Location = New System.Drawing.Point(0, 0)
        Me.spcMenu.Name = "spcMenu"
        Me.spcMenu.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spcMenu.Panel2
        '
        Me.spcMenu.Panel2.Controls.Add(Me.ss)
        Me.spcMenu.Size = New System.Drawing.Size(232, 205)
        Me.spcMenu.SplitterDistance = 181
        Me.spcMenu.TabIndex = 0
        '
        'grdFormula
        '
        Me.grdFormula.ContextMenuStrip = Me.cmsFormula
        Me.grdFormula.DefaultRow = "1"
        Me.grdFormula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdFormula.Location = New System.Drawing.Point(0, 0)
        Me.grdFormula.Name = "grdFormula"
        Me.grdFormula.Size = New System.Drawing.Size(232, 181)
        Me.grdFormula.TabIndex = 3
        '
        'ss
        '
        Me.ss.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsStatus, Me.tsSep, Me.tsProgress, Me.tsCell, Me.tsBlock, Me.tsSanDic})
        Me.ss.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ss.Location = New System.Drawing.Point(0, 0)
        Me.ss.Name = "ss"
        Me.ss.Size = New System.Drawing.Size(232, 20)
        Me.ss.SizingGrip = False
        Me.ss.TabIndex = 1
        '
        'tsStatus
        '
        Me.tsStatus.AutoSize = False
        Me.tsStatus.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsStatus.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.tsStatus.Name = "tsStatus"
        Me.tsStatus.Size = New System.Drawing.Size(60, 19)
        Me.tsStatus.Text = "Ready"
        '
        'tsSep
        '
        Me.tsSep.AutoSize = False
        Me.tsSep.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsSep.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.tsSep.Name = "tsSep"
        Me.tsSep.Size = New System.Drawing.Size(10, 19)
        '
        'tsProgress
        '
        Me.tsProgress.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.tsProgress.Name = "tsProgress"
        Me.tsProgress.Size = New System.Drawing.Size(100, 18)
        Me.tsProgress.Step = 1
        '
        'tsCell
        '
        Me.tsCell.AutoSize = False
        Me.tsCell.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsCell.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.tsCell.Name = "tsCell"
        Me.tsCell.Size = New System.Drawing.Size(50, 19)
        '
        'tsBlock
        '
        Me.tsBlock.AutoSize = False
        Me.tsBlock.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsBlock.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.tsBlock.Name = "tsBlock"
        Me.tsBlock.Size = New System.Drawing.Size(50, 19)
        '
        'tsSanDic
        '
        Me.tsSanDic.AutoSize = False
        Me.tsSanDic.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsSanDic.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.tsSanDic.Name = "tsSanDic"
        Me.tsSanDic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmVarDic
        '
        Me.ClientSize = New System.Drawing.Size(834, 439)
        Me.Controls.Add(Me.ms)
        Me.Controls.Add(Me.spc)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.ms
        Me.Name = "frmVarDic"
        Me.Text = "변수사전 편집기"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ms.ResumeLayout(False)
        Me.ms.PerformLayout()
        Me.spc.Panel1.ResumeLayout(False)
        Me.spc.Panel2.ResumeLayout(False)
        CType(Me.spc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spc.ResumeLayout(False)
        Me.spc1.Panel1.ResumeLayout(False)
        Me.spc1.Panel2.ResumeLayout(False)
        CType(Me.spc1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spc1.ResumeLayout(False)
        CType(Me.grdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsClass.ResumeLayout(False)
        Me.spcLabel.Panel1.ResumeLayout(False)
        Me.spcLabel.Panel2.ResumeLayout(False)
        CType(Me.spcLabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spcLabel.ResumeLayout(False)
        Me.spc2.Panel1.ResumeLayout(False)
        Me.spc2.Panel2.ResumeLayout(False)
        CType(Me.spc2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spc2.ResumeLayout(False)
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsList.ResumeLayout(False)
        Me.cmsVar.ResumeLayout(False)
        Me.cmsFormula.ResumeLayout(False)
        Me.spcMenu.Panel1.ResumeLayout(False)
        Me.spcMenu.Panel2.ResumeLayout(False)
        CType(Me.spcMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spcMenu.ResumeLayout(False)
        CType(Me.grdFormula, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ss.ResumeLayout(False)
        Me.ss.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
