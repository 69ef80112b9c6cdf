<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReplace
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
#End Region 
	Friend WithEvents lblField As System.Windows.Forms.Label
	Friend WithEvents txtFind As System.Windows.Forms.TextBox
	Friend WithEvents txtChange As System.Windows.Forms.TextBox
	Friend WithEvents lblFind As System.Windows.Forms.Label
	Friend WithEvents lblChange As System.Windows.Forms.Label
	Friend WithEvents btnOk As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents chkAll As System.Windows.Forms.CheckBox
End Class
