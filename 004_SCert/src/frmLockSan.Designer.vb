<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLockSan
    Inherits System.Windows.Forms.Form

    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents NowTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NowLabel As System.Windows.Forms.Label
    Friend WithEvents RequestNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RequestNumberLabel As System.Windows.Forms.Label
    Friend WithEvents RegNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegNumberLabel As System.Windows.Forms.Label
    Friend WithEvents PrinevikTextLabel As System.Windows.Forms.Label
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
End Class
