<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemMain))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.pnlBase = New System.Windows.Forms.Panel()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.pnlChangeArrow = New System.Windows.Forms.Panel()
        Me.lblToroku = New System.Windows.Forms.Label()
        Me.pnlInfoRiyousha = New System.Windows.Forms.Panel()
        Me.cmdSettingZentei = New GrapeCity.Win.Buttons.GcButton()
        Me.cmdSettingFenraNor = New GrapeCity.Win.Buttons.GcButton()
        Me.cmdSettingRiyosha = New GrapeCity.Win.Buttons.GcButton()
        Me.lblJikkouZeiRitu = New System.Windows.Forms.Label()
        Me.lblFenraNor = New System.Windows.Forms.Label()
        Me.lblSoftwareVersion = New System.Windows.Forms.Label()
        Me.tlblSoftwareVersionH = New System.Windows.Forms.Label()
        Me.tlblJikkouZeiRituH = New System.Windows.Forms.Label()
        Me.tlblFenraNorH = New System.Windows.Forms.Label()
        Me.tlblJimushoH = New System.Windows.Forms.Label()
        Me.tlblDBVersionH = New System.Windows.Forms.Label()
        Me.lblDBVersion = New System.Windows.Forms.Label()
        Me.tlblLastUpdateH = New System.Windows.Forms.Label()
        Me.tlblSetupDateH = New System.Windows.Forms.Label()
        Me.lblInfoRiyousha = New System.Windows.Forms.Label()
        Me.lblLastUpdate = New System.Windows.Forms.Label()
        Me.lblSetupDate = New System.Windows.Forms.Label()
        Me.lblJimusho = New System.Windows.Forms.Label()
        Me.lblGuidance_End = New System.Windows.Forms.Label()
        Me.lblGuidance_Help = New System.Windows.Forms.Label()
        Me.cmdHelp = New GrapeCity.Win.Buttons.GcButton()
        Me.cmdEnd = New GrapeCity.Win.Buttons.GcButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdBkupRestFile = New GrapeCity.Win.Buttons.GcButton()
        Me.lblGuidance_BkupRestFile = New System.Windows.Forms.Label()
        Me.cmdEditFile = New GrapeCity.Win.Buttons.GcButton()
        Me.cmdCopyFile = New GrapeCity.Win.Buttons.GcButton()
        Me.cmdNewFile = New GrapeCity.Win.Buttons.GcButton()
        Me.lblGuidance_EditFile = New System.Windows.Forms.Label()
        Me.lblGuidance_CopyFile = New System.Windows.Forms.Label()
        Me.lblGuidance_NewFile = New System.Windows.Forms.Label()
        Me.lblGuidanceMain = New System.Windows.Forms.Label()
        Me.pnlTitleBand = New System.Windows.Forms.Panel()
        Me.lblManual = New System.Windows.Forms.Label()
        Me.picSupervision = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cbtnArrow = New RiskAnalysis.ccFlatButton()
        Me.pnlBase.SuspendLayout()
        Me.pnlChangeArrow.SuspendLayout()
        Me.pnlInfoRiyousha.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlTitleBand.SuspendLayout()
        CType(Me.picSupervision, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Location = New System.Drawing.Point(0, 406)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(838, 22)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 0
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'pnlBase
        '
        Me.pnlBase.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.pnlBase.BackColor = System.Drawing.Color.White
        Me.pnlBase.Controls.Add(Me.lblGuide)
        Me.pnlBase.Controls.Add(Me.pnlChangeArrow)
        Me.pnlBase.Controls.Add(Me.pnlInfoRiyousha)
        Me.pnlBase.Controls.Add(Me.lblGuidance_End)
        Me.pnlBase.Controls.Add(Me.lblGuidance_Help)
        Me.pnlBase.Controls.Add(Me.cmdHelp)
        Me.pnlBase.Controls.Add(Me.cmdEnd)
        Me.pnlBase.Controls.Add(Me.Panel2)
        Me.pnlBase.Controls.Add(Me.lblGuidanceMain)
        Me.pnlBase.Controls.Add(Me.pnlTitleBand)
        Me.pnlBase.Location = New System.Drawing.Point(14, 12)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(810, 649)
        Me.pnlBase.TabIndex = 1
        '
        'lblGuide
        '
        Me.lblGuide.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide.ForeColor = System.Drawing.Color.Red
        Me.lblGuide.Location = New System.Drawing.Point(11, 353)
        Me.lblGuide.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(408, 23)
        Me.lblGuide.TabIndex = 216
        Me.lblGuide.Text = "※保険募集にあたっては、サンプル保険の代理店登録が必要です。"
        Me.lblGuide.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlChangeArrow
        '
        Me.pnlChangeArrow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlChangeArrow.Controls.Add(Me.cbtnArrow)
        Me.pnlChangeArrow.Controls.Add(Me.lblToroku)
        Me.pnlChangeArrow.Location = New System.Drawing.Point(645, 348)
        Me.pnlChangeArrow.Name = "pnlChangeArrow"
        Me.pnlChangeArrow.Size = New System.Drawing.Size(155, 33)
        Me.pnlChangeArrow.TabIndex = 3
        '
        'lblToroku
        '
        Me.lblToroku.BackColor = System.Drawing.Color.Transparent
        Me.lblToroku.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToroku.ForeColor = System.Drawing.Color.Black
        Me.lblToroku.Location = New System.Drawing.Point(13, 3)
        Me.lblToroku.Name = "lblToroku"
        Me.lblToroku.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblToroku.Size = New System.Drawing.Size(76, 27)
        Me.lblToroku.TabIndex = 55
        Me.lblToroku.Text = "登録情報"
        Me.lblToroku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlInfoRiyousha
        '
        Me.pnlInfoRiyousha.Controls.Add(Me.cmdSettingZentei)
        Me.pnlInfoRiyousha.Controls.Add(Me.cmdSettingFenraNor)
        Me.pnlInfoRiyousha.Controls.Add(Me.cmdSettingRiyosha)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblJikkouZeiRitu)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblFenraNor)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblSoftwareVersion)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblSoftwareVersionH)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblJikkouZeiRituH)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblFenraNorH)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblJimushoH)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblDBVersionH)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblDBVersion)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblLastUpdateH)
        Me.pnlInfoRiyousha.Controls.Add(Me.tlblSetupDateH)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblInfoRiyousha)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblLastUpdate)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblSetupDate)
        Me.pnlInfoRiyousha.Controls.Add(Me.lblJimusho)
        Me.pnlInfoRiyousha.Location = New System.Drawing.Point(10, 387)
        Me.pnlInfoRiyousha.Name = "pnlInfoRiyousha"
        Me.pnlInfoRiyousha.Size = New System.Drawing.Size(790, 260)
        Me.pnlInfoRiyousha.TabIndex = 4
        '
        'cmdSettingZentei
        '
        Me.cmdSettingZentei.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSettingZentei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSettingZentei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSettingZentei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSettingZentei.ForeColor = System.Drawing.Color.Black
        Me.cmdSettingZentei.Location = New System.Drawing.Point(702, 102)
        Me.cmdSettingZentei.Name = "cmdSettingZentei"
        Me.cmdSettingZentei.Size = New System.Drawing.Size(60, 27)
        Me.cmdSettingZentei.TabIndex = 44
        Me.cmdSettingZentei.Text = "編集"
        Me.cmdSettingZentei.UseVisualStyleBackColor = False
        '
        'cmdSettingFenraNor
        '
        Me.cmdSettingFenraNor.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSettingFenraNor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSettingFenraNor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSettingFenraNor.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSettingFenraNor.ForeColor = System.Drawing.Color.Black
        Me.cmdSettingFenraNor.Location = New System.Drawing.Point(702, 71)
        Me.cmdSettingFenraNor.Name = "cmdSettingFenraNor"
        Me.cmdSettingFenraNor.Size = New System.Drawing.Size(60, 27)
        Me.cmdSettingFenraNor.TabIndex = 43
        Me.cmdSettingFenraNor.Text = "編集"
        Me.cmdSettingFenraNor.UseVisualStyleBackColor = False
        '
        'cmdSettingRiyosha
        '
        Me.cmdSettingRiyosha.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSettingRiyosha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSettingRiyosha.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSettingRiyosha.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSettingRiyosha.ForeColor = System.Drawing.Color.Black
        Me.cmdSettingRiyosha.Location = New System.Drawing.Point(702, 40)
        Me.cmdSettingRiyosha.Name = "cmdSettingRiyosha"
        Me.cmdSettingRiyosha.Size = New System.Drawing.Size(60, 27)
        Me.cmdSettingRiyosha.TabIndex = 42
        Me.cmdSettingRiyosha.Text = "編集"
        Me.cmdSettingRiyosha.UseVisualStyleBackColor = False
        '
        'lblJikkouZeiRitu
        '
        Me.lblJikkouZeiRitu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblJikkouZeiRitu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJikkouZeiRitu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblJikkouZeiRitu.Location = New System.Drawing.Point(166, 102)
        Me.lblJikkouZeiRitu.Name = "lblJikkouZeiRitu"
        Me.lblJikkouZeiRitu.Size = New System.Drawing.Size(530, 27)
        Me.lblJikkouZeiRitu.TabIndex = 59
        Me.lblJikkouZeiRitu.Text = "33%"
        Me.lblJikkouZeiRitu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFenraNor
        '
        Me.lblFenraNor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblFenraNor.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFenraNor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFenraNor.Location = New System.Drawing.Point(166, 71)
        Me.lblFenraNor.Name = "lblFenraNor"
        Me.lblFenraNor.Size = New System.Drawing.Size(530, 27)
        Me.lblFenraNor.TabIndex = 58
        Me.lblFenraNor.Text = "設定済み／設定なし"
        Me.lblFenraNor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSoftwareVersion
        '
        Me.lblSoftwareVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSoftwareVersion.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoftwareVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSoftwareVersion.Location = New System.Drawing.Point(166, 195)
        Me.lblSoftwareVersion.Name = "lblSoftwareVersion"
        Me.lblSoftwareVersion.Size = New System.Drawing.Size(165, 27)
        Me.lblSoftwareVersion.TabIndex = 57
        Me.lblSoftwareVersion.Text = "Ver 1.1"
        Me.lblSoftwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblSoftwareVersionH
        '
        Me.tlblSoftwareVersionH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSoftwareVersionH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSoftwareVersionH.ForeColor = System.Drawing.Color.Black
        Me.tlblSoftwareVersionH.Location = New System.Drawing.Point(24, 195)
        Me.tlblSoftwareVersionH.Name = "tlblSoftwareVersionH"
        Me.tlblSoftwareVersionH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSoftwareVersionH.Size = New System.Drawing.Size(136, 27)
        Me.tlblSoftwareVersionH.TabIndex = 56
        Me.tlblSoftwareVersionH.Text = "ソフトウェアバージョン"
        Me.tlblSoftwareVersionH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblJikkouZeiRituH
        '
        Me.tlblJikkouZeiRituH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblJikkouZeiRituH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblJikkouZeiRituH.ForeColor = System.Drawing.Color.Black
        Me.tlblJikkouZeiRituH.Location = New System.Drawing.Point(24, 102)
        Me.tlblJikkouZeiRituH.Name = "tlblJikkouZeiRituH"
        Me.tlblJikkouZeiRituH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblJikkouZeiRituH.Size = New System.Drawing.Size(136, 27)
        Me.tlblJikkouZeiRituH.TabIndex = 55
        Me.tlblJikkouZeiRituH.Text = "標準実効税率"
        Me.tlblJikkouZeiRituH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblFenraNorH
        '
        Me.tlblFenraNorH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblFenraNorH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblFenraNorH.ForeColor = System.Drawing.Color.Black
        Me.tlblFenraNorH.Location = New System.Drawing.Point(24, 71)
        Me.tlblFenraNorH.Name = "tlblFenraNorH"
        Me.tlblFenraNorH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblFenraNorH.Size = New System.Drawing.Size(136, 27)
        Me.tlblFenraNorH.TabIndex = 54
        Me.tlblFenraNorH.Text = "FENRANOR連携"
        Me.tlblFenraNorH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblJimushoH
        '
        Me.tlblJimushoH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblJimushoH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblJimushoH.ForeColor = System.Drawing.Color.Black
        Me.tlblJimushoH.Location = New System.Drawing.Point(24, 40)
        Me.tlblJimushoH.Name = "tlblJimushoH"
        Me.tlblJimushoH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblJimushoH.Size = New System.Drawing.Size(136, 27)
        Me.tlblJimushoH.TabIndex = 53
        Me.tlblJimushoH.Text = "事務所名"
        Me.tlblJimushoH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblDBVersionH
        '
        Me.tlblDBVersionH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblDBVersionH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblDBVersionH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tlblDBVersionH.Location = New System.Drawing.Point(24, 226)
        Me.tlblDBVersionH.Name = "tlblDBVersionH"
        Me.tlblDBVersionH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblDBVersionH.Size = New System.Drawing.Size(136, 27)
        Me.tlblDBVersionH.TabIndex = 51
        Me.tlblDBVersionH.Text = "データベースバージョン"
        Me.tlblDBVersionH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDBVersion
        '
        Me.lblDBVersion.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDBVersion.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDBVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDBVersion.Location = New System.Drawing.Point(166, 226)
        Me.lblDBVersion.Name = "lblDBVersion"
        Me.lblDBVersion.Size = New System.Drawing.Size(165, 27)
        Me.lblDBVersion.TabIndex = 52
        Me.lblDBVersion.Text = "Ver 10.00.0000.0"
        Me.lblDBVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblLastUpdateH
        '
        Me.tlblLastUpdateH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblLastUpdateH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblLastUpdateH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tlblLastUpdateH.Location = New System.Drawing.Point(24, 164)
        Me.tlblLastUpdateH.Name = "tlblLastUpdateH"
        Me.tlblLastUpdateH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblLastUpdateH.Size = New System.Drawing.Size(136, 27)
        Me.tlblLastUpdateH.TabIndex = 49
        Me.tlblLastUpdateH.Text = "前回ご利用日時"
        Me.tlblLastUpdateH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblSetupDateH
        '
        Me.tlblSetupDateH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblSetupDateH.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSetupDateH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tlblSetupDateH.Location = New System.Drawing.Point(23, 133)
        Me.tlblSetupDateH.Name = "tlblSetupDateH"
        Me.tlblSetupDateH.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSetupDateH.Size = New System.Drawing.Size(136, 27)
        Me.tlblSetupDateH.TabIndex = 47
        Me.tlblSetupDateH.Text = "セットアップ日時"
        Me.tlblSetupDateH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfoRiyousha
        '
        Me.lblInfoRiyousha.BackColor = System.Drawing.Color.Blue
        Me.lblInfoRiyousha.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfoRiyousha.ForeColor = System.Drawing.Color.White
        Me.lblInfoRiyousha.Location = New System.Drawing.Point(0, 5)
        Me.lblInfoRiyousha.Name = "lblInfoRiyousha"
        Me.lblInfoRiyousha.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblInfoRiyousha.Size = New System.Drawing.Size(790, 27)
        Me.lblInfoRiyousha.TabIndex = 45
        Me.lblInfoRiyousha.Text = "登録情報"
        Me.lblInfoRiyousha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastUpdate
        '
        Me.lblLastUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLastUpdate.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLastUpdate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLastUpdate.Location = New System.Drawing.Point(166, 164)
        Me.lblLastUpdate.Name = "lblLastUpdate"
        Me.lblLastUpdate.Size = New System.Drawing.Size(165, 27)
        Me.lblLastUpdate.TabIndex = 50
        Me.lblLastUpdate.Text = "2012年12月1日　16:34"
        Me.lblLastUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSetupDate
        '
        Me.lblSetupDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSetupDate.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetupDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSetupDate.Location = New System.Drawing.Point(166, 133)
        Me.lblSetupDate.Name = "lblSetupDate"
        Me.lblSetupDate.Size = New System.Drawing.Size(165, 27)
        Me.lblSetupDate.TabIndex = 48
        Me.lblSetupDate.Text = "2012年12月1日　16:34"
        Me.lblSetupDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblJimusho
        '
        Me.lblJimusho.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblJimusho.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimusho.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblJimusho.Location = New System.Drawing.Point(166, 40)
        Me.lblJimusho.Name = "lblJimusho"
        Me.lblJimusho.Size = New System.Drawing.Size(530, 27)
        Me.lblJimusho.TabIndex = 46
        Me.lblJimusho.Text = "○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○★"
        Me.lblJimusho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuidance_End
        '
        Me.lblGuidance_End.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_End.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_End.ForeColor = System.Drawing.Color.Blue
        Me.lblGuidance_End.Location = New System.Drawing.Point(180, 308)
        Me.lblGuidance_End.Name = "lblGuidance_End"
        Me.lblGuidance_End.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_End.TabIndex = 50
        Me.lblGuidance_End.Text = "リスク分析シミュレーションを終了します"
        Me.lblGuidance_End.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuidance_Help
        '
        Me.lblGuidance_Help.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_Help.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_Help.ForeColor = System.Drawing.Color.Blue
        Me.lblGuidance_Help.Location = New System.Drawing.Point(180, 267)
        Me.lblGuidance_Help.Name = "lblGuidance_Help"
        Me.lblGuidance_Help.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_Help.TabIndex = 49
        Me.lblGuidance_Help.Text = "マニュアルを表示します"
        Me.lblGuidance_Help.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdHelp.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.Black
        Me.cmdHelp.Location = New System.Drawing.Point(37, 263)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(136, 36)
        Me.cmdHelp.TabIndex = 1
        Me.cmdHelp.Text = "ヘルプ"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'cmdEnd
        '
        Me.cmdEnd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdEnd.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdEnd.ForeColor = System.Drawing.Color.Black
        Me.cmdEnd.Location = New System.Drawing.Point(36, 304)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(136, 36)
        Me.cmdEnd.TabIndex = 2
        Me.cmdEnd.Text = "終了"
        Me.cmdEnd.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.cmdBkupRestFile)
        Me.Panel2.Controls.Add(Me.lblGuidance_BkupRestFile)
        Me.Panel2.Controls.Add(Me.cmdEditFile)
        Me.Panel2.Controls.Add(Me.cmdCopyFile)
        Me.Panel2.Controls.Add(Me.cmdNewFile)
        Me.Panel2.Controls.Add(Me.lblGuidance_EditFile)
        Me.Panel2.Controls.Add(Me.lblGuidance_CopyFile)
        Me.Panel2.Controls.Add(Me.lblGuidance_NewFile)
        Me.Panel2.Location = New System.Drawing.Point(37, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(593, 166)
        Me.Panel2.TabIndex = 0
        '
        'cmdBkupRestFile
        '
        Me.cmdBkupRestFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBkupRestFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdBkupRestFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdBkupRestFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBkupRestFile.ForeColor = System.Drawing.Color.Black
        Me.cmdBkupRestFile.Location = New System.Drawing.Point(0, 126)
        Me.cmdBkupRestFile.Name = "cmdBkupRestFile"
        Me.cmdBkupRestFile.Size = New System.Drawing.Size(136, 36)
        Me.cmdBkupRestFile.TabIndex = 3
        Me.cmdBkupRestFile.Text = "バックアップ・復元"
        Me.cmdBkupRestFile.UseVisualStyleBackColor = False
        '
        'lblGuidance_BkupRestFile
        '
        Me.lblGuidance_BkupRestFile.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_BkupRestFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_BkupRestFile.ForeColor = System.Drawing.Color.Blue
        Me.lblGuidance_BkupRestFile.Location = New System.Drawing.Point(143, 130)
        Me.lblGuidance_BkupRestFile.Name = "lblGuidance_BkupRestFile"
        Me.lblGuidance_BkupRestFile.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_BkupRestFile.TabIndex = 22
        Me.lblGuidance_BkupRestFile.Text = "登録済みのシミュレーションデータのバックアップ、または復元処理を行います"
        Me.lblGuidance_BkupRestFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdEditFile
        '
        Me.cmdEditFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEditFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdEditFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdEditFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdEditFile.ForeColor = System.Drawing.Color.Black
        Me.cmdEditFile.Location = New System.Drawing.Point(0, 44)
        Me.cmdEditFile.Name = "cmdEditFile"
        Me.cmdEditFile.Size = New System.Drawing.Size(136, 36)
        Me.cmdEditFile.TabIndex = 1
        Me.cmdEditFile.Text = "データの編集"
        Me.cmdEditFile.UseVisualStyleBackColor = False
        '
        'cmdCopyFile
        '
        Me.cmdCopyFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCopyFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdCopyFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCopyFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCopyFile.ForeColor = System.Drawing.Color.Black
        Me.cmdCopyFile.Location = New System.Drawing.Point(0, 85)
        Me.cmdCopyFile.Name = "cmdCopyFile"
        Me.cmdCopyFile.Size = New System.Drawing.Size(136, 36)
        Me.cmdCopyFile.TabIndex = 2
        Me.cmdCopyFile.Text = "データの流用"
        Me.cmdCopyFile.UseVisualStyleBackColor = False
        '
        'cmdNewFile
        '
        Me.cmdNewFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNewFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdNewFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNewFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNewFile.ForeColor = System.Drawing.Color.Black
        Me.cmdNewFile.Location = New System.Drawing.Point(0, 3)
        Me.cmdNewFile.Name = "cmdNewFile"
        Me.cmdNewFile.Size = New System.Drawing.Size(136, 36)
        Me.cmdNewFile.TabIndex = 0
        Me.cmdNewFile.Text = "新規作成"
        Me.cmdNewFile.UseVisualStyleBackColor = False
        '
        'lblGuidance_EditFile
        '
        Me.lblGuidance_EditFile.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_EditFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_EditFile.ForeColor = System.Drawing.Color.Blue
        Me.lblGuidance_EditFile.Location = New System.Drawing.Point(143, 49)
        Me.lblGuidance_EditFile.Name = "lblGuidance_EditFile"
        Me.lblGuidance_EditFile.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_EditFile.TabIndex = 20
        Me.lblGuidance_EditFile.Text = "登録済みのシミュレーションデータを編集、または削除します"
        Me.lblGuidance_EditFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuidance_CopyFile
        '
        Me.lblGuidance_CopyFile.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_CopyFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_CopyFile.ForeColor = System.Drawing.Color.Blue
        Me.lblGuidance_CopyFile.Location = New System.Drawing.Point(143, 89)
        Me.lblGuidance_CopyFile.Name = "lblGuidance_CopyFile"
        Me.lblGuidance_CopyFile.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_CopyFile.TabIndex = 18
        Me.lblGuidance_CopyFile.Text = "登録済みのシミュレーションデータを複写し、別のデータとして作成します"
        Me.lblGuidance_CopyFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuidance_NewFile
        '
        Me.lblGuidance_NewFile.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_NewFile.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_NewFile.ForeColor = System.Drawing.Color.Blue
        Me.lblGuidance_NewFile.Location = New System.Drawing.Point(143, 7)
        Me.lblGuidance_NewFile.Name = "lblGuidance_NewFile"
        Me.lblGuidance_NewFile.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_NewFile.TabIndex = 16
        Me.lblGuidance_NewFile.Text = "顧問先を選択し、新しいシミュレーションデータを作成します"
        Me.lblGuidance_NewFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuidanceMain
        '
        Me.lblGuidanceMain.BackColor = System.Drawing.Color.Blue
        Me.lblGuidanceMain.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidanceMain.ForeColor = System.Drawing.Color.White
        Me.lblGuidanceMain.Location = New System.Drawing.Point(10, 65)
        Me.lblGuidanceMain.Name = "lblGuidanceMain"
        Me.lblGuidanceMain.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblGuidanceMain.Size = New System.Drawing.Size(790, 27)
        Me.lblGuidanceMain.TabIndex = 10
        Me.lblGuidanceMain.Text = "処理を選択してください"
        Me.lblGuidanceMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTitleBand
        '
        Me.pnlTitleBand.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.pnlTitleBand.Controls.Add(Me.lblManual)
        Me.pnlTitleBand.Controls.Add(Me.picSupervision)
        Me.pnlTitleBand.Controls.Add(Me.lblTitle)
        Me.pnlTitleBand.Location = New System.Drawing.Point(3, 3)
        Me.pnlTitleBand.Name = "pnlTitleBand"
        Me.pnlTitleBand.Size = New System.Drawing.Size(804, 53)
        Me.pnlTitleBand.TabIndex = 51
        '
        'lblManual
        '
        Me.lblManual.Font = New System.Drawing.Font("Meiryo UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblManual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.lblManual.Location = New System.Drawing.Point(513, 10)
        Me.lblManual.Name = "lblManual"
        Me.lblManual.Size = New System.Drawing.Size(200, 36)
        Me.lblManual.TabIndex = 37
        Me.lblManual.Text = "【マニュアル操作版】"
        Me.lblManual.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picSupervision
        '
        Me.picSupervision.BackColor = System.Drawing.Color.Transparent
        Me.picSupervision.Image = CType(resources.GetObject("picSupervision.Image"), System.Drawing.Image)
        Me.picSupervision.Location = New System.Drawing.Point(11, 4)
        Me.picSupervision.Name = "picSupervision"
        Me.picSupervision.Size = New System.Drawing.Size(166, 50)
        Me.picSupervision.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSupervision.TabIndex = 36
        Me.picSupervision.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Meiryo UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(193, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(315, 37)
        Me.lblTitle.TabIndex = 35
        Me.lblTitle.Text = "リスク分析シミュレーション"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbtnArrow
        '
        Me.cbtnArrow.BackColor = System.Drawing.Color.Transparent
        Me.cbtnArrow.BackgroundImage = My.Resources.arrow_down
        Me.cbtnArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cbtnArrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cbtnArrow.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.cbtnArrow.FlatAppearance.BorderSize = 0
        Me.cbtnArrow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbtnArrow.ForeColor = System.Drawing.Color.Transparent
        Me.cbtnArrow.Location = New System.Drawing.Point(104, 6)
        Me.cbtnArrow.Name = "cbtnArrow"
        Me.cbtnArrow.Size = New System.Drawing.Size(23, 21)
        Me.cbtnArrow.TabIndex = 57
        Me.cbtnArrow.UseVisualStyleBackColor = False
        '
        'frmSystemMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(838, 428)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.pnlBase)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSystemMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.pnlBase.ResumeLayout(False)
        Me.pnlChangeArrow.ResumeLayout(False)
        Me.pnlInfoRiyousha.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlTitleBand.ResumeLayout(False)
        CType(Me.picSupervision, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents pnlBase As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblGuidanceMain As System.Windows.Forms.Label
    Friend WithEvents lblGuidance_EditFile As System.Windows.Forms.Label
    Friend WithEvents lblGuidance_CopyFile As System.Windows.Forms.Label
    Friend WithEvents lblGuidance_NewFile As System.Windows.Forms.Label
    Friend WithEvents cmdEditFile As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdCopyFile As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdNewFile As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdHelp As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdEnd As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents lblGuidance_End As System.Windows.Forms.Label
    Friend WithEvents lblGuidance_Help As System.Windows.Forms.Label
    Friend WithEvents cmdBkupRestFile As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents lblGuidance_BkupRestFile As System.Windows.Forms.Label
    Friend WithEvents pnlTitleBand As Panel
    Friend WithEvents lblManual As Label
    Friend WithEvents picSupervision As PictureBox
    Friend WithEvents lblTitle As Label
    Friend WithEvents pnlInfoRiyousha As Panel
    Friend WithEvents pnlChangeArrow As Panel
    Friend WithEvents lblToroku As Label
    Friend WithEvents cmdSettingZentei As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdSettingFenraNor As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdSettingRiyosha As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents lblJikkouZeiRitu As Label
    Friend WithEvents lblFenraNor As Label
    Friend WithEvents lblSoftwareVersion As Label
    Friend WithEvents tlblSoftwareVersionH As Label
    Friend WithEvents tlblJikkouZeiRituH As Label
    Friend WithEvents tlblFenraNorH As Label
    Friend WithEvents tlblJimushoH As Label
    Friend WithEvents tlblDBVersionH As Label
    Friend WithEvents lblDBVersion As Label
    Friend WithEvents tlblLastUpdateH As Label
    Friend WithEvents tlblSetupDateH As Label
    Friend WithEvents lblInfoRiyousha As Label
    Friend WithEvents lblLastUpdate As Label
    Friend WithEvents lblSetupDate As Label
    Friend WithEvents lblJimusho As Label
    Friend WithEvents cbtnArrow As ccFlatButton
    Friend WithEvents lblGuide As Label
End Class
