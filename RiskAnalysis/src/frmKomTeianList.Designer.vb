<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKomTeianList
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.cmdSearch = New System.Windows.Forms.Button()
        Me.lstKomonsaki = New System.Windows.Forms.ListBox()
        Me.lstTeiansho = New System.Windows.Forms.ListBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblOperation.Location = New System.Drawing.Point(12, 9)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(560, 28)
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(12, 44)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(460, 23)
        Me.txtSearch.TabIndex = 0
        '
        'cmdSearch
        '
        Me.cmdSearch.Location = New System.Drawing.Point(482, 43)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(90, 25)
        Me.cmdSearch.TabIndex = 1
        Me.cmdSearch.Text = "検索"
        '
        'lstKomonsaki
        '
        Me.lstKomonsaki.Location = New System.Drawing.Point(12, 76)
        Me.lstKomonsaki.Name = "lstKomonsaki"
        Me.lstKomonsaki.Size = New System.Drawing.Size(275, 260)
        Me.lstKomonsaki.TabIndex = 2
        '
        'lstTeiansho
        '
        Me.lstTeiansho.Location = New System.Drawing.Point(297, 76)
        Me.lstTeiansho.Name = "lstTeiansho"
        Me.lstTeiansho.Size = New System.Drawing.Size(275, 260)
        Me.lstTeiansho.TabIndex = 3
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(382, 348)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(90, 30)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(482, 348)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 30)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "キャンセル"
        '
        'frmKomTeianList
        '
        Me.AcceptButton = Me.cmdOk
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(584, 390)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblOperation, Me.txtSearch, Me.cmdSearch, Me.lstKomonsaki, Me.lstTeiansho, Me.cmdOk, Me.cmdCancel})
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKomTeianList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents lstKomonsaki As System.Windows.Forms.ListBox
    Friend WithEvents lstTeiansho As System.Windows.Forms.ListBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
