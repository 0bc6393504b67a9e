<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFenraNorLogin
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFenraNorLogin))
        Me.cmdRisk = New System.Windows.Forms.Button()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.grpConnect = New System.Windows.Forms.GroupBox()
        Me.rdoConnect2 = New System.Windows.Forms.RadioButton()
        Me.rdoConnect1 = New System.Windows.Forms.RadioButton()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkSaveLoginCd = New System.Windows.Forms.CheckBox()
        Me.chkNonePass = New System.Windows.Forms.CheckBox()
        Me.pnlLoginUserId = New System.Windows.Forms.Panel()
        Me.txtLoginUserId = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblUserId = New System.Windows.Forms.Label()
        Me.pnlPassword = New System.Windows.Forms.Panel()
        Me.txtPassword = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblPassword = New System.Windows.Forms.Label()
        Me.grpConnect.SuspendLayout()
        Me.pnlLoginUserId.SuspendLayout()
        CType(Me.txtLoginUserId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPassword.SuspendLayout()
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdRisk
        '
        Me.cmdRisk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRisk.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.cmdRisk.Location = New System.Drawing.Point(-1347, 12)
        Me.cmdRisk.Name = "cmdRisk"
        Me.cmdRisk.Size = New System.Drawing.Size(155, 32)
        Me.cmdRisk.TabIndex = 20
        Me.cmdRisk.TabStop = False
        Me.cmdRisk.Text = "リスク分析シミュレーション"
        Me.cmdRisk.UseVisualStyleBackColor = False
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(13, 13)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 0
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(31, 13)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(296, 35)
        Me.lblOperation.TabIndex = 1
        Me.lblOperation.Text = "FENRANOR ログイン"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpConnect
        '
        Me.grpConnect.Controls.Add(Me.rdoConnect2)
        Me.grpConnect.Controls.Add(Me.rdoConnect1)
        Me.grpConnect.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpConnect.Location = New System.Drawing.Point(13, 71)
        Me.grpConnect.Name = "grpConnect"
        Me.grpConnect.Size = New System.Drawing.Size(242, 48)
        Me.grpConnect.TabIndex = 3
        Me.grpConnect.TabStop = False
        Me.grpConnect.Text = "接続先選択"
        '
        'rdoConnect2
        '
        Me.rdoConnect2.AutoCheck = False
        Me.rdoConnect2.Checked = True
        Me.rdoConnect2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoConnect2.Location = New System.Drawing.Point(153, 20)
        Me.rdoConnect2.Name = "rdoConnect2"
        Me.rdoConnect2.Size = New System.Drawing.Size(72, 21)
        Me.rdoConnect2.TabIndex = 5
        Me.rdoConnect2.TabStop = True
        Me.rdoConnect2.Text = "NAVI"
        Me.rdoConnect2.UseVisualStyleBackColor = True
        '
        'rdoConnect1
        '
        Me.rdoConnect1.AutoCheck = False
        Me.rdoConnect1.BackColor = System.Drawing.Color.White
        Me.rdoConnect1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoConnect1.Location = New System.Drawing.Point(22, 20)
        Me.rdoConnect1.Name = "rdoConnect1"
        Me.rdoConnect1.Size = New System.Drawing.Size(72, 21)
        Me.rdoConnect1.TabIndex = 4
        Me.rdoConnect1.Text = "NX-Pro"
        Me.rdoConnect1.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(212, 263)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(141, 27)
        Me.cmdCancel.TabIndex = 21
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOk.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOk.Location = New System.Drawing.Point(38, 263)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(141, 27)
        Me.cmdOk.TabIndex = 20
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
        'chkSaveLoginCd
        '
        Me.chkSaveLoginCd.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSaveLoginCd.Location = New System.Drawing.Point(13, 228)
        Me.chkSaveLoginCd.Name = "chkSaveLoginCd"
        Me.chkSaveLoginCd.Size = New System.Drawing.Size(314, 21)
        Me.chkSaveLoginCd.TabIndex = 11
        Me.chkSaveLoginCd.Text = "担当者コード・ログインパスワードを記憶する"
        Me.chkSaveLoginCd.UseVisualStyleBackColor = True
        '
        'chkNonePass
        '
        Me.chkNonePass.Font = New System.Drawing.Font("Meiryo UI", 9.0!)
        Me.chkNonePass.Location = New System.Drawing.Point(13, 202)
        Me.chkNonePass.Name = "chkNonePass"
        Me.chkNonePass.Size = New System.Drawing.Size(314, 21)
        Me.chkNonePass.TabIndex = 10
        Me.chkNonePass.Text = "担当者コード未設定"
        Me.chkNonePass.UseVisualStyleBackColor = True
        '
        'pnlLoginUserId
        '
        Me.pnlLoginUserId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLoginUserId.Controls.Add(Me.txtLoginUserId)
        Me.pnlLoginUserId.Controls.Add(Me.tlblUserId)
        Me.pnlLoginUserId.Location = New System.Drawing.Point(13, 127)
        Me.pnlLoginUserId.Name = "pnlLoginUserId"
        Me.pnlLoginUserId.Size = New System.Drawing.Size(340, 33)
        Me.pnlLoginUserId.TabIndex = 22
        '
        'txtLoginUserId
        '
        Me.txtLoginUserId.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLoginUserId.Format = "9"
        Me.txtLoginUserId.HighlightText = True
        Me.txtLoginUserId.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtLoginUserId.Location = New System.Drawing.Point(115, 4)
        Me.txtLoginUserId.MaxLength = 9
        Me.txtLoginUserId.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.txtLoginUserId.Name = "txtLoginUserId"
        Me.txtLoginUserId.Size = New System.Drawing.Size(211, 24)
        Me.txtLoginUserId.TabIndex = 9
        '
        'tlblUserId
        '
        Me.tlblUserId.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblUserId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblUserId.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblUserId.ForeColor = System.Drawing.Color.Blue
        Me.tlblUserId.Location = New System.Drawing.Point(-1, -1)
        Me.tlblUserId.Name = "tlblUserId"
        Me.tlblUserId.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.tlblUserId.Size = New System.Drawing.Size(110, 33)
        Me.tlblUserId.TabIndex = 8
        Me.tlblUserId.Text = "担当者コード"
        Me.tlblUserId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPassword
        '
        Me.pnlPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPassword.Controls.Add(Me.txtPassword)
        Me.pnlPassword.Controls.Add(Me.tlblPassword)
        Me.pnlPassword.Location = New System.Drawing.Point(13, 159)
        Me.pnlPassword.Name = "pnlPassword"
        Me.pnlPassword.Size = New System.Drawing.Size(340, 33)
        Me.pnlPassword.TabIndex = 24
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassword.HighlightText = True
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPassword.Location = New System.Drawing.Point(115, 4)
        Me.txtPassword.MaxLength = 20
        Me.txtPassword.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(211, 24)
        Me.txtPassword.TabIndex = 11
        '
        'tlblPassword
        '
        Me.tlblPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblPassword.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblPassword.ForeColor = System.Drawing.Color.Blue
        Me.tlblPassword.Location = New System.Drawing.Point(-1, -1)
        Me.tlblPassword.Name = "tlblPassword"
        Me.tlblPassword.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.tlblPassword.Size = New System.Drawing.Size(110, 33)
        Me.tlblPassword.TabIndex = 10
        Me.tlblPassword.Text = "ログインパスワード"
        Me.tlblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmFenraNorLogin
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(367, 302)
        Me.Controls.Add(Me.pnlPassword)
        Me.Controls.Add(Me.pnlLoginUserId)
        Me.Controls.Add(Me.chkNonePass)
        Me.Controls.Add(Me.chkSaveLoginCd)
        Me.Controls.Add(Me.lblOperationMark)
        Me.Controls.Add(Me.lblOperation)
        Me.Controls.Add(Me.grpConnect)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdRisk)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 720)
        Me.MinimizeBox = False
        Me.Name = "frmFenraNorLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grpConnect.ResumeLayout(False)
        Me.pnlLoginUserId.ResumeLayout(False)
        CType(Me.txtLoginUserId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPassword.ResumeLayout(False)
        CType(Me.txtPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdRisk As System.Windows.Forms.Button
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents grpConnect As System.Windows.Forms.GroupBox
    Friend WithEvents rdoConnect2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoConnect1 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkSaveLoginCd As System.Windows.Forms.CheckBox
    Friend WithEvents chkNonePass As System.Windows.Forms.CheckBox
    Friend WithEvents pnlLoginUserId As System.Windows.Forms.Panel
    Friend WithEvents txtLoginUserId As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents tlblUserId As System.Windows.Forms.Label
    Friend WithEvents pnlPassword As System.Windows.Forms.Panel
    Friend WithEvents txtPassword As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents tlblPassword As System.Windows.Forms.Label
End Class
