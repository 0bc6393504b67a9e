''' <summary>
'''rptHyosi の概要の説明です。
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptHyosi
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '注意: 次のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptHyosi))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.Shape38 = New DataDynamics.ActiveReports.Shape
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Shape37 = New DataDynamics.ActiveReports.Shape
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label
        Me.lblCaptionSakuseibi = New DataDynamics.ActiveReports.Label
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.txtKomonsaki = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.txtJimushoNm = New DataDynamics.ActiveReports.TextBox
        Me.txtAddr1 = New DataDynamics.ActiveReports.TextBox
        Me.txtAddr2 = New DataDynamics.ActiveReports.TextBox
        Me.txtTelNo = New DataDynamics.ActiveReports.TextBox
        Me.Shape30 = New DataDynamics.ActiveReports.Shape
        Me.Shape31 = New DataDynamics.ActiveReports.Shape
        Me.Shape32 = New DataDynamics.ActiveReports.Shape
        Me.Shape33 = New DataDynamics.ActiveReports.Shape
        Me.Shape34 = New DataDynamics.ActiveReports.Shape
        Me.Shape35 = New DataDynamics.ActiveReports.Shape
        Me.Shape36 = New DataDynamics.ActiveReports.Shape
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.Shape3 = New DataDynamics.ActiveReports.Shape
        Me.Shape4 = New DataDynamics.ActiveReports.Shape
        Me.Shape5 = New DataDynamics.ActiveReports.Shape
        Me.Shape6 = New DataDynamics.ActiveReports.Shape
        Me.Shape7 = New DataDynamics.ActiveReports.Shape
        Me.Shape8 = New DataDynamics.ActiveReports.Shape
        Me.Shape9 = New DataDynamics.ActiveReports.Shape
        Me.Shape10 = New DataDynamics.ActiveReports.Shape
        Me.Shape11 = New DataDynamics.ActiveReports.Shape
        Me.Shape12 = New DataDynamics.ActiveReports.Shape
        Me.Shape13 = New DataDynamics.ActiveReports.Shape
        Me.Shape14 = New DataDynamics.ActiveReports.Shape
        Me.Shape15 = New DataDynamics.ActiveReports.Shape
        Me.Shape16 = New DataDynamics.ActiveReports.Shape
        Me.Shape17 = New DataDynamics.ActiveReports.Shape
        Me.Shape18 = New DataDynamics.ActiveReports.Shape
        Me.Shape19 = New DataDynamics.ActiveReports.Shape
        Me.Shape20 = New DataDynamics.ActiveReports.Shape
        Me.Shape21 = New DataDynamics.ActiveReports.Shape
        Me.Shape22 = New DataDynamics.ActiveReports.Shape
        Me.Shape23 = New DataDynamics.ActiveReports.Shape
        Me.Shape24 = New DataDynamics.ActiveReports.Shape
        Me.Shape25 = New DataDynamics.ActiveReports.Shape
        Me.Shape26 = New DataDynamics.ActiveReports.Shape
        Me.Shape27 = New DataDynamics.ActiveReports.Shape
        Me.Shape28 = New DataDynamics.ActiveReports.Shape
        Me.Shape29 = New DataDynamics.ActiveReports.Shape
        Me.txtMokuji = New DataDynamics.ActiveReports.TextBox
        Me.CrossSectionBox1 = New DataDynamics.ActiveReports.CrossSectionBox
        Me.lblOkyakusihryo = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPage = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMokuji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOkyakusihryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox2, Me.Shape38, Me.TextBox1, Me.Label1, Me.Shape37, Me.lblSakuseibi, Me.lblCaptionSakuseibi, Me.Shape1, Me.txtKomonsaki, Me.Line1, Me.lblTitle, Me.txtJimushoNm, Me.txtAddr1, Me.txtAddr2, Me.txtTelNo, Me.Shape30, Me.Shape31, Me.Shape32, Me.Shape33, Me.Shape34, Me.Shape35, Me.Shape36, Me.Shape2, Me.Shape3, Me.Shape4, Me.Shape5, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.Shape12, Me.Shape13, Me.Shape14, Me.Shape15, Me.Shape16, Me.Shape17, Me.Shape18, Me.Shape19, Me.Shape20, Me.Shape21, Me.Shape22, Me.Shape23, Me.Shape24, Me.Shape25, Me.Shape26, Me.Shape27, Me.Shape28, Me.Shape29, Me.txtMokuji, Me.CrossSectionBox1, Me.lblOkyakusihryo})
        Me.PageHeader.Height = 10.23!
        Me.PageHeader.Name = "PageHeader"
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.554!
        Me.TextBox2.Left = 0.876!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Padding = New DataDynamics.ActiveReports.PaddingEx(4, 2, 0, 0)
        Me.TextBox2.Style = "color: Red; vertical-align: middle"
        Me.TextBox2.Text = "※この資料は一般的な情報提供を目的としたものであり、生命保険商品の募集を目的としたもの"& _
            "ではありません。商品のご検討にあたっては、「契約概要」「注意喚起情報」「ご契約のしおり・"& _
            "約款」などをご確認ください。また、「法人向け保険商品のご検討に際してご留意いただきたい"& _
            "こと」を参照のうえ、税務のお取扱いについてご留意すべき事項をご確認ください。"
        Me.TextBox2.Top = 9.431001!
        Me.TextBox2.Width = 6.407001!
        '
        'Shape38
        '
        Me.Shape38.Height = 0.554!
        Me.Shape38.Left = 0.868!
        Me.Shape38.LineColor = System.Drawing.Color.Red
        Me.Shape38.Name = "Shape38"
        Me.Shape38.RoundingRadius = 9.999999!
        Me.Shape38.Top = 9.451!
        Me.Shape38.Width = 6.405001!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.7980005!
        Me.TextBox1.Left = 0.8800001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(2, 2, 0, 0)
        Me.TextBox1.Style = "color: Gray; font-size: 8.25pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.Top = 8.573!
        Me.TextBox1.Width = 6.403!
        '
        'Label1
        '
        Me.Label1.Height = 0.1880004!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.876!
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New DataDynamics.ActiveReports.PaddingEx(8, 0, 0, 0)
        Me.Label1.Style = "vertical-align: middle"
        Me.Label1.Text = "このシミュレーション作成にあたり、お客さまよりお預かりした情報は保険契約のご提案な" & _
            "ど業務上必要な範囲においてのみ利用いたします。"
        Me.Label1.Top = 10.052!
        Me.Label1.Width = 6.407001!
        '
        'Shape37
        '
        Me.Shape37.Height = 0.828!
        Me.Shape37.Left = 0.869!
        Me.Shape37.LineColor = System.Drawing.Color.Gray
        Me.Shape37.Name = "Shape37"
        Me.Shape37.RoundingRadius = 9.999999!
        Me.Shape37.Top = 8.583!
        Me.Shape37.Width = 6.41!
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.1574803!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.229!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.244!
        Me.lblSakuseibi.Width = 0.9842521!
        '
        'lblCaptionSakuseibi
        '
        Me.lblCaptionSakuseibi.Height = 0.1574803!
        Me.lblCaptionSakuseibi.HyperLink = Nothing
        Me.lblCaptionSakuseibi.Left = 5.73!
        Me.lblCaptionSakuseibi.Name = "lblCaptionSakuseibi"
        Me.lblCaptionSakuseibi.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.lblCaptionSakuseibi.Text = "出力日："
        Me.lblCaptionSakuseibi.Top = 0.244!
        Me.lblCaptionSakuseibi.Width = 0.5130002!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.218!
        Me.Shape1.Left = 6.123!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.006000042!
        Me.Shape1.Width = 1.00625!
        '
        'txtKomonsaki
        '
        Me.txtKomonsaki.Height = 0.1968504!
        Me.txtKomonsaki.Left = 0.7870001!
        Me.txtKomonsaki.Name = "txtKomonsaki"
        Me.txtKomonsaki.Style = "font-size: 9.75pt; vertical-align: middle"
        Me.txtKomonsaki.Text = "XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX 御中"
        Me.txtKomonsaki.Top = 0.62!
        Me.txtKomonsaki.Width = 6.364568!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.7874016!
        Me.Line1.LineColor = System.Drawing.Color.Blue
        Me.Line1.LineWeight = 5!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 4.252!
        Me.Line1.Width = 6.496063!
        Me.Line1.X1 = 0.7874016!
        Me.Line1.X2 = 7.283465!
        Me.Line1.Y1 = 4.252!
        Me.Line1.Y2 = 4.252!
        '
        'lblTitle
        '
        Me.lblTitle.CharacterSpacing = 4.0!
        Me.lblTitle.Height = 0.3543307!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 20.25pt; font-weight: bold; text-align: center"
        Me.lblTitle.Text = "リスク分析シミュレーション"
        Me.lblTitle.Top = 3.685!
        Me.lblTitle.Width = 7.283465!
        '
        'txtJimushoNm
        '
        Me.txtJimushoNm.DataField = "ObjNmsl"
        Me.txtJimushoNm.Height = 0.2755905!
        Me.txtJimushoNm.Left = 0!
        Me.txtJimushoNm.MultiLine = False
        Me.txtJimushoNm.Name = "txtJimushoNm"
        Me.txtJimushoNm.Style = "font-size: 14.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.txtJimushoNm.Text = "エヌエヌ会計事務所"
        Me.txtJimushoNm.Top = 7.525001!
        Me.txtJimushoNm.Width = 7.279!
        '
        'txtAddr1
        '
        Me.txtAddr1.DataField = "Addr1Memo"
        Me.txtAddr1.Height = 0.1968504!
        Me.txtAddr1.Left = 0.7870001!
        Me.txtAddr1.MultiLine = False
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Style = "font-size: 10pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txtAddr1.Text = "東京都千代田区サンプル町1-1"
        Me.txtAddr1.Top = 7.794!
        Me.txtAddr1.Width = 5.709!
        '
        'txtAddr2
        '
        Me.txtAddr2.DataField = "Addr2Memo"
        Me.txtAddr2.Height = 0.1968504!
        Me.txtAddr2.Left = 0.7870001!
        Me.txtAddr2.MultiLine = False
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Style = "font-size: 10pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txtAddr2.Text = "サンプルビルディング15F"
        Me.txtAddr2.Top = 7.991!
        Me.txtAddr2.Width = 5.709!
        '
        'txtTelNo
        '
        Me.txtTelNo.Height = 0.1968504!
        Me.txtTelNo.Left = 0.7870001!
        Me.txtTelNo.MultiLine = False
        Me.txtTelNo.Name = "txtTelNo"
        Me.txtTelNo.Style = "font-size: 10pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txtTelNo.Text = "03-1234-5678"
        Me.txtTelNo.Top = 8.194!
        Me.txtTelNo.Width = 5.709!
        '
        'Shape30
        '
        Me.Shape30.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Shape30.Height = 0.07874016!
        Me.Shape30.Left = 0.876378!
        Me.Shape30.LineColor = System.Drawing.Color.Transparent
        Me.Shape30.Name = "Shape30"
        Me.Shape30.RoundingRadius = 100.0!
        Me.Shape30.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape30.Top = 4.101!
        Me.Shape30.Width = 0.07874016!
        '
        'Shape31
        '
        Me.Shape31.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Shape31.Height = 0.07874016!
        Me.Shape31.Left = 1.983836!
        Me.Shape31.LineColor = System.Drawing.Color.Transparent
        Me.Shape31.Name = "Shape31"
        Me.Shape31.RoundingRadius = 100.0!
        Me.Shape31.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape31.Top = 4.101!
        Me.Shape31.Width = 0.07874016!
        '
        'Shape32
        '
        Me.Shape32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape32.Height = 0.07874016!
        Me.Shape32.Left = 1.799259!
        Me.Shape32.LineColor = System.Drawing.Color.Transparent
        Me.Shape32.Name = "Shape32"
        Me.Shape32.RoundingRadius = 100.0!
        Me.Shape32.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape32.Top = 4.101!
        Me.Shape32.Width = 0.07874016!
        '
        'Shape33
        '
        Me.Shape33.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Shape33.Height = 0.07874016!
        Me.Shape33.Left = 1.614683!
        Me.Shape33.LineColor = System.Drawing.Color.Transparent
        Me.Shape33.Name = "Shape33"
        Me.Shape33.RoundingRadius = 100.0!
        Me.Shape33.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape33.Top = 4.101!
        Me.Shape33.Width = 0.07874016!
        '
        'Shape34
        '
        Me.Shape34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape34.Height = 0.07874016!
        Me.Shape34.Left = 1.430107!
        Me.Shape34.LineColor = System.Drawing.Color.Transparent
        Me.Shape34.Name = "Shape34"
        Me.Shape34.RoundingRadius = 100.0!
        Me.Shape34.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape34.Top = 4.101!
        Me.Shape34.Width = 0.07874016!
        '
        'Shape35
        '
        Me.Shape35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape35.Height = 0.07874016!
        Me.Shape35.Left = 1.060954!
        Me.Shape35.LineColor = System.Drawing.Color.Transparent
        Me.Shape35.Name = "Shape35"
        Me.Shape35.RoundingRadius = 100.0!
        Me.Shape35.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape35.Top = 4.101!
        Me.Shape35.Width = 0.07874016!
        '
        'Shape36
        '
        Me.Shape36.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Shape36.Height = 0.07874016!
        Me.Shape36.Left = 1.24553!
        Me.Shape36.LineColor = System.Drawing.Color.Transparent
        Me.Shape36.Name = "Shape36"
        Me.Shape36.RoundingRadius = 100.0!
        Me.Shape36.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape36.Top = 4.101!
        Me.Shape36.Width = 0.07874016!
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Shape2.Height = 0.07874014!
        Me.Shape2.Left = 2.168412!
        Me.Shape2.LineColor = System.Drawing.Color.Transparent
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 100.0!
        Me.Shape2.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape2.Top = 4.101!
        Me.Shape2.Width = 0.07874014!
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Shape3.Height = 0.07874014!
        Me.Shape3.Left = 3.275869!
        Me.Shape3.LineColor = System.Drawing.Color.Transparent
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 100.0!
        Me.Shape3.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape3.Top = 4.101!
        Me.Shape3.Width = 0.07874014!
        '
        'Shape4
        '
        Me.Shape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape4.Height = 0.07874014!
        Me.Shape4.Left = 3.091293!
        Me.Shape4.LineColor = System.Drawing.Color.Transparent
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 100.0!
        Me.Shape4.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape4.Top = 4.101!
        Me.Shape4.Width = 0.07874014!
        '
        'Shape5
        '
        Me.Shape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Shape5.Height = 0.07874014!
        Me.Shape5.Left = 2.906717!
        Me.Shape5.LineColor = System.Drawing.Color.Transparent
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 100.0!
        Me.Shape5.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape5.Top = 4.101!
        Me.Shape5.Width = 0.07874014!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape6.Height = 0.07874014!
        Me.Shape6.Left = 2.722141!
        Me.Shape6.LineColor = System.Drawing.Color.Transparent
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 100.0!
        Me.Shape6.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape6.Top = 4.101!
        Me.Shape6.Width = 0.07874014!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape7.Height = 0.07874014!
        Me.Shape7.Left = 2.352988!
        Me.Shape7.LineColor = System.Drawing.Color.Transparent
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 100.0!
        Me.Shape7.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape7.Top = 4.101!
        Me.Shape7.Width = 0.07874014!
        '
        'Shape8
        '
        Me.Shape8.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Shape8.Height = 0.07874014!
        Me.Shape8.Left = 2.537564!
        Me.Shape8.LineColor = System.Drawing.Color.Transparent
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 100.0!
        Me.Shape8.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape8.Top = 4.101!
        Me.Shape8.Width = 0.07874014!
        '
        'Shape9
        '
        Me.Shape9.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Shape9.Height = 0.07874014!
        Me.Shape9.Left = 3.460446!
        Me.Shape9.LineColor = System.Drawing.Color.Transparent
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = 100.0!
        Me.Shape9.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape9.Top = 4.101!
        Me.Shape9.Width = 0.07874014!
        '
        'Shape10
        '
        Me.Shape10.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Shape10.Height = 0.07874014!
        Me.Shape10.Left = 4.567903!
        Me.Shape10.LineColor = System.Drawing.Color.Transparent
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = 100.0!
        Me.Shape10.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape10.Top = 4.101!
        Me.Shape10.Width = 0.07874014!
        '
        'Shape11
        '
        Me.Shape11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape11.Height = 0.07874014!
        Me.Shape11.Left = 4.383327!
        Me.Shape11.LineColor = System.Drawing.Color.Transparent
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = 100.0!
        Me.Shape11.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape11.Top = 4.101!
        Me.Shape11.Width = 0.07874014!
        '
        'Shape12
        '
        Me.Shape12.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Shape12.Height = 0.07874014!
        Me.Shape12.Left = 4.19875!
        Me.Shape12.LineColor = System.Drawing.Color.Transparent
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = 100.0!
        Me.Shape12.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape12.Top = 4.101!
        Me.Shape12.Width = 0.07874014!
        '
        'Shape13
        '
        Me.Shape13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape13.Height = 0.07874014!
        Me.Shape13.Left = 4.014174!
        Me.Shape13.LineColor = System.Drawing.Color.Transparent
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = 100.0!
        Me.Shape13.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape13.Top = 4.101!
        Me.Shape13.Width = 0.07874014!
        '
        'Shape14
        '
        Me.Shape14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape14.Height = 0.07874014!
        Me.Shape14.Left = 3.645022!
        Me.Shape14.LineColor = System.Drawing.Color.Transparent
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = 100.0!
        Me.Shape14.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape14.Top = 4.101!
        Me.Shape14.Width = 0.07874014!
        '
        'Shape15
        '
        Me.Shape15.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Shape15.Height = 0.07874014!
        Me.Shape15.Left = 3.829598!
        Me.Shape15.LineColor = System.Drawing.Color.Transparent
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = 100.0!
        Me.Shape15.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape15.Top = 4.101!
        Me.Shape15.Width = 0.07874014!
        '
        'Shape16
        '
        Me.Shape16.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Shape16.Height = 0.07874014!
        Me.Shape16.Left = 4.752479!
        Me.Shape16.LineColor = System.Drawing.Color.Transparent
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = 100.0!
        Me.Shape16.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape16.Top = 4.101!
        Me.Shape16.Width = 0.07874014!
        '
        'Shape17
        '
        Me.Shape17.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Shape17.Height = 0.07874014!
        Me.Shape17.Left = 5.859935!
        Me.Shape17.LineColor = System.Drawing.Color.Transparent
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = 100.0!
        Me.Shape17.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape17.Top = 4.101!
        Me.Shape17.Width = 0.07874014!
        '
        'Shape18
        '
        Me.Shape18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape18.Height = 0.07874014!
        Me.Shape18.Left = 5.675359!
        Me.Shape18.LineColor = System.Drawing.Color.Transparent
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = 100.0!
        Me.Shape18.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape18.Top = 4.101!
        Me.Shape18.Width = 0.07874014!
        '
        'Shape19
        '
        Me.Shape19.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Shape19.Height = 0.07874014!
        Me.Shape19.Left = 5.490783!
        Me.Shape19.LineColor = System.Drawing.Color.Transparent
        Me.Shape19.Name = "Shape19"
        Me.Shape19.RoundingRadius = 100.0!
        Me.Shape19.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape19.Top = 4.101!
        Me.Shape19.Width = 0.07874014!
        '
        'Shape20
        '
        Me.Shape20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape20.Height = 0.07874014!
        Me.Shape20.Left = 5.306207!
        Me.Shape20.LineColor = System.Drawing.Color.Transparent
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = 100.0!
        Me.Shape20.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape20.Top = 4.101!
        Me.Shape20.Width = 0.07874014!
        '
        'Shape21
        '
        Me.Shape21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape21.Height = 0.07874014!
        Me.Shape21.Left = 4.937055!
        Me.Shape21.LineColor = System.Drawing.Color.Transparent
        Me.Shape21.Name = "Shape21"
        Me.Shape21.RoundingRadius = 100.0!
        Me.Shape21.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape21.Top = 4.101!
        Me.Shape21.Width = 0.07874014!
        '
        'Shape22
        '
        Me.Shape22.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Shape22.Height = 0.07874014!
        Me.Shape22.Left = 5.121631!
        Me.Shape22.LineColor = System.Drawing.Color.Transparent
        Me.Shape22.Name = "Shape22"
        Me.Shape22.RoundingRadius = 100.0!
        Me.Shape22.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape22.Top = 4.101!
        Me.Shape22.Width = 0.07874014!
        '
        'Shape23
        '
        Me.Shape23.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Shape23.Height = 0.07874014!
        Me.Shape23.Left = 6.044511!
        Me.Shape23.LineColor = System.Drawing.Color.Transparent
        Me.Shape23.Name = "Shape23"
        Me.Shape23.RoundingRadius = 100.0!
        Me.Shape23.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape23.Top = 4.101!
        Me.Shape23.Width = 0.07874014!
        '
        'Shape24
        '
        Me.Shape24.BackColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Shape24.Height = 0.07874014!
        Me.Shape24.Left = 7.151969!
        Me.Shape24.LineColor = System.Drawing.Color.Transparent
        Me.Shape24.Name = "Shape24"
        Me.Shape24.RoundingRadius = 100.0!
        Me.Shape24.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape24.Top = 4.101!
        Me.Shape24.Width = 0.07874014!
        '
        'Shape25
        '
        Me.Shape25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape25.Height = 0.07874014!
        Me.Shape25.Left = 6.967391!
        Me.Shape25.LineColor = System.Drawing.Color.Transparent
        Me.Shape25.Name = "Shape25"
        Me.Shape25.RoundingRadius = 100.0!
        Me.Shape25.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape25.Top = 4.101!
        Me.Shape25.Width = 0.07874014!
        '
        'Shape26
        '
        Me.Shape26.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Shape26.Height = 0.07874014!
        Me.Shape26.Left = 6.782815!
        Me.Shape26.LineColor = System.Drawing.Color.Transparent
        Me.Shape26.Name = "Shape26"
        Me.Shape26.RoundingRadius = 100.0!
        Me.Shape26.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape26.Top = 4.101!
        Me.Shape26.Width = 0.07874014!
        '
        'Shape27
        '
        Me.Shape27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape27.Height = 0.07874014!
        Me.Shape27.Left = 6.598239!
        Me.Shape27.LineColor = System.Drawing.Color.Transparent
        Me.Shape27.Name = "Shape27"
        Me.Shape27.RoundingRadius = 100.0!
        Me.Shape27.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape27.Top = 4.101!
        Me.Shape27.Width = 0.07874014!
        '
        'Shape28
        '
        Me.Shape28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape28.Height = 0.07874014!
        Me.Shape28.Left = 6.229087!
        Me.Shape28.LineColor = System.Drawing.Color.Transparent
        Me.Shape28.Name = "Shape28"
        Me.Shape28.RoundingRadius = 100.0!
        Me.Shape28.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape28.Top = 4.101!
        Me.Shape28.Width = 0.07874014!
        '
        'Shape29
        '
        Me.Shape29.BackColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Shape29.Height = 0.07874014!
        Me.Shape29.Left = 6.413663!
        Me.Shape29.LineColor = System.Drawing.Color.Transparent
        Me.Shape29.Name = "Shape29"
        Me.Shape29.RoundingRadius = 100.0!
        Me.Shape29.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
        Me.Shape29.Top = 4.101!
        Me.Shape29.Width = 0.07874014!
        '
        'txtMokuji
        '
        Me.txtMokuji.Height = 3.002001!
        Me.txtMokuji.Left = 2.61!
        Me.txtMokuji.LineSpacing = 3.0!
        Me.txtMokuji.Name = "txtMokuji"
        Me.txtMokuji.Style = "font-size: 11pt; vertical-align: top; ddo-char-set: 1"
        Me.txtMokuji.Text = "目次" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■前提条件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■" & _
            "財務諸表要旨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■財務指標" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "■事業保障対策シミュレーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■役員退職金対策シミュレーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "■財務強化対策シミュレーション" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■この提案書に関してご注意いただきたい事項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "■" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■"
        Me.txtMokuji.Top = 4.384!
        Me.txtMokuji.Width = 3.25!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.BackColor = System.Drawing.Color.LightGray
        Me.CrossSectionBox1.Bottom = 0.394!
        Me.CrossSectionBox1.Left = 0!
        Me.CrossSectionBox1.LineColor = System.Drawing.Color.Transparent
        Me.CrossSectionBox1.LineWeight = 0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 0.787!
        Me.CrossSectionBox1.Top = 0!
        '
        'lblOkyakusihryo
        '
        Me.lblOkyakusihryo.Height = 0.198!
        Me.lblOkyakusihryo.HyperLink = Nothing
        Me.lblOkyakusihryo.Left = 6.133!
        Me.lblOkyakusihryo.Name = "lblOkyakusihryo"
        Me.lblOkyakusihryo.Style = "font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lblOkyakusihryo.Text = "お客さま向け資料"
        Me.lblOkyakusihryo.Top = 0.026!
        Me.lblOkyakusihryo.Width = 0.9900002!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Height = 0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPage, Me.Label2, Me.Label3, Me.lblIdFooter})
        Me.PageFooter.Height = 0.4!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPage
        '
        Me.txtPage.Height = 0.1968504!
        Me.txtPage.Left = 3.346!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 0!
        Me.txtPage.Width = 0.5905511!
        '
        'Label2
        '
        Me.Label2.Height = 0.1979167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.77!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; vertical-align: middle"
        Me.Label2.Text = "無断転載禁止"
        Me.Label2.Top = 0!
        Me.Label2.Width = 0.8450001!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.959!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: right; vertical-align: middle"
        Me.Label3.Text = "Copyright@2016 ALRIMEX LIFE. All Rights Reserved"
        Me.Label3.Top = 0!
        Me.Label3.Width = 3.32!
        '
        'lblIdFooter
        '
        Me.lblIdFooter.Height = 0.1968504!
        Me.lblIdFooter.HyperLink = Nothing
        Me.lblIdFooter.Left = 5.337!
        Me.lblIdFooter.Name = "lblIdFooter"
        Me.lblIdFooter.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.lblIdFooter.Text = "ALRIMEX-S20/02601"
        Me.lblIdFooter.Top = 0.197!
        Me.lblIdFooter.Width = 1.924!
        '
        'rptHyosi
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.472441!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.283465!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f" & _
                    "ont-size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMokuji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOkyakusihryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents txtKomonsaki As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents txtJimushoNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtAddr1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtAddr2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTelNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape30 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape31 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape32 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape33 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape34 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape35 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape36 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape4 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape6 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape7 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape8 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape9 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape10 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape11 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape12 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape13 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape14 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape15 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape16 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape17 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape18 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape19 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape20 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape21 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape22 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape23 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape24 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape25 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape26 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape27 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape28 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape29 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtMokuji As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    Private WithEvents lblCaptionSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents lblOkyakusihryo As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape37 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape38 As DataDynamics.ActiveReports.Shape
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label
End Class
