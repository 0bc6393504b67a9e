<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemLogin))
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblInit = New System.Windows.Forms.Label()
        Me.lblComment4 = New System.Windows.Forms.Label()
        Me.lblComment3 = New System.Windows.Forms.Label()
        Me.lblComment2 = New System.Windows.Forms.Label()
        Me.lblComment1 = New System.Windows.Forms.Label()
        Me.txtPassword = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.tlblPassword = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.lblInit)
        Me.pnlMain.Controls.Add(Me.lblComment4)
        Me.pnlMain.Controls.Add(Me.lblComment3)
        Me.pnlMain.Controls.Add(Me.lblComment2)
        Me.pnlMain.Controls.Add(Me.lblComment1)
        Me.pnlMain.Controls.Add(Me.txtPassword)
        Me.pnlMain.Controls.Add(Me.lblOperationMark)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.cmdCancel)
        Me.pnlMain.Controls.Add(Me.tlblPassword)
        Me.pnlMain.Controls.Add(Me.cmdOk)
        Me.pnlMain.Location = New System.Drawing.Point(2, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(433, 263)
        Me.pnlMain.TabIndex = 8
        '
        'lblInit
        '
        Me.lblInit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblInit.Location = New System.Drawing.Point(10, 52)
        Me.lblInit.Name = "lblInit"
        Me.lblInit.Size = New System.Drawing.Size(413, 205)
        Me.lblInit.TabIndex = 10
        Me.lblInit.Text = "初期設定中．．．"
        Me.lblInit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInit.Visible = False
        '
        'lblComment4
        '
        Me.lblComment4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment4.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblComment4.Location = New System.Drawing.Point(15, 139)
        Me.lblComment4.Name = "lblComment4"
        Me.lblComment4.Size = New System.Drawing.Size(400, 26)
        Me.lblComment4.TabIndex = 12
        Me.lblComment4.Text = "押して下さい。"
        Me.lblComment4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblComment3
        '
        Me.lblComment3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment3.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblComment3.Location = New System.Drawing.Point(15, 113)
        Me.lblComment3.Name = "lblComment3"
        Me.lblComment3.Size = New System.Drawing.Size(400, 26)
        Me.lblComment3.TabIndex = 11
        Me.lblComment3.Text = "サンプル保険の代理店登録が無いお客様は空欄のまま「OK」ボタンを"
        Me.lblComment3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblComment2
        '
        Me.lblComment2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblComment2.Location = New System.Drawing.Point(15, 87)
        Me.lblComment2.Name = "lblComment2"
        Me.lblComment2.Size = New System.Drawing.Size(400, 26)
        Me.lblComment2.TabIndex = 9
        Me.lblComment2.Text = "パスワードを入力しない場合は、使用できる機能に制限がございます。"
        Me.lblComment2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblComment1
        '
        Me.lblComment1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblComment1.Location = New System.Drawing.Point(15, 61)
        Me.lblComment1.Name = "lblComment1"
        Me.lblComment1.Size = New System.Drawing.Size(365, 26)
        Me.lblComment1.TabIndex = 8
        Me.lblComment1.Text = "パスワードを入力してください。"
        Me.lblComment1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.HighlightText = True
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPassword.Location = New System.Drawing.Point(130, 182)
        Me.txtPassword.MaxLength = 30
        Me.txtPassword.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GcShortcut1.SetShortcuts(Me.txtPassword, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2}, New Object() {Me.txtPassword}, New String() {"ShortcutClear"}))
        Me.txtPassword.Size = New System.Drawing.Size(221, 20)
        Me.txtPassword.TabIndex = 2
        Me.txtPassword.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Location = New System.Drawing.Point(13, 13)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 6
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(31, 13)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(349, 35)
        Me.lblOperation.TabIndex = 7
        Me.lblOperation.Text = "ログイン"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.Location = New System.Drawing.Point(282, 223)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(141, 23)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "終了"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'tlblPassword
        '
        Me.tlblPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tlblPassword.BackColor = System.Drawing.Color.White
        Me.tlblPassword.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblPassword.ForeColor = System.Drawing.Color.Black
        Me.tlblPassword.Location = New System.Drawing.Point(50, 180)
        Me.tlblPassword.Name = "tlblPassword"
        Me.tlblPassword.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblPassword.Size = New System.Drawing.Size(68, 23)
        Me.tlblPassword.TabIndex = 3
        Me.tlblPassword.Text = "パスワード"
        Me.tlblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdOk.Location = New System.Drawing.Point(15, 223)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(141, 23)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmSystemLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(437, 266)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 720)
        Me.MinimizeBox = False
        Me.Name = "frmSystemLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents tlblPassword As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents txtPassword As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents lblComment1 As System.Windows.Forms.Label
    Friend WithEvents lblComment2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblInit As System.Windows.Forms.Label
    Friend WithEvents lblComment4 As System.Windows.Forms.Label
    Friend WithEvents lblComment3 As System.Windows.Forms.Label
End Class
