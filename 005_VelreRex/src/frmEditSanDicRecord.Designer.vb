<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditSanDicRecord
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents ItemCodeLabel As System.Windows.Forms.Label
    Friend WithEvents ItemCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents ColorBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents SizeBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents EntryLabel As System.Windows.Forms.Label
    Friend WithEvents ColorLabel As System.Windows.Forms.Label
End Class
