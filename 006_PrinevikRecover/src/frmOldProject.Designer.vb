<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOldProject
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOldProject))
        Me.btnErrFile = New System.Windows.Forms.Button()
        Me.txtErrFile = New System.Windows.Forms.TextBox()
        Me.txtSampleFile = New System.Windows.Forms.TextBox()
        Me.btnSampleFile = New System.Windows.Forms.Button()
        Me.btnRecover = New System.Windows.Forms.Button()
        Me.ss = New System.Windows.Forms.StatusStrip()
        Me.tsStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ss.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnErrFile
        '
        Me.btnErrFile.Location = New System.Drawing.Point(5, 9)
        Me.btnErrFile.Margin = New System.Windows.Forms.Padding(1)
        Me.btnErrFile.Name = "btnErrFile"
        Me.btnErrFile.Size = New System.Drawing.Size(99, 21)
        Me.btnErrFile.TabIndex = 0
        Me.btnErrFile.Text = "오류파일:"
        Me.btnErrFile.UseVisualStyleBackColor = True
        '
        'txtErrFile
        '
        Me.txtErrFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErrFile.Location = New System.Drawing.Point(106, 9)
        Me.txtErrFile.Margin = New System.Windows.Forms.Padding(1)
        Me.txtErrFile.Name = "txtErrFile"
        Me.txtErrFile.ReadOnly = True
        Me.txtErrFile.Size = New System.Drawing.Size(360, 21)
        Me.txtErrFile.TabIndex = 1
        '
        'txtSampleFile
        '
        Me.txtSampleFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSampleFile.Location = New System.Drawing.Point(106, 32)
        Me.txtSampleFile.Margin = New System.Windows.Forms.Padding(1)
        Me.txtSampleFile.Name = "txtSampleFile"
        Me.txtSampleFile.ReadOnly = True
        Me.txtSampleFile.Size = New System.Drawing.Size(360, 21)
        Me.txtSampleFile.TabIndex = 3
        '
        'btnSampleFile
        '
        Me.btnSampleFile.Location = New System.Drawing.Point(5, 32)
        Me.btnSampleFile.Margin = New System.Windows.Forms.Padding(1)
        Me.btnSampleFile.Name = "btnSampleFile"
        Me.btnSampleFile.Size = New System.Drawing.Size(99, 21)
        Me.btnSampleFile.TabIndex = 2
        Me.btnSampleFile.Text = "셈플파일:"
        Me.btnSampleFile.UseVisualStyleBackColor = True
        '
        'btnRecover
        '
        Me.btnRecover.Enabled = False
        Me.btnRecover.Location = New System.Drawing.Point(188, 72)
        Me.btnRecover.Margin = New System.Windows.Forms.Padding(1)
        Me.btnRecover.Name = "btnRecover"
        Me.btnRecover.Size = New System.Drawing.Size(111, 30)
        Me.btnRecover.TabIndex = 4
        Me.btnRecover.Text = "복구"
        Me.btnRecover.UseVisualStyleBackColor = True
        '
        'ss
        '
        Me.ss.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsStatus})
        Me.ss.Location = New System.Drawing.Point(0, 118)
        Me.ss.Name = "ss"
        Me.ss.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ss.Size = New System.Drawing.Size(476, 22)
        Me.ss.TabIndex = 5
        Me.ss.Text = "StatusStrip1"
        '
        'tsStatus
        '
        Me.tsStatus.Name = "tsStatus"
        Me.tsStatus.Size = New System.Drawing.Size(471, 17)
        Me.tsStatus.Spring = True
        Me.tsStatus.Text = "준비"
        Me.tsStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmOldProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 140)
        Me.Controls.Add(Me.ss)
        Me.Controls.Add(Me.btnRecover)
        Me.Controls.Add(Me.txtSampleFile)
        Me.Controls.Add(Me.btnSampleFile)
        Me.Controls.Add(Me.txtErrFile)
        Me.Controls.Add(Me.btnErrFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOldProject"
        Me.Text = "솔문 파일 복구"
        Me.ss.ResumeLayout(False)
        Me.ss.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnErrFile As System.Windows.Forms.Button
    Friend WithEvents txtErrFile As System.Windows.Forms.TextBox
    Friend WithEvents txtSampleFile As System.Windows.Forms.TextBox
    Friend WithEvents btnSampleFile As System.Windows.Forms.Button
    Friend WithEvents btnRecover As System.Windows.Forms.Button
    Friend WithEvents ss As System.Windows.Forms.StatusStrip
    Friend WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel

End Class
