<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSimulationTop02
    Inherits RiskAnalysis.frmBaseForm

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
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.pnlSettei = New System.Windows.Forms.Panel()
        Me.cmdMenu1 = New GrapeCity.Win.Buttons.GcDropDownButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.M1Item1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.M1Item2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.M1Item3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.M1Item4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.M1Item5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.M1Item6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlblCalcKijyunYmd = New System.Windows.Forms.Label()
        Me.lblCalcKijyunYmd = New System.Windows.Forms.Label()
        Me.tlblKaikeiKikan = New System.Windows.Forms.Label()
        Me.lblKaikeiKikan = New System.Windows.Forms.Label()
        Me.tlblDaihyosyaNml = New System.Windows.Forms.Label()
        Me.lblDaihyosyaNml = New System.Windows.Forms.Label()
        Me.tlblAddr = New System.Windows.Forms.Label()
        Me.lblAddr = New System.Windows.Forms.Label()
        Me.tlblKomonsakiNml = New System.Windows.Forms.Label()
        Me.lblKomonsakiNml = New System.Windows.Forms.Label()
        Me.lblSetteiGH = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.pnlBunseki = New System.Windows.Forms.Panel()
        Me.chkKabuHyouka = New System.Windows.Forms.CheckBox()
        Me.cmdFunction61 = New GrapeCity.Win.Buttons.GcButton()
        Me.tlblKabuHyouka = New System.Windows.Forms.Label()
        Me.chkZaiBunseki = New System.Windows.Forms.CheckBox()
        Me.cmdFunction11 = New GrapeCity.Win.Buttons.GcButton()
        Me.tlblZaiBunseki = New System.Windows.Forms.Label()
        Me.lblBunsekiGH = New System.Windows.Forms.Label()
        Me.pnlTaisaku = New System.Windows.Forms.Panel()
        Me.chkTaishoku = New System.Windows.Forms.CheckBox()
        Me.cmdFunction31 = New GrapeCity.Win.Buttons.GcButton()
        Me.chkJigyoBkJk = New System.Windows.Forms.CheckBox()
        Me.cmdFunction22 = New GrapeCity.Win.Buttons.GcButton()
        Me.chkJigyoKani = New System.Windows.Forms.CheckBox()
        Me.cmdFunction21 = New GrapeCity.Win.Buttons.GcButton()
        Me.tlblTaishoku = New System.Windows.Forms.Label()
        Me.tlblJigHoshou = New System.Windows.Forms.Label()
        Me.lblTaisakuGH = New System.Windows.Forms.Label()
        Me.pnlPrint = New System.Windows.Forms.Panel()
        Me.lblGuidance_OmakasePrn = New System.Windows.Forms.Label()
        Me.lblGuidance_OrgPrn = New System.Windows.Forms.Label()
        Me.cmdFunction51 = New GrapeCity.Win.Buttons.GcButton()
        Me.cmdFunction52 = New GrapeCity.Win.Buttons.GcButton()
        Me.tlblOmakasePrn = New System.Windows.Forms.Label()
        Me.tlblOrgPrn = New System.Windows.Forms.Label()
        Me.lblPrintGH = New System.Windows.Forms.Label()
        Me.pnlSettei.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlBunseki.SuspendLayout()
        Me.pnlTaisaku.SuspendLayout()
        Me.pnlPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.Blue
        Me.lblTitle1.Location = New System.Drawing.Point(0, 9)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(200, 30)
        Me.lblTitle1.TabIndex = 0
        Me.lblTitle1.Text = "■顧問先情報"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSettei
        '
        Me.pnlSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSettei.Controls.Add(Me.cmdMenu1)
        Me.pnlSettei.Controls.Add(Me.tlblCalcKijyunYmd)
        Me.pnlSettei.Controls.Add(Me.lblCalcKijyunYmd)
        Me.pnlSettei.Controls.Add(Me.tlblKaikeiKikan)
        Me.pnlSettei.Controls.Add(Me.lblKaikeiKikan)
        Me.pnlSettei.Controls.Add(Me.tlblDaihyosyaNml)
        Me.pnlSettei.Controls.Add(Me.lblDaihyosyaNml)
        Me.pnlSettei.Controls.Add(Me.tlblAddr)
        Me.pnlSettei.Controls.Add(Me.lblAddr)
        Me.pnlSettei.Controls.Add(Me.tlblKomonsakiNml)
        Me.pnlSettei.Controls.Add(Me.lblKomonsakiNml)
        Me.pnlSettei.Controls.Add(Me.lblSetteiGH)
        Me.pnlSettei.Location = New System.Drawing.Point(3, 46)
        Me.pnlSettei.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlSettei.Name = "pnlSettei"
        Me.pnlSettei.Size = New System.Drawing.Size(977, 180)
        Me.pnlSettei.TabIndex = 1
        '
        'cmdMenu1
        '
        Me.cmdMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdMenu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdMenu1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMenu1.DropDown = Me.ContextMenuStrip1
        Me.cmdMenu1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMenu1.ForeColor = System.Drawing.Color.Black
        Me.cmdMenu1.Location = New System.Drawing.Point(867, 140)
        Me.cmdMenu1.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.cmdMenu1.Name = "cmdMenu1"
        Me.cmdMenu1.ShowDropDownArrow = False
        Me.cmdMenu1.Size = New System.Drawing.Size(90, 27)
        Me.cmdMenu1.TabIndex = 0
        Me.cmdMenu1.Text = "編集する"
        Me.cmdMenu1.UseVisualStyleBackColor = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M1Item1, Me.M1Item2, Me.M1Item3, Me.M1Item4, Me.M1Item5, Me.M1Item6})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 158)
        '
        'M1Item1
        '
        Me.M1Item1.Name = "M1Item1"
        Me.M1Item1.Size = New System.Drawing.Size(152, 22)
        Me.M1Item1.Text = "条件設定"
        '
        'M1Item2
        '
        Me.M1Item2.BackColor = System.Drawing.SystemColors.Control
        Me.M1Item2.ForeColor = System.Drawing.Color.Black
        Me.M1Item2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M1Item2.Name = "M1Item2"
        Me.M1Item2.Size = New System.Drawing.Size(152, 22)
        Me.M1Item2.Text = "名称/所在地"
        '
        'M1Item3
        '
        Me.M1Item3.BackColor = System.Drawing.SystemColors.Control
        Me.M1Item3.ForeColor = System.Drawing.Color.Black
        Me.M1Item3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M1Item3.Name = "M1Item3"
        Me.M1Item3.Size = New System.Drawing.Size(152, 22)
        Me.M1Item3.Text = "代表者情報"
        '
        'M1Item4
        '
        Me.M1Item4.BackColor = System.Drawing.SystemColors.Control
        Me.M1Item4.ForeColor = System.Drawing.Color.Black
        Me.M1Item4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.M1Item4.Name = "M1Item4"
        Me.M1Item4.Size = New System.Drawing.Size(152, 22)
        Me.M1Item4.Text = "役員情報"
        '
        'M1Item5
        '
        Me.M1Item5.Name = "M1Item5"
        Me.M1Item5.Size = New System.Drawing.Size(152, 22)
        Me.M1Item5.Text = "法人情報"
        '
        'M1Item6
        '
        Me.M1Item6.Name = "M1Item6"
        Me.M1Item6.Size = New System.Drawing.Size(152, 22)
        Me.M1Item6.Text = "財務情報"
        '
        'tlblCalcKijyunYmd
        '
        Me.tlblCalcKijyunYmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblCalcKijyunYmd.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblCalcKijyunYmd.ForeColor = System.Drawing.Color.Black
        Me.tlblCalcKijyunYmd.Location = New System.Drawing.Point(140, 139)
        Me.tlblCalcKijyunYmd.Margin = New System.Windows.Forms.Padding(10, 5, 3, 0)
        Me.tlblCalcKijyunYmd.Name = "tlblCalcKijyunYmd"
        Me.tlblCalcKijyunYmd.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblCalcKijyunYmd.Size = New System.Drawing.Size(140, 27)
        Me.tlblCalcKijyunYmd.TabIndex = 45
        Me.tlblCalcKijyunYmd.Text = "計算基準日"
        Me.tlblCalcKijyunYmd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalcKijyunYmd
        '
        Me.lblCalcKijyunYmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCalcKijyunYmd.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalcKijyunYmd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCalcKijyunYmd.Location = New System.Drawing.Point(307, 139)
        Me.lblCalcKijyunYmd.Name = "lblCalcKijyunYmd"
        Me.lblCalcKijyunYmd.Size = New System.Drawing.Size(137, 27)
        Me.lblCalcKijyunYmd.TabIndex = 44
        Me.lblCalcKijyunYmd.Text = "2019年9月30日"
        Me.lblCalcKijyunYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblKaikeiKikan
        '
        Me.tlblKaikeiKikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKaikeiKikan.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKaikeiKikan.ForeColor = System.Drawing.Color.Black
        Me.tlblKaikeiKikan.Location = New System.Drawing.Point(140, 106)
        Me.tlblKaikeiKikan.Margin = New System.Windows.Forms.Padding(10, 5, 3, 0)
        Me.tlblKaikeiKikan.Name = "tlblKaikeiKikan"
        Me.tlblKaikeiKikan.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblKaikeiKikan.Size = New System.Drawing.Size(140, 27)
        Me.tlblKaikeiKikan.TabIndex = 43
        Me.tlblKaikeiKikan.Text = "期・会計期間"
        Me.tlblKaikeiKikan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKaikeiKikan
        '
        Me.lblKaikeiKikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKaikeiKikan.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaikeiKikan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblKaikeiKikan.Location = New System.Drawing.Point(307, 106)
        Me.lblKaikeiKikan.Name = "lblKaikeiKikan"
        Me.lblKaikeiKikan.Size = New System.Drawing.Size(650, 27)
        Me.lblKaikeiKikan.TabIndex = 42
        Me.lblKaikeiKikan.Text = "10期　2019年4月1日　~　2020年3月31日"
        Me.lblKaikeiKikan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblDaihyosyaNml
        '
        Me.tlblDaihyosyaNml.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblDaihyosyaNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblDaihyosyaNml.ForeColor = System.Drawing.Color.Black
        Me.tlblDaihyosyaNml.Location = New System.Drawing.Point(140, 74)
        Me.tlblDaihyosyaNml.Margin = New System.Windows.Forms.Padding(10, 5, 3, 0)
        Me.tlblDaihyosyaNml.Name = "tlblDaihyosyaNml"
        Me.tlblDaihyosyaNml.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblDaihyosyaNml.Size = New System.Drawing.Size(140, 27)
        Me.tlblDaihyosyaNml.TabIndex = 41
        Me.tlblDaihyosyaNml.Text = "代表者・役職"
        Me.tlblDaihyosyaNml.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDaihyosyaNml
        '
        Me.lblDaihyosyaNml.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDaihyosyaNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyosyaNml.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDaihyosyaNml.Location = New System.Drawing.Point(307, 74)
        Me.lblDaihyosyaNml.Name = "lblDaihyosyaNml"
        Me.lblDaihyosyaNml.Size = New System.Drawing.Size(650, 27)
        Me.lblDaihyosyaNml.TabIndex = 40
        Me.lblDaihyosyaNml.Text = "サンプル一郎　　代表取締役社長"
        Me.lblDaihyosyaNml.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblAddr
        '
        Me.tlblAddr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblAddr.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblAddr.ForeColor = System.Drawing.Color.Black
        Me.tlblAddr.Location = New System.Drawing.Point(140, 42)
        Me.tlblAddr.Margin = New System.Windows.Forms.Padding(10, 5, 3, 0)
        Me.tlblAddr.Name = "tlblAddr"
        Me.tlblAddr.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblAddr.Size = New System.Drawing.Size(140, 27)
        Me.tlblAddr.TabIndex = 39
        Me.tlblAddr.Text = "郵便番号・住所"
        Me.tlblAddr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAddr
        '
        Me.lblAddr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAddr.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAddr.Location = New System.Drawing.Point(307, 42)
        Me.lblAddr.Name = "lblAddr"
        Me.lblAddr.Size = New System.Drawing.Size(650, 27)
        Me.lblAddr.TabIndex = 38
        Me.lblAddr.Text = "〒100-0000　東京都千代田区XXXXXXXXXXXX"
        Me.lblAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblKomonsakiNml
        '
        Me.tlblKomonsakiNml.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKomonsakiNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKomonsakiNml.ForeColor = System.Drawing.Color.Black
        Me.tlblKomonsakiNml.Location = New System.Drawing.Point(140, 10)
        Me.tlblKomonsakiNml.Margin = New System.Windows.Forms.Padding(20, 10, 3, 0)
        Me.tlblKomonsakiNml.Name = "tlblKomonsakiNml"
        Me.tlblKomonsakiNml.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblKomonsakiNml.Size = New System.Drawing.Size(140, 27)
        Me.tlblKomonsakiNml.TabIndex = 37
        Me.tlblKomonsakiNml.Text = "顧問先名"
        Me.tlblKomonsakiNml.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKomonsakiNml
        '
        Me.lblKomonsakiNml.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKomonsakiNml.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiNml.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblKomonsakiNml.Location = New System.Drawing.Point(307, 10)
        Me.lblKomonsakiNml.Name = "lblKomonsakiNml"
        Me.lblKomonsakiNml.Size = New System.Drawing.Size(650, 27)
        Me.lblKomonsakiNml.TabIndex = 36
        Me.lblKomonsakiNml.Text = "○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○○★"
        Me.lblKomonsakiNml.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSetteiGH
        '
        Me.lblSetteiGH.BackColor = System.Drawing.Color.Blue
        Me.lblSetteiGH.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetteiGH.ForeColor = System.Drawing.Color.White
        Me.lblSetteiGH.Location = New System.Drawing.Point(0, 0)
        Me.lblSetteiGH.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSetteiGH.Name = "lblSetteiGH"
        Me.lblSetteiGH.Size = New System.Drawing.Size(120, 180)
        Me.lblSetteiGH.TabIndex = 33
        Me.lblSetteiGH.Text = "設定内容"
        Me.lblSetteiGH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.ForeColor = System.Drawing.Color.Orange
        Me.lblTitle2.Location = New System.Drawing.Point(0, 250)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(200, 30)
        Me.lblTitle2.TabIndex = 2
        Me.lblTitle2.Text = "■シミュレーションメニュー"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlBunseki
        '
        Me.pnlBunseki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBunseki.Controls.Add(Me.chkKabuHyouka)
        Me.pnlBunseki.Controls.Add(Me.cmdFunction61)
        Me.pnlBunseki.Controls.Add(Me.tlblKabuHyouka)
        Me.pnlBunseki.Controls.Add(Me.chkZaiBunseki)
        Me.pnlBunseki.Controls.Add(Me.cmdFunction11)
        Me.pnlBunseki.Controls.Add(Me.tlblZaiBunseki)
        Me.pnlBunseki.Controls.Add(Me.lblBunsekiGH)
        Me.pnlBunseki.Location = New System.Drawing.Point(3, 284)
        Me.pnlBunseki.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBunseki.Name = "pnlBunseki"
        Me.pnlBunseki.Size = New System.Drawing.Size(977, 58)
        Me.pnlBunseki.TabIndex = 3
        '
        'chkKabuHyouka
        '
        Me.chkKabuHyouka.AutoCheck = False
        Me.chkKabuHyouka.AutoSize = True
        Me.chkKabuHyouka.Location = New System.Drawing.Point(636, 23)
        Me.chkKabuHyouka.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkKabuHyouka.Name = "chkKabuHyouka"
        Me.chkKabuHyouka.Size = New System.Drawing.Size(15, 14)
        Me.chkKabuHyouka.TabIndex = 2
        Me.chkKabuHyouka.TabStop = False
        Me.chkKabuHyouka.UseVisualStyleBackColor = True
        '
        'cmdFunction61
        '
        Me.cmdFunction61.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction61.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction61.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction61.Location = New System.Drawing.Point(657, 10)
        Me.cmdFunction61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction61.Name = "cmdFunction61"
        Me.cmdFunction61.Size = New System.Drawing.Size(136, 36)
        Me.cmdFunction61.TabIndex = 3
        Me.cmdFunction61.Text = "自社株概算評価額"
        Me.cmdFunction61.UseVisualStyleBackColor = False
        '
        'tlblKabuHyouka
        '
        Me.tlblKabuHyouka.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKabuHyouka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKabuHyouka.ForeColor = System.Drawing.Color.Black
        Me.tlblKabuHyouka.Location = New System.Drawing.Point(490, 15)
        Me.tlblKabuHyouka.Margin = New System.Windows.Forms.Padding(3, 7, 3, 0)
        Me.tlblKabuHyouka.Name = "tlblKabuHyouka"
        Me.tlblKabuHyouka.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblKabuHyouka.Size = New System.Drawing.Size(140, 27)
        Me.tlblKabuHyouka.TabIndex = 49
        Me.tlblKabuHyouka.Text = "自社株式概算評価額"
        Me.tlblKabuHyouka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkZaiBunseki
        '
        Me.chkZaiBunseki.AutoCheck = False
        Me.chkZaiBunseki.AutoSize = True
        Me.chkZaiBunseki.Location = New System.Drawing.Point(286, 22)
        Me.chkZaiBunseki.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkZaiBunseki.Name = "chkZaiBunseki"
        Me.chkZaiBunseki.Size = New System.Drawing.Size(15, 14)
        Me.chkZaiBunseki.TabIndex = 0
        Me.chkZaiBunseki.TabStop = False
        Me.chkZaiBunseki.UseVisualStyleBackColor = True
        '
        'cmdFunction11
        '
        Me.cmdFunction11.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction11.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction11.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction11.Location = New System.Drawing.Point(307, 10)
        Me.cmdFunction11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction11.Name = "cmdFunction11"
        Me.cmdFunction11.Size = New System.Drawing.Size(136, 36)
        Me.cmdFunction11.TabIndex = 1
        Me.cmdFunction11.Text = "財務指標分析"
        Me.cmdFunction11.UseVisualStyleBackColor = False
        '
        'tlblZaiBunseki
        '
        Me.tlblZaiBunseki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblZaiBunseki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblZaiBunseki.ForeColor = System.Drawing.Color.Black
        Me.tlblZaiBunseki.Location = New System.Drawing.Point(140, 15)
        Me.tlblZaiBunseki.Margin = New System.Windows.Forms.Padding(10, 10, 3, 0)
        Me.tlblZaiBunseki.Name = "tlblZaiBunseki"
        Me.tlblZaiBunseki.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblZaiBunseki.Size = New System.Drawing.Size(140, 27)
        Me.tlblZaiBunseki.TabIndex = 46
        Me.tlblZaiBunseki.Text = "財務診断と分析"
        Me.tlblZaiBunseki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBunsekiGH
        '
        Me.lblBunsekiGH.BackColor = System.Drawing.Color.Orange
        Me.lblBunsekiGH.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunsekiGH.ForeColor = System.Drawing.Color.White
        Me.lblBunsekiGH.Location = New System.Drawing.Point(0, 0)
        Me.lblBunsekiGH.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBunsekiGH.Name = "lblBunsekiGH"
        Me.lblBunsekiGH.Size = New System.Drawing.Size(120, 58)
        Me.lblBunsekiGH.TabIndex = 35
        Me.lblBunsekiGH.Text = "分析"
        Me.lblBunsekiGH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlTaisaku
        '
        Me.pnlTaisaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTaisaku.Controls.Add(Me.chkTaishoku)
        Me.pnlTaisaku.Controls.Add(Me.cmdFunction31)
        Me.pnlTaisaku.Controls.Add(Me.chkJigyoBkJk)
        Me.pnlTaisaku.Controls.Add(Me.cmdFunction22)
        Me.pnlTaisaku.Controls.Add(Me.chkJigyoKani)
        Me.pnlTaisaku.Controls.Add(Me.cmdFunction21)
        Me.pnlTaisaku.Controls.Add(Me.tlblTaishoku)
        Me.pnlTaisaku.Controls.Add(Me.tlblJigHoshou)
        Me.pnlTaisaku.Controls.Add(Me.lblTaisakuGH)
        Me.pnlTaisaku.Location = New System.Drawing.Point(3, 350)
        Me.pnlTaisaku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlTaisaku.Name = "pnlTaisaku"
        Me.pnlTaisaku.Size = New System.Drawing.Size(977, 104)
        Me.pnlTaisaku.TabIndex = 4
        '
        'chkTaishoku
        '
        Me.chkTaishoku.AutoCheck = False
        Me.chkTaishoku.AutoSize = True
        Me.chkTaishoku.Location = New System.Drawing.Point(286, 66)
        Me.chkTaishoku.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkTaishoku.Name = "chkTaishoku"
        Me.chkTaishoku.Size = New System.Drawing.Size(15, 14)
        Me.chkTaishoku.TabIndex = 4
        Me.chkTaishoku.TabStop = False
        Me.chkTaishoku.UseVisualStyleBackColor = True
        '
        'cmdFunction31
        '
        Me.cmdFunction31.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction31.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction31.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction31.Location = New System.Drawing.Point(307, 55)
        Me.cmdFunction31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction31.Name = "cmdFunction31"
        Me.cmdFunction31.Size = New System.Drawing.Size(136, 36)
        Me.cmdFunction31.TabIndex = 5
        Me.cmdFunction31.Text = "功績倍率法"
        Me.cmdFunction31.UseVisualStyleBackColor = False
        '
        'chkJigyoBkJk
        '
        Me.chkJigyoBkJk.AutoCheck = False
        Me.chkJigyoBkJk.AutoSize = True
        Me.chkJigyoBkJk.Location = New System.Drawing.Point(493, 23)
        Me.chkJigyoBkJk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkJigyoBkJk.Name = "chkJigyoBkJk"
        Me.chkJigyoBkJk.Size = New System.Drawing.Size(15, 14)
        Me.chkJigyoBkJk.TabIndex = 2
        Me.chkJigyoBkJk.TabStop = False
        Me.chkJigyoBkJk.UseVisualStyleBackColor = True
        '
        'cmdFunction22
        '
        Me.cmdFunction22.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction22.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction22.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction22.Location = New System.Drawing.Point(514, 12)
        Me.cmdFunction22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction22.Name = "cmdFunction22"
        Me.cmdFunction22.Size = New System.Drawing.Size(136, 36)
        Me.cmdFunction22.TabIndex = 3
        Me.cmdFunction22.Text = "簿価時価法"
        Me.cmdFunction22.UseVisualStyleBackColor = False
        '
        'chkJigyoKani
        '
        Me.chkJigyoKani.AutoCheck = False
        Me.chkJigyoKani.AutoSize = True
        Me.chkJigyoKani.Location = New System.Drawing.Point(286, 23)
        Me.chkJigyoKani.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkJigyoKani.Name = "chkJigyoKani"
        Me.chkJigyoKani.Size = New System.Drawing.Size(15, 14)
        Me.chkJigyoKani.TabIndex = 0
        Me.chkJigyoKani.TabStop = False
        Me.chkJigyoKani.UseVisualStyleBackColor = True
        '
        'cmdFunction21
        '
        Me.cmdFunction21.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction21.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction21.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction21.Location = New System.Drawing.Point(307, 12)
        Me.cmdFunction21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction21.Name = "cmdFunction21"
        Me.cmdFunction21.Size = New System.Drawing.Size(136, 36)
        Me.cmdFunction21.TabIndex = 1
        Me.cmdFunction21.Text = "簡易計算式"
        Me.cmdFunction21.UseVisualStyleBackColor = False
        '
        'tlblTaishoku
        '
        Me.tlblTaishoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblTaishoku.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblTaishoku.ForeColor = System.Drawing.Color.Black
        Me.tlblTaishoku.Location = New System.Drawing.Point(140, 59)
        Me.tlblTaishoku.Margin = New System.Windows.Forms.Padding(3, 7, 3, 0)
        Me.tlblTaishoku.Name = "tlblTaishoku"
        Me.tlblTaishoku.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblTaishoku.Size = New System.Drawing.Size(140, 27)
        Me.tlblTaishoku.TabIndex = 49
        Me.tlblTaishoku.Text = "役員退職金対策"
        Me.tlblTaishoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblJigHoshou
        '
        Me.tlblJigHoshou.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblJigHoshou.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblJigHoshou.ForeColor = System.Drawing.Color.Black
        Me.tlblJigHoshou.Location = New System.Drawing.Point(140, 16)
        Me.tlblJigHoshou.Margin = New System.Windows.Forms.Padding(10, 10, 3, 0)
        Me.tlblJigHoshou.Name = "tlblJigHoshou"
        Me.tlblJigHoshou.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblJigHoshou.Size = New System.Drawing.Size(140, 27)
        Me.tlblJigHoshou.TabIndex = 48
        Me.tlblJigHoshou.Text = "事業継続保証対策"
        Me.tlblJigHoshou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTaisakuGH
        '
        Me.lblTaisakuGH.BackColor = System.Drawing.Color.Orange
        Me.lblTaisakuGH.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaisakuGH.ForeColor = System.Drawing.Color.White
        Me.lblTaisakuGH.Location = New System.Drawing.Point(0, 0)
        Me.lblTaisakuGH.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTaisakuGH.Name = "lblTaisakuGH"
        Me.lblTaisakuGH.Size = New System.Drawing.Size(120, 104)
        Me.lblTaisakuGH.TabIndex = 35
        Me.lblTaisakuGH.Text = "対策"
        Me.lblTaisakuGH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPrint
        '
        Me.pnlPrint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPrint.Controls.Add(Me.lblGuidance_OmakasePrn)
        Me.pnlPrint.Controls.Add(Me.lblGuidance_OrgPrn)
        Me.pnlPrint.Controls.Add(Me.cmdFunction51)
        Me.pnlPrint.Controls.Add(Me.cmdFunction52)
        Me.pnlPrint.Controls.Add(Me.tlblOmakasePrn)
        Me.pnlPrint.Controls.Add(Me.tlblOrgPrn)
        Me.pnlPrint.Controls.Add(Me.lblPrintGH)
        Me.pnlPrint.Location = New System.Drawing.Point(3, 462)
        Me.pnlPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlPrint.Name = "pnlPrint"
        Me.pnlPrint.Size = New System.Drawing.Size(977, 104)
        Me.pnlPrint.TabIndex = 5
        '
        'lblGuidance_OmakasePrn
        '
        Me.lblGuidance_OmakasePrn.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_OmakasePrn.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_OmakasePrn.ForeColor = System.Drawing.Color.Black
        Me.lblGuidance_OmakasePrn.Location = New System.Drawing.Point(427, 59)
        Me.lblGuidance_OmakasePrn.Name = "lblGuidance_OmakasePrn"
        Me.lblGuidance_OmakasePrn.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_OmakasePrn.TabIndex = 52
        Me.lblGuidance_OmakasePrn.Text = "システムのおまかせ機能を使った提案書"
        Me.lblGuidance_OmakasePrn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGuidance_OrgPrn
        '
        Me.lblGuidance_OrgPrn.BackColor = System.Drawing.Color.Transparent
        Me.lblGuidance_OrgPrn.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance_OrgPrn.ForeColor = System.Drawing.Color.Black
        Me.lblGuidance_OrgPrn.Location = New System.Drawing.Point(427, 16)
        Me.lblGuidance_OrgPrn.Name = "lblGuidance_OrgPrn"
        Me.lblGuidance_OrgPrn.Size = New System.Drawing.Size(410, 27)
        Me.lblGuidance_OrgPrn.TabIndex = 51
        Me.lblGuidance_OrgPrn.Text = "分析、対策の結果を反映した提案書"
        Me.lblGuidance_OrgPrn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdFunction51
        '
        Me.cmdFunction51.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction51.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction51.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction51.Location = New System.Drawing.Point(307, 55)
        Me.cmdFunction51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction51.Name = "cmdFunction51"
        Me.cmdFunction51.Size = New System.Drawing.Size(100, 36)
        Me.cmdFunction51.TabIndex = 1
        Me.cmdFunction51.Text = "出力"
        Me.cmdFunction51.UseVisualStyleBackColor = False
        '
        'cmdFunction52
        '
        Me.cmdFunction52.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction52.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction52.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction52.Location = New System.Drawing.Point(307, 12)
        Me.cmdFunction52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction52.Name = "cmdFunction52"
        Me.cmdFunction52.Size = New System.Drawing.Size(100, 36)
        Me.cmdFunction52.TabIndex = 0
        Me.cmdFunction52.Text = "出力"
        Me.cmdFunction52.UseVisualStyleBackColor = False
        '
        'tlblOmakasePrn
        '
        Me.tlblOmakasePrn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblOmakasePrn.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblOmakasePrn.ForeColor = System.Drawing.Color.Black
        Me.tlblOmakasePrn.Location = New System.Drawing.Point(140, 59)
        Me.tlblOmakasePrn.Margin = New System.Windows.Forms.Padding(3, 7, 3, 0)
        Me.tlblOmakasePrn.Name = "tlblOmakasePrn"
        Me.tlblOmakasePrn.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblOmakasePrn.Size = New System.Drawing.Size(140, 27)
        Me.tlblOmakasePrn.TabIndex = 48
        Me.tlblOmakasePrn.Text = "おまかせ提案書"
        Me.tlblOmakasePrn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblOrgPrn
        '
        Me.tlblOrgPrn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblOrgPrn.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblOrgPrn.ForeColor = System.Drawing.Color.Black
        Me.tlblOrgPrn.Location = New System.Drawing.Point(140, 16)
        Me.tlblOrgPrn.Margin = New System.Windows.Forms.Padding(10, 10, 3, 0)
        Me.tlblOrgPrn.Name = "tlblOrgPrn"
        Me.tlblOrgPrn.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.tlblOrgPrn.Size = New System.Drawing.Size(140, 27)
        Me.tlblOrgPrn.TabIndex = 47
        Me.tlblOrgPrn.Text = "オリジナル提案書"
        Me.tlblOrgPrn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrintGH
        '
        Me.lblPrintGH.BackColor = System.Drawing.Color.Orange
        Me.lblPrintGH.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrintGH.ForeColor = System.Drawing.Color.White
        Me.lblPrintGH.Location = New System.Drawing.Point(0, 0)
        Me.lblPrintGH.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrintGH.Name = "lblPrintGH"
        Me.lblPrintGH.Size = New System.Drawing.Size(120, 104)
        Me.lblPrintGH.TabIndex = 35
        Me.lblPrintGH.Text = "提案書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.lblPrintGH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSimulationTop02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.pnlPrint)
        Me.Controls.Add(Me.pnlTaisaku)
        Me.Controls.Add(Me.pnlBunseki)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.pnlSettei)
        Me.Controls.Add(Me.lblTitle1)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmSimulationTop02"
        Me.pnlSettei.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlBunseki.ResumeLayout(False)
        Me.pnlBunseki.PerformLayout()
        Me.pnlTaisaku.ResumeLayout(False)
        Me.pnlTaisaku.PerformLayout()
        Me.pnlPrint.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents pnlSettei As System.Windows.Forms.Panel
    Friend WithEvents lblSetteiGH As System.Windows.Forms.Label
    Friend WithEvents tlblCalcKijyunYmd As System.Windows.Forms.Label
    Friend WithEvents lblCalcKijyunYmd As System.Windows.Forms.Label
    Friend WithEvents tlblKaikeiKikan As System.Windows.Forms.Label
    Friend WithEvents lblKaikeiKikan As System.Windows.Forms.Label
    Friend WithEvents tlblDaihyosyaNml As System.Windows.Forms.Label
    Friend WithEvents lblDaihyosyaNml As System.Windows.Forms.Label
    Friend WithEvents tlblAddr As System.Windows.Forms.Label
    Friend WithEvents lblAddr As System.Windows.Forms.Label
    Friend WithEvents tlblKomonsakiNml As System.Windows.Forms.Label
    Friend WithEvents lblKomonsakiNml As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents pnlBunseki As System.Windows.Forms.Panel
    Friend WithEvents lblBunsekiGH As System.Windows.Forms.Label
    Friend WithEvents pnlTaisaku As System.Windows.Forms.Panel
    Friend WithEvents lblTaisakuGH As System.Windows.Forms.Label
    Friend WithEvents tlblKabuHyouka As System.Windows.Forms.Label
    Friend WithEvents chkZaiBunseki As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFunction11 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents tlblZaiBunseki As System.Windows.Forms.Label
    Friend WithEvents chkKabuHyouka As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFunction61 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents pnlPrint As System.Windows.Forms.Panel
    Friend WithEvents lblPrintGH As System.Windows.Forms.Label
    Friend WithEvents cmdFunction51 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents cmdFunction52 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents tlblOmakasePrn As System.Windows.Forms.Label
    Friend WithEvents tlblOrgPrn As System.Windows.Forms.Label
    Friend WithEvents chkTaishoku As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFunction31 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents chkJigyoBkJk As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFunction22 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents chkJigyoKani As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFunction21 As GrapeCity.Win.Buttons.GcButton
    Friend WithEvents tlblTaishoku As System.Windows.Forms.Label
    Friend WithEvents tlblJigHoshou As System.Windows.Forms.Label
    Friend WithEvents lblGuidance_OmakasePrn As System.Windows.Forms.Label
    Friend WithEvents lblGuidance_OrgPrn As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents M1Item1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M1Item6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdMenu1 As GrapeCity.Win.Buttons.GcDropDownButton
End Class
