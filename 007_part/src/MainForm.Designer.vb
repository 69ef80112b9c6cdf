<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    '컴파일러에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuWindow_ArrangeIcons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow_CloseAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow_Cascade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow_TileVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow_TileHorizontal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tt As System.Windows.Forms.ToolTip
    Friend WithEvents mnuFile_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFile_Sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ms As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView_ToolBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView_StatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFile_Userinfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ss As System.Windows.Forms.StatusStrip
    Friend WithEvents tsSep As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsCell As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsBlock As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuFile_Option As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFile_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFile_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFile_Information As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAdminSchedule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAdminCustomer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAdminItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSep2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSep1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileNewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileOpenItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileSaveItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _filePrintItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileCloseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolTipItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolTipComponent As System.Windows.Forms.ToolTip
    Friend WithEvents _adminMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _adminSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _helpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _mainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents _helpAboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpContentsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpSearchItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpIndexItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Public WithEvents StatusMessageLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusPositionLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents StatusTimeLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusDateLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _viewSeparatorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _fileMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _windowMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _windowSeparatorItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _windowNewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _windowSwitchItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _windowCloseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _viewRefreshItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _viewOptionsItem As System.Windows.Forms.ToolStripMenuItem
End Class
