<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class BackupSettingsForm
	Inherits System.Windows.Forms.Form

	'Windows 폼 디자이너에 필요합니다.
	Private components As System.ComponentModel.IContainer

    Friend WithEvents TabMain As System.Windows.Forms.TabControl
    Friend WithEvents TabStart As System.Windows.Forms.TabPage
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents AutoStartGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AutoStartItemOption As System.Windows.Forms.RadioButton
    Friend WithEvents AutoStartCustomOption As System.Windows.Forms.RadioButton
    Friend WithEvents AutoStartScheduleOption As System.Windows.Forms.RadioButton
    Friend WithEvents AutoStartNoneOption As System.Windows.Forms.RadioButton
    Friend WithEvents ItemBackupGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ItemBackupCloseOption As System.Windows.Forms.RadioButton
    Friend WithEvents ItemBackupOpenOption As System.Windows.Forms.RadioButton
    Friend WithEvents ItemBackupNoneOption As System.Windows.Forms.RadioButton
    Friend WithEvents MainBackupGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MainBackupEndOption As System.Windows.Forms.RadioButton
    Friend WithEvents MainBackupStartOption As System.Windows.Forms.RadioButton
    Friend WithEvents MainBackupNoneOption As System.Windows.Forms.RadioButton
    Friend WithEvents LunaDateCheck As System.Windows.Forms.CheckBox
End Class
