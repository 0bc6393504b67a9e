<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalysisMain
    Inherits frmBaseForm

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalysisMain))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.M1Item1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M1Item2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M1Item3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M1Item4 = New System.Windows.Forms.ToolStripMenuItem
        Me.M1Item5 = New System.Windows.Forms.ToolStripMenuItem
        Me.M1Item6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.M2Item1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item1_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item1_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_1_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_1_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_2_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_1_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_1_4 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_3_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_3_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item2_3_3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item3 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item3_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.M2Item3_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.lblSysTitle = New System.Windows.Forms.Label
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.cmdSimulationTop = New GrapeCity.Win.Buttons.GcDropDownButton
        Me.lblTeianshoNm = New System.Windows.Forms.Label
        Me.cmdMenu2 = New GrapeCity.Win.Buttons.GcDropDownButton
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.cmdClose = New GrapeCity.Win.Buttons.GcDropDownButton
        Me.cmdHelp = New GrapeCity.Win.Buttons.GcDropDownButton
        Me.cmdMenu1 = New GrapeCity.Win.Buttons.GcDropDownButton
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.lblBtnBackColor = New System.Windows.Forms.Label
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M1Item1, Me.M1Item2, Me.M1Item3, Me.M1Item4, Me.M1Item5, Me.M1Item6})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(140, 136)
        '
        'M1Item1
        '
        Me.M1Item1.Name = "M1Item1"
        Me.M1Item1.Size = New System.Drawing.Size(139, 22)
        Me.M1Item1.Text = "条件設定"
        '
        'M1Item2
        '
        Me.M1Item2.BackColor = System.Drawing.SystemColors.Control
        Me.M1Item2.ForeColor = System.Drawing.Color.Black
        Me.M1Item2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M1Item2.Name = "M1Item2"
        Me.M1Item2.Size = New System.Drawing.Size(139, 22)
        Me.M1Item2.Text = "名称/所在地"
        '
        'M1Item3
        '
        Me.M1Item3.BackColor = System.Drawing.SystemColors.Control
        Me.M1Item3.ForeColor = System.Drawing.Color.Black
        Me.M1Item3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M1Item3.Name = "M1Item3"
        Me.M1Item3.Size = New System.Drawing.Size(139, 22)
        Me.M1Item3.Text = "代表者情報"
        '
        'M1Item4
        '
        Me.M1Item4.BackColor = System.Drawing.SystemColors.Control
        Me.M1Item4.ForeColor = System.Drawing.Color.Black
        Me.M1Item4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M1Item4.Name = "M1Item4"
        Me.M1Item4.Size = New System.Drawing.Size(139, 22)
        Me.M1Item4.Text = "役員情報"
        '
        'M1Item5
        '
        Me.M1Item5.Name = "M1Item5"
        Me.M1Item5.Size = New System.Drawing.Size(139, 22)
        Me.M1Item5.Text = "法人情報"
        '
        'M1Item6
        '
        Me.M1Item6.Name = "M1Item6"
        Me.M1Item6.Size = New System.Drawing.Size(139, 22)
        Me.M1Item6.Text = "財務情報"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item1, Me.M2Item2, Me.M2Item3})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(135, 70)
        '
        'M2Item1
        '
        Me.M2Item1.BackColor = System.Drawing.SystemColors.Control
        Me.M2Item1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item1_1, Me.M2Item1_2})
        Me.M2Item1.ForeColor = System.Drawing.Color.Black
        Me.M2Item1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M2Item1.Name = "M2Item1"
        Me.M2Item1.Size = New System.Drawing.Size(134, 22)
        Me.M2Item1.Text = "分析"
        '
        'M2Item1_1
        '
        Me.M2Item1_1.Name = "M2Item1_1"
        Me.M2Item1_1.Size = New System.Drawing.Size(182, 22)
        Me.M2Item1_1.Text = "財務指標分析"
        '
        'M2Item1_2
        '
        Me.M2Item1_2.Name = "M2Item1_2"
        Me.M2Item1_2.Size = New System.Drawing.Size(182, 22)
        Me.M2Item1_2.Text = "自社株式概算評価額"
        '
        'M2Item2
        '
        Me.M2Item2.BackColor = System.Drawing.SystemColors.Control
        Me.M2Item2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item2_1, Me.M2Item2_2, Me.M2Item2_3})
        Me.M2Item2.ForeColor = System.Drawing.Color.Black
        Me.M2Item2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M2Item2.Name = "M2Item2"
        Me.M2Item2.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2.Text = "対策"
        '
        'M2Item2_1
        '
        Me.M2Item2_1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item2_1_1, Me.M2Item2_1_2, Me.M2Item2_1_3, Me.M2Item2_1_4})
        Me.M2Item2_1.Name = "M2Item2_1"
        Me.M2Item2_1.Size = New System.Drawing.Size(170, 22)
        Me.M2Item2_1.Text = "事業継続保障対策"
        '
        'M2Item2_1_1
        '
        Me.M2Item2_1_1.Name = "M2Item2_1_1"
        Me.M2Item2_1_1.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_1_1.Text = "簡易計算式"
        '
        'M2Item2_1_2
        '
        Me.M2Item2_1_2.Name = "M2Item2_1_2"
        Me.M2Item2_1_2.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_1_2.Text = "簿価時価法"
        '
        'M2Item2_2
        '
        Me.M2Item2_2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item2_2_1})
        Me.M2Item2_2.Name = "M2Item2_2"
        Me.M2Item2_2.Size = New System.Drawing.Size(170, 22)
        Me.M2Item2_2.Text = "役員退職金対策"
        '
        'M2Item2_2_1
        '
        Me.M2Item2_2_1.Name = "M2Item2_2_1"
        Me.M2Item2_2_1.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_2_1.Text = "功績倍率法"
        '
        'M2Item2_1_3
        '
        Me.M2Item2_1_3.Name = "M2Item2_1_3"
        Me.M2Item2_1_3.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_1_3.Text = "簡易式"
        '
        'M2Item2_1_4
        '
        Me.M2Item2_1_4.Name = "M2Item2_1_4"
        Me.M2Item2_1_4.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_1_4.Text = "役員ごとの必要保障額"
        '
        'M2Item2_3
        '
        Me.M2Item2_3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item2_3_1, Me.M2Item2_3_2, Me.M2Item2_3_3})
        Me.M2Item2_3.Name = "M2Item2_3"
        Me.M2Item2_3.Size = New System.Drawing.Size(170, 22)
        Me.M2Item2_3.Text = "財務強化対策"
        '
        'M2Item2_3_1
        '
        Me.M2Item2_3_1.Name = "M2Item2_3_1"
        Me.M2Item2_3_1.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_3_1.Text = "簡易式"
        '
        'M2Item2_3_2
        '
        Me.M2Item2_3_2.Name = "M2Item2_3_2"
        Me.M2Item2_3_2.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_3_2.Text = "保険加入シミュレーション"
        '
        'M2Item2_3_3
        '
        Me.M2Item2_3_3.Name = "M2Item2_3_3"
        Me.M2Item2_3_3.Size = New System.Drawing.Size(134, 22)
        Me.M2Item2_3_3.Text = "戦略資金の算定"
        '
        'M2Item3
        '
        Me.M2Item3.BackColor = System.Drawing.SystemColors.Control
        Me.M2Item3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2Item3_1, Me.M2Item3_2})
        Me.M2Item3.ForeColor = System.Drawing.Color.Black
        Me.M2Item3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M2Item3.Name = "M2Item3"
        Me.M2Item3.Size = New System.Drawing.Size(134, 22)
        Me.M2Item3.Text = "提案書印刷"
        '
        'M2Item3_1
        '
        Me.M2Item3_1.Name = "M2Item3_1"
        Me.M2Item3_1.Size = New System.Drawing.Size(156, 22)
        Me.M2Item3_1.Text = "オリジナル提案書"
        '
        'M2Item3_2
        '
        Me.M2Item3_2.Name = "M2Item3_2"
        Me.M2Item3_2.Size = New System.Drawing.Size(156, 22)
        Me.M2Item3_2.Text = "おまかせ提案書"
        '
        'lblSysTitle
        '
        Me.lblSysTitle.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSysTitle.Location = New System.Drawing.Point(691, 7)
        Me.lblSysTitle.Name = "lblSysTitle"
        Me.lblSysTitle.Size = New System.Drawing.Size(260, 21)
        Me.lblSysTitle.TabIndex = 126
        Me.lblSysTitle.Text = "リスク分析シミュレーション ●●●"
        Me.lblSysTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'cmdSimulationTop
        '
        Me.cmdSimulationTop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSimulationTop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSimulationTop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSimulationTop.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSimulationTop.ForeColor = System.Drawing.Color.Black
        Me.cmdSimulationTop.Location = New System.Drawing.Point(791, 35)
        Me.cmdSimulationTop.Name = "cmdSimulationTop"
        Me.cmdSimulationTop.ShowDropDownArrow = False
        Me.cmdSimulationTop.Size = New System.Drawing.Size(65, 25)
        Me.cmdSimulationTop.TabIndex = 6
        Me.cmdSimulationTop.Text = "TOPへ"
        Me.cmdSimulationTop.UseVisualStyleBackColor = False
        '
        'lblTeianshoNm
        '
        Me.lblTeianshoNm.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeianshoNm.Location = New System.Drawing.Point(17, 7)
        Me.lblTeianshoNm.Name = "lblTeianshoNm"
        Me.lblTeianshoNm.Size = New System.Drawing.Size(659, 21)
        Me.lblTeianshoNm.TabIndex = 1
        Me.lblTeianshoNm.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        Me.lblTeianshoNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdMenu2
        '
        Me.cmdMenu2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMenu2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdMenu2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMenu2.DropDown = Me.ContextMenuStrip2
        Me.cmdMenu2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMenu2.ForeColor = System.Drawing.Color.Black
        Me.cmdMenu2.Location = New System.Drawing.Point(21, 35)
        Me.cmdMenu2.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.cmdMenu2.Name = "cmdMenu2"
        Me.cmdMenu2.ShowDropDownArrow = False
        Me.cmdMenu2.Size = New System.Drawing.Size(100, 25)
        Me.cmdMenu2.TabIndex = 5
        Me.cmdMenu2.Text = "操作メニュー"
        Me.cmdMenu2.UseVisualStyleBackColor = False
        '
        'pnlMain
        '
        Me.pnlMain.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Location = New System.Drawing.Point(14, 67)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(992, 588)
        Me.pnlMain.TabIndex = 10
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdClose.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Black
        Me.cmdClose.Location = New System.Drawing.Point(862, 35)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.ShowDropDownArrow = False
        Me.cmdClose.Size = New System.Drawing.Size(65, 25)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "閉じる"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHelp.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.Black
        Me.cmdHelp.Location = New System.Drawing.Point(933, 35)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.ShowDropDownArrow = False
        Me.cmdHelp.Size = New System.Drawing.Size(65, 25)
        Me.cmdHelp.TabIndex = 8
        Me.cmdHelp.Text = "ヘルプ"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'cmdMenu1
        '
        Me.cmdMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMenu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdMenu1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMenu1.DropDown = Me.ContextMenuStrip1
        Me.cmdMenu1.Enabled = False
        Me.cmdMenu1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMenu1.ForeColor = System.Drawing.Color.Black
        Me.cmdMenu1.Location = New System.Drawing.Point(494, 35)
        Me.cmdMenu1.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.cmdMenu1.Name = "cmdMenu1"
        Me.cmdMenu1.ShowDropDownArrow = False
        Me.cmdMenu1.Size = New System.Drawing.Size(140, 25)
        Me.cmdMenu1.TabIndex = 4
        Me.cmdMenu1.Text = "顧問先情報設定"
        Me.cmdMenu1.UseVisualStyleBackColor = False
        Me.cmdMenu1.Visible = False
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(954, 4)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(50, 26)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabIndex = 127
        Me.picLogo.TabStop = False
        '
        'lblBtnBackColor
        '
        Me.lblBtnBackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBtnBackColor.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBtnBackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBtnBackColor.Location = New System.Drawing.Point(14, 32)
        Me.lblBtnBackColor.Name = "lblBtnBackColor"
        Me.lblBtnBackColor.Size = New System.Drawing.Size(992, 31)
        Me.lblBtnBackColor.TabIndex = 128
        Me.lblBtnBackColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAnalysisMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 688)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblSysTitle)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.cmdSimulationTop)
        Me.Controls.Add(Me.lblTeianshoNm)
        Me.Controls.Add(Me.cmdMenu2)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdMenu1)
        Me.Controls.Add(Me.lblBtnBackColor)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAnalysisMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents cmdClose As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents cmdHelp As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents cmdMenu1 As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents M2Item1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_1_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_1_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_2_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_1_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_1_4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_3_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_3_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item2_3_3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdMenu2 As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents M1Item2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTeianshoNm As System.Windows.Forms.Label
    Friend WithEvents cmdSimulationTop As GrapeCity.Win.Buttons.GcDropDownButton
    Friend WithEvents lblSysTitle As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblBtnBackColor As System.Windows.Forms.Label
    Friend WithEvents M2Item1_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item1_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item3_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2Item3_2 As System.Windows.Forms.ToolStripMenuItem
End Class
