<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMakeSubDicByCode
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
#End Region 
	Friend WithEvents btnOk As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents cboDic As System.Windows.Forms.ComboBox
	Friend WithEvents lblDic As System.Windows.Forms.Label
	Friend WithEvents txtFile As System.Windows.Forms.TextBox
	Friend WithEvents btnFile As System.Windows.Forms.Button
	Public WithEvents ss As System.Windows.Forms.StatusStrip
	Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
	Public WithEvents tsProgress As System.Windows.Forms.ToolStripProgressBar
End Class
