<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSimulationTop01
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
        Me.lblGuidance = New System.Windows.Forms.Label()
        Me.pnlSettei = New System.Windows.Forms.Panel()
        Me.cmdFunction11 = New GrapeCity.Win.Buttons.GcButton()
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
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.pnlSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblGuidance
        '
        Me.lblGuidance.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuidance.ForeColor = System.Drawing.Color.Red
        Me.lblGuidance.Location = New System.Drawing.Point(4, 230)
        Me.lblGuidance.Name = "lblGuidance"
        Me.lblGuidance.Size = New System.Drawing.Size(823, 42)
        Me.lblGuidance.TabIndex = 0
        Me.lblGuidance.Text = "シミュレーションを行うには、はじめに上記登録ボタンから顧問先情報の登録を行ってください。"
        Me.lblGuidance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSettei
        '
        Me.pnlSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSettei.Controls.Add(Me.cmdFunction11)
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
        Me.pnlSettei.TabIndex = 29
        '
        'cmdFunction11
        '
        Me.cmdFunction11.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFunction11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdFunction11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFunction11.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFunction11.ForeColor = System.Drawing.Color.Black
        Me.cmdFunction11.Location = New System.Drawing.Point(867, 140)
        Me.cmdFunction11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdFunction11.Name = "cmdFunction11"
        Me.cmdFunction11.Size = New System.Drawing.Size(90, 27)
        Me.cmdFunction11.TabIndex = 46
        Me.cmdFunction11.Text = "登録する"
        Me.cmdFunction11.UseVisualStyleBackColor = False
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
        Me.lblDaihyosyaNml.Text = "山田一郎　　代表取締役社長"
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
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.lblTitle1.Location = New System.Drawing.Point(0, 9)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(200, 30)
        Me.lblTitle1.TabIndex = 28
        Me.lblTitle1.Text = "■顧問先情報"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSimulationTop01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.pnlSettei)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblGuidance)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmSimulationTop01"
        Me.pnlSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblGuidance As System.Windows.Forms.Label
    Friend WithEvents pnlSettei As System.Windows.Forms.Panel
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
    Friend WithEvents lblSetteiGH As System.Windows.Forms.Label
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents cmdFunction11 As GrapeCity.Win.Buttons.GcButton
End Class
