<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemGridForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditAddItemMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditDeleteItemMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditCloseMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolAddByPrinevikDicMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolUpdateByPrinevikDicMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolFieldOptionMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SearchFieldCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.SearchSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchTextCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.SearchButton = New System.Windows.Forms.ToolStripButton()
        Me.SendButton = New System.Windows.Forms.ToolStripButton()
        Me.MainSplit = New System.Windows.Forms.SplitContainer()
        Me.ItemTree = New System.Windows.Forms.TreeView()
        Me.ItemGrid = New C1.Win.C1FlexGrid.Classic.C1FlexGridClassic()
        Me.GridMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GridAddItemMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GridDeleteItemMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.StatusMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusSeparator = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.CellLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BlockLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainMenu.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.MainSplit.Panel1.SuspendLayout()
        Me.MainSplit.Panel2.SuspendLayout()
        Me.MainSplit.SuspendLayout()
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridMenu.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMenu, Me.ToolMenu})
        Me.MainMenu.Name = "MainMenu"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditAddItemMenu, Me.EditSeparator1, Me.EditDeleteItemMenu, Me.EditSeparator2, Me.EditCloseMenu})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Text = "Edit"
        Me.EditAddItemMenu.Name = "EditAddItemMenu"
        Me.EditAddItemMenu.Text = "Add Item"
        Me.EditSeparator1.Name = "EditSeparator1"
        Me.EditDeleteItemMenu.Name = "EditDeleteItemMenu"
        Me.EditDeleteItemMenu.Text = "Delete Item"
        Me.EditSeparator2.Name = "EditSeparator2"
        Me.EditCloseMenu.Name = "EditCloseMenu"
        Me.EditCloseMenu.Text = "Close"
        '
        'ToolMenu
        '
        Me.ToolMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolAddByPrinevikDicMenu, Me.ToolUpdateByPrinevikDicMenu, Me.ToolSeparator1, Me.ToolFieldOptionMenu})
        Me.ToolMenu.Name = "ToolMenu"
        Me.ToolMenu.Text = "Tool"
        Me.ToolAddByPrinevikDicMenu.Name = "ToolAddByPrinevikDicMenu"
        Me.ToolAddByPrinevikDicMenu.Text = "Add By Prinevik Dic"
        Me.ToolUpdateByPrinevikDicMenu.Name = "ToolUpdateByPrinevikDicMenu"
        Me.ToolUpdateByPrinevikDicMenu.Text = "Update By Prinevik Dic"
        Me.ToolSeparator1.Name = "ToolSeparator1"
        Me.ToolFieldOptionMenu.Name = "ToolFieldOptionMenu"
        Me.ToolFieldOptionMenu.Text = "Field Option"
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchFieldCombo, Me.SearchSeparator, Me.SearchTextCombo, Me.SearchButton, Me.SendButton})
        Me.MainToolStrip.Name = "MainToolStrip"
        Me.SearchFieldCombo.Name = "SearchFieldCombo"
        Me.SearchSeparator.Name = "SearchSeparator"
        Me.SearchTextCombo.Name = "SearchTextCombo"
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Text = "Search"
        Me.SendButton.Name = "SendButton"
        Me.SendButton.Text = "Send"
        '
        'MainSplit
        '
        Me.MainSplit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplit.Name = "MainSplit"
        Me.MainSplit.Panel1.Controls.Add(Me.ItemTree)
        Me.MainSplit.Panel2.Controls.Add(Me.ItemGrid)
        '
        'ItemTree
        '
        Me.ItemTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemTree.Name = "ItemTree"
        '
        'ItemGrid
        '
        Me.ItemGrid.ContextMenuStrip = Me.GridMenu
        Me.ItemGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemGrid.Name = "ItemGrid"
        '
        'GridMenu
        '
        Me.GridMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GridAddItemMenu, Me.GridSeparator1, Me.GridDeleteItemMenu})
        Me.GridMenu.Name = "GridMenu"
        Me.GridAddItemMenu.Name = "GridAddItemMenu"
        Me.GridAddItemMenu.Text = "Add Item"
        Me.GridSeparator1.Name = "GridSeparator1"
        Me.GridDeleteItemMenu.Name = "GridDeleteItemMenu"
        Me.GridDeleteItemMenu.Text = "Delete Item"
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusMessage, Me.StatusSeparator, Me.StatusProgress, Me.CellLabel, Me.BlockLabel})
        Me.StatusBar.Name = "StatusBar"
        Me.StatusMessage.Name = "StatusMessage"
        Me.StatusMessage.Spring = True
        Me.StatusSeparator.Name = "StatusSeparator"
        Me.StatusProgress.Name = "StatusProgress"
        Me.CellLabel.Name = "CellLabel"
        Me.BlockLabel.Name = "BlockLabel"
        '
        'ItemGridForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.MainSplit)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MainMenu)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "ItemGridForm"
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.MainSplit.Panel1.ResumeLayout(False)
        Me.MainSplit.Panel2.ResumeLayout(False)
        Me.MainSplit.ResumeLayout(False)
        CType(Me.ItemGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridMenu.ResumeLayout(False)
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents MainSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents ItemTree As System.Windows.Forms.TreeView
    Friend WithEvents ItemGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GridAddItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Public WithEvents StatusSeparator As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusMessage As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusProgress As System.Windows.Forms.ToolStripProgressBar
    Public WithEvents CellLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents BlockLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolAddByPrinevikDicMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFieldOptionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditCloseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditAddItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditDeleteItemMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GridSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolUpdateByPrinevikDicMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SearchFieldCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchTextCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SendButton As System.Windows.Forms.ToolStripButton
End Class
