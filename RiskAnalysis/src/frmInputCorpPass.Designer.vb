<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputCorpPass
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCorpPass = New System.Windows.Forms.Label()
        Me.txtCorpPass = New System.Windows.Forms.TextBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCorpPass
        '
        Me.lblCorpPass.Location = New System.Drawing.Point(12, 15)
        Me.lblCorpPass.Name = "lblCorpPass"
        Me.lblCorpPass.Size = New System.Drawing.Size(120, 23)
        Me.lblCorpPass.Text = "会社パスワード"
        '
        'txtCorpPass
        '
        Me.txtCorpPass.Location = New System.Drawing.Point(138, 12)
        Me.txtCorpPass.Name = "txtCorpPass"
        Me.txtCorpPass.Size = New System.Drawing.Size(200, 23)
        Me.txtCorpPass.TabIndex = 0
        Me.txtCorpPass.UseSystemPasswordChar = True
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(152, 50)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(90, 30)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(248, 50)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 30)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "キャンセル"
        '
        'frmInputCorpPass
        '
        Me.AcceptButton = Me.cmdOk
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(352, 92)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCorpPass, Me.txtCorpPass, Me.cmdOk, Me.cmdCancel})
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInputCorpPass"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "リスク分析シミュレーション"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCorpPass As System.Windows.Forms.Label
    Friend WithEvents txtCorpPass As System.Windows.Forms.TextBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
