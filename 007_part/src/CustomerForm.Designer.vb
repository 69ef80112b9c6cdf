<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerForm
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents CustomerGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents CustomerComboBox As System.Windows.Forms.ComboBox
    Friend Shadows WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCustomerListMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolbarSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents RemarkLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HomepageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameLabel As System.Windows.Forms.Label
    Friend WithEvents HomepageLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents BossNameLabel As System.Windows.Forms.Label
    Friend WithEvents BusinessKindComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BusinessTypeLabel As System.Windows.Forms.Label
    Friend WithEvents BusinessTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNoLabel As System.Windows.Forms.Label
    Friend WithEvents BusinessStatusLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HotCustomerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BossNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PersonGrid As C1.Win.C1FlexGrid.Classic.C1FlexGridClassic
    Friend WithEvents MemoRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents HintToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerDictionaryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BusinessNoMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerDictionaryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockCustomerButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewCustomerButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveCustomerButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteCustomerButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RegisterHotCustomerButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PersonEditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddScheduleButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewCustomerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveCustomerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteCustomerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegisterHotCustomerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PersonEditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparatorFive As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddScheduleMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparatorSix As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LockCustomerMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
