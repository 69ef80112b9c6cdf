<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SolutionFileDialog
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents SolutionFileBox As System.Windows.Forms.TextBox
    Public WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusText As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents SecondaryStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
End Class
