<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSettingsMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettingsMain))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblSysTitle = New System.Windows.Forms.Label()
        Me.cmdClose = New GrapeCity.Win.Buttons.GcDropDownButton()
        Me.cmdHelp = New GrapeCity.Win.Buttons.GcDropDownButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblBtnBackColor = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.cmdRiyosha = New System.Windows.Forms.Button()
        Me.cmdZentei = New System.Windows.Forms.Button()
        Me.cmdFenraNor = New System.Windows.Forms.Button()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusStrip.Location = New System.Drawing.Point(0, 666)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1018, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 0
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'lblSysTitle
        '
        Me.lblSysTitle.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSysTitle.Location = New System.Drawing.Point(660, 7)
        Me.lblSysTitle.Name = "lblSysTitle"
        Me.lblSysTitle.Size = New System.Drawing.Size(294, 21)
        Me.lblSysTitle.TabIndex = 125
        Me.lblSysTitle.Text = "リスク分析シミュレーション ●●●"
        Me.lblSysTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdClose
        '
        DirectCast(Me.cmdClose, GrapeCity.Win.Buttons.GcButtonBase).BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClose.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Black
        Me.cmdClose.Location = New System.Drawing.Point(862, 35)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.ShowDropDownArrow = False
        Me.cmdClose.Size = New System.Drawing.Size(65, 25)
        Me.cmdClose.TabIndex = 129
        DirectCast(Me.cmdClose, GrapeCity.Win.Buttons.GcButtonBase).Text = "閉じる"
        DirectCast(Me.cmdClose, GrapeCity.Win.Buttons.GcButtonBase).UseVisualStyleBackColor = False
        '
        'cmdHelp
        '
        DirectCast(Me.cmdHelp, GrapeCity.Win.Buttons.GcButtonBase).BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHelp.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.Black
        Me.cmdHelp.Location = New System.Drawing.Point(933, 35)
        Me.cmdHelp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.ShowDropDownArrow = False
        Me.cmdHelp.Size = New System.Drawing.Size(65, 25)
        Me.cmdHelp.TabIndex = 130
        DirectCast(Me.cmdHelp, GrapeCity.Win.Buttons.GcButtonBase).Text = "ヘルプ"
        DirectCast(Me.cmdHelp, GrapeCity.Win.Buttons.GcButtonBase).UseVisualStyleBackColor = False
        '
        'pnlMain
        '
        Me.pnlMain.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(14, 67)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(992, 588)
        Me.pnlMain.TabIndex = 131
        '
        'lblBtnBackColor
        '
        Me.lblBtnBackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBtnBackColor.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBtnBackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBtnBackColor.Location = New System.Drawing.Point(14, 32)
        Me.lblBtnBackColor.Name = "lblBtnBackColor"
        Me.lblBtnBackColor.Size = New System.Drawing.Size(992, 31)
        Me.lblBtnBackColor.TabIndex = 132
        Me.lblBtnBackColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(954, 4)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(50, 26)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 133
        Me.picLogo.TabStop = False
        '
        'cmdRiyosha
        '
        Me.cmdRiyosha.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRiyosha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdRiyosha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRiyosha.ForeColor = System.Drawing.Color.Black
        Me.cmdRiyosha.Location = New System.Drawing.Point(21, 35)
        Me.cmdRiyosha.Name = "cmdRiyosha"
        Me.cmdRiyosha.Size = New System.Drawing.Size(140, 25)
        Me.cmdRiyosha.TabIndex = 120
        Me.cmdRiyosha.Text = "利用者情報"
        Me.cmdRiyosha.UseVisualStyleBackColor = False
        Me.cmdRiyosha.Visible = False
        '
        'cmdZentei
        '
        Me.cmdZentei.BackColor = System.Drawing.SystemColors.Control
        Me.cmdZentei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdZentei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdZentei.ForeColor = System.Drawing.Color.Black
        Me.cmdZentei.Location = New System.Drawing.Point(167, 35)
        Me.cmdZentei.Name = "cmdZentei"
        Me.cmdZentei.Size = New System.Drawing.Size(140, 25)
        Me.cmdZentei.TabIndex = 121
        Me.cmdZentei.Text = "前提条件"
        Me.cmdZentei.UseVisualStyleBackColor = False
        Me.cmdZentei.Visible = False
        '
        'cmdFenraNor
        '
        Me.cmdFenraNor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFenraNor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFenraNor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFenraNor.ForeColor = System.Drawing.Color.Black
        Me.cmdFenraNor.Location = New System.Drawing.Point(313, 35)
        Me.cmdFenraNor.Name = "cmdFenraNor"
        Me.cmdFenraNor.Size = New System.Drawing.Size(140, 25)
        Me.cmdFenraNor.TabIndex = 122
        Me.cmdFenraNor.Text = "FENRANOR情報"
        Me.cmdFenraNor.UseVisualStyleBackColor = False
        Me.cmdFenraNor.Visible = False
        '
        'frmSettingsMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 688)
        Me.Controls.Add(Me.cmdFenraNor)
        Me.Controls.Add(Me.cmdZentei)
        Me.Controls.Add(Me.cmdRiyosha)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.lblSysTitle)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.lblBtnBackColor)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lblSysTitle As System.Windows.Forms.Label
    Friend WithEvents cmdClose As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents cmdHelp As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblBtnBackColor As Label
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents cmdRiyosha As Button
    Friend WithEvents cmdZentei As Button
    Friend WithEvents cmdFenraNor As Button
End Class
