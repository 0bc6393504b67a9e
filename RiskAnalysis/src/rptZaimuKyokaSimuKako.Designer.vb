<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimuKyokaSimuKako
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuKyokaSimuKako))
		Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
		Me.lblHokenryo = New DataDynamics.ActiveReports.Label
		Me.txtDisclaimer2 = New DataDynamics.ActiveReports.TextBox
		Me.lblNen = New DataDynamics.ActiveReports.Label
		Me.subRptHenreiRitu = New DataDynamics.ActiveReports.SubReport
		Me.Shape8 = New DataDynamics.ActiveReports.Shape
		Me.Shape7 = New DataDynamics.ActiveReports.Shape
		Me.Shape6 = New DataDynamics.ActiveReports.Shape
		Me.Shape5 = New DataDynamics.ActiveReports.Shape
		Me.txtSetsuzeiGaku = New DataDynamics.ActiveReports.TextBox
		Me.txtKaiyakuHenreiKin = New DataDynamics.ActiveReports.TextBox
		Me.txtHokneRuikei = New DataDynamics.ActiveReports.TextBox
		Me.txtFutanryo = New DataDynamics.ActiveReports.TextBox
		Me.txtKaiyakuNendo = New DataDynamics.ActiveReports.TextBox
		Me.lblSetsumei = New DataDynamics.ActiveReports.Label
		Me.lblTitle = New DataDynamics.ActiveReports.Label
		Me.lblCaptionSakuseibi = New DataDynamics.ActiveReports.Label
		Me.lblSakuseibi = New DataDynamics.ActiveReports.Label
		Me.lblTag1 = New DataDynamics.ActiveReports.Label
		Me.Label1 = New DataDynamics.ActiveReports.Label
		Me.subRptZentei = New DataDynamics.ActiveReports.SubReport
		Me.Label3 = New DataDynamics.ActiveReports.Label
		Me.txtHokenryo = New DataDynamics.ActiveReports.TextBox
		Me.txtSonkinRitsu = New DataDynamics.ActiveReports.TextBox
		Me.lblSonkinRitsu = New DataDynamics.ActiveReports.Label
		Me.lblKaiyakuNendo = New DataDynamics.ActiveReports.Label
		Me.Label19 = New DataDynamics.ActiveReports.Label
		Me.subRptKanyugo = New DataDynamics.ActiveReports.SubReport
		Me.lblHokenRuikei = New DataDynamics.ActiveReports.Label
		Me.lblKaiyakuHenreiKin = New DataDynamics.ActiveReports.Label
		Me.lblSetsuzeiGaku = New DataDynamics.ActiveReports.Label
		Me.lblFutanryo = New DataDynamics.ActiveReports.Label
		Me.Label27 = New DataDynamics.ActiveReports.Label
		Me.Label28 = New DataDynamics.ActiveReports.Label
		Me.Label29 = New DataDynamics.ActiveReports.Label
		Me.Label30 = New DataDynamics.ActiveReports.Label
		Me.Label31 = New DataDynamics.ActiveReports.Label
		Me.Label32 = New DataDynamics.ActiveReports.Label
		Me.Label33 = New DataDynamics.ActiveReports.Label
		Me.Line3 = New DataDynamics.ActiveReports.Line
		Me.Line4 = New DataDynamics.ActiveReports.Line
		Me.Line5 = New DataDynamics.ActiveReports.Line
		Me.Line6 = New DataDynamics.ActiveReports.Line
		Me.Line7 = New DataDynamics.ActiveReports.Line
		Me.txtFutanritsu = New DataDynamics.ActiveReports.TextBox
		Me.lblTani1 = New DataDynamics.ActiveReports.Label
		Me.lblTani2 = New DataDynamics.ActiveReports.Label
		Me.Line1 = New DataDynamics.ActiveReports.Line
		Me.subRptHenreikin = New DataDynamics.ActiveReports.SubReport
		Me.subRptSagaku = New DataDynamics.ActiveReports.SubReport
		Me.Label2 = New DataDynamics.ActiveReports.Label
		Me.Label4 = New DataDynamics.ActiveReports.Label
		Me.Label5 = New DataDynamics.ActiveReports.Label
		Me.Shape1 = New DataDynamics.ActiveReports.Shape
		Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox
		Me.Detail = New DataDynamics.ActiveReports.Detail
		Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
		Me.txtPage = New DataDynamics.ActiveReports.TextBox
		Me.txtChui = New DataDynamics.ActiveReports.TextBox
		CType(Me.lblHokenryo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDisclaimer2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSetsuzeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKaiyakuHenreiKin, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHokneRuikei, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFutanryo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKaiyakuNendo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSetsumei, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTag1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHokenryo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSonkinRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSonkinRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKaiyakuNendo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblHokenRuikei, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblKaiyakuHenreiKin, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSetsuzeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblFutanryo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFutanritsu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTani1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblTani2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblHokenryo, Me.txtDisclaimer2, Me.lblNen, Me.subRptHenreiRitu, Me.Shape8, Me.Shape7, Me.Shape6, Me.Shape5, Me.txtSetsuzeiGaku, Me.txtKaiyakuHenreiKin, Me.txtHokneRuikei, Me.txtFutanryo, Me.txtKaiyakuNendo, Me.lblSetsumei, Me.lblTitle, Me.lblCaptionSakuseibi, Me.lblSakuseibi, Me.lblTag1, Me.Label1, Me.subRptZentei, Me.Label3, Me.txtHokenryo, Me.txtSonkinRitsu, Me.lblSonkinRitsu, Me.lblKaiyakuNendo, Me.Label19, Me.subRptKanyugo, Me.lblHokenRuikei, Me.lblKaiyakuHenreiKin, Me.lblSetsuzeiGaku, Me.lblFutanryo, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.txtFutanritsu, Me.lblTani1, Me.lblTani2, Me.Line1, Me.subRptHenreikin, Me.subRptSagaku, Me.Label2, Me.Label4, Me.Label5, Me.Shape1, Me.txtDisclaimer})
		Me.PageHeader.Height = 10.604!
		Me.PageHeader.Name = "PageHeader"
		'
		'lblHokenryo
		'
		Me.lblHokenryo.Height = 0.1578112!
		Me.lblHokenryo.HyperLink = Nothing
		Me.lblHokenryo.Left = 0.03937008!
		Me.lblHokenryo.Name = "lblHokenryo"
		Me.lblHokenryo.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bo" & _
			"ttom; ddo-char-set: 1"
		Me.lblHokenryo.Text = "年間保険料(千円)"
		Me.lblHokenryo.Top = 3.92719!
		Me.lblHokenryo.Width = 1.023622!
		'
		'txtDisclaimer2
		'
		Me.txtDisclaimer2.Height = 1.149!
		Me.txtDisclaimer2.Left = 0.039!
		Me.txtDisclaimer2.LineSpacing = 5.0!
		Me.txtDisclaimer2.Name = "txtDisclaimer2"
		Me.txtDisclaimer2.Style = "font-size: 8.25pt"
		Me.txtDisclaimer2.Text = "ディスクレーマー１行目"
		Me.txtDisclaimer2.Top = 9.435!
		Me.txtDisclaimer2.Width = 7.086!
		'
		'lblNen
		'
		Me.lblNen.Height = 0.1569998!
		Me.lblNen.HyperLink = Nothing
		Me.lblNen.Left = 5.59!
		Me.lblNen.Name = "lblNen"
		Me.lblNen.Style = "vertical-align: bottom"
		Me.lblNen.Text = "年目"
		Me.lblNen.Top = 3.927!
		Me.lblNen.Width = 0.5910001!
		'
		'subRptHenreiRitu
		'
		Me.subRptHenreiRitu.CloseBorder = False
		Me.subRptHenreiRitu.Height = 0.3650002!
		Me.subRptHenreiRitu.Left = 0.04!
		Me.subRptHenreiRitu.Name = "subRptHenreiRitu"
		Me.subRptHenreiRitu.Report = Nothing
		Me.subRptHenreiRitu.ReportName = "subRptHenreikin"
		Me.subRptHenreiRitu.Top = 4.155001!
		Me.subRptHenreiRitu.Width = 5.649!
		'
		'Shape8
		'
		Me.Shape8.Height = 0.3937006!
		Me.Shape8.Left = 5.59!
		Me.Shape8.LineWeight = 3.0!
		Me.Shape8.Name = "Shape8"
		Me.Shape8.RoundingRadius = 9.999999!
		Me.Shape8.Top = 8.874001!
		Me.Shape8.Width = 1.181103!
		'
		'Shape7
		'
		Me.Shape7.Height = 0.3937006!
		Me.Shape7.Left = 3.732914!
		Me.Shape7.LineWeight = 3.0!
		Me.Shape7.Name = "Shape7"
		Me.Shape7.RoundingRadius = 9.999999!
		Me.Shape7.Top = 8.874001!
		Me.Shape7.Width = 1.181103!
		'
		'Shape6
		'
		Me.Shape6.Height = 0.3937006!
		Me.Shape6.Left = 1.886063!
		Me.Shape6.LineWeight = 3.0!
		Me.Shape6.Name = "Shape6"
		Me.Shape6.RoundingRadius = 9.999999!
		Me.Shape6.Top = 8.874001!
		Me.Shape6.Width = 1.181103!
		'
		'Shape5
		'
		Me.Shape5.Height = 0.3937006!
		Me.Shape5.Left = 0.03881922!
		Me.Shape5.LineWeight = 3.0!
		Me.Shape5.Name = "Shape5"
		Me.Shape5.RoundingRadius = 9.999999!
		Me.Shape5.Top = 8.874001!
		Me.Shape5.Width = 1.181103!
		'
		'txtSetsuzeiGaku
		'
		Me.txtSetsuzeiGaku.DataField = "SetuzeiGaku"
		Me.txtSetsuzeiGaku.Height = 0.3937008!
		Me.txtSetsuzeiGaku.Left = 3.733045!
		Me.txtSetsuzeiGaku.MultiLine = False
		Me.txtSetsuzeiGaku.Name = "txtSetsuzeiGaku"
		Me.txtSetsuzeiGaku.OutputFormat = resources.GetString("txtSetsuzeiGaku.OutputFormat")
		Me.txtSetsuzeiGaku.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtSetsuzeiGaku.Style = "color: OrangeRed; font-size: 14.25pt; font-weight: bold; text-align: right; vert" & _
			"ical-align: middle; white-space: nowrap; ddo-char-set: 128"
		Me.txtSetsuzeiGaku.Text = "123,456,789"
		Me.txtSetsuzeiGaku.Top = 8.874001!
		Me.txtSetsuzeiGaku.Width = 1.181102!
		'
		'txtKaiyakuHenreiKin
		'
		Me.txtKaiyakuHenreiKin.DataField = "HenreiGaku"
		Me.txtKaiyakuHenreiKin.Height = 0.3937008!
		Me.txtKaiyakuHenreiKin.Left = 1.885932!
		Me.txtKaiyakuHenreiKin.MultiLine = False
		Me.txtKaiyakuHenreiKin.Name = "txtKaiyakuHenreiKin"
		Me.txtKaiyakuHenreiKin.OutputFormat = resources.GetString("txtKaiyakuHenreiKin.OutputFormat")
		Me.txtKaiyakuHenreiKin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtKaiyakuHenreiKin.Style = "color: OrangeRed; font-size: 14.25pt; font-weight: bold; text-align: right; vert" & _
			"ical-align: middle; white-space: nowrap; ddo-char-set: 128"
		Me.txtKaiyakuHenreiKin.Text = "123,456,789"
		Me.txtKaiyakuHenreiKin.Top = 8.874001!
		Me.txtKaiyakuHenreiKin.Width = 1.181102!
		'
		'txtHokneRuikei
		'
		Me.txtHokneRuikei.DataField = "HokenRuikei"
		Me.txtHokneRuikei.Height = 0.3937008!
		Me.txtHokneRuikei.Left = 0.03881922!
		Me.txtHokneRuikei.MultiLine = False
		Me.txtHokneRuikei.Name = "txtHokneRuikei"
		Me.txtHokneRuikei.OutputFormat = resources.GetString("txtHokneRuikei.OutputFormat")
		Me.txtHokneRuikei.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtHokneRuikei.Style = "color: OrangeRed; font-size: 14.25pt; font-weight: bold; text-align: right; vert" & _
			"ical-align: middle; white-space: nowrap; ddo-char-set: 128"
		Me.txtHokneRuikei.Text = "123,456,789"
		Me.txtHokneRuikei.Top = 8.874001!
		Me.txtHokneRuikei.Width = 1.181102!
		'
		'txtFutanryo
		'
		Me.txtFutanryo.DataField = "FutanHokenGaku"
		Me.txtFutanryo.Height = 0.3937008!
		Me.txtFutanryo.Left = 5.580158!
		Me.txtFutanryo.MultiLine = False
		Me.txtFutanryo.Name = "txtFutanryo"
		Me.txtFutanryo.OutputFormat = resources.GetString("txtFutanryo.OutputFormat")
		Me.txtFutanryo.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtFutanryo.Style = "color: OrangeRed; font-size: 14.25pt; font-weight: bold; text-align: right; vert" & _
			"ical-align: middle; white-space: nowrap; ddo-char-set: 128"
		Me.txtFutanryo.Text = "123,456,789"
		Me.txtFutanryo.Top = 8.873999!
		Me.txtFutanryo.Width = 1.181102!
		'
		'txtKaiyakuNendo
		'
		Me.txtKaiyakuNendo.CanGrow = False
		Me.txtKaiyakuNendo.DataField = "KaiyakuNen"
		Me.txtKaiyakuNendo.Height = 0.1574803!
		Me.txtKaiyakuNendo.Left = 5.157!
		Me.txtKaiyakuNendo.MultiLine = False
		Me.txtKaiyakuNendo.Name = "txtKaiyakuNendo"
		Me.txtKaiyakuNendo.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtKaiyakuNendo.Style = "font-size: 8pt; text-align: right; vertical-align: bottom; white-space: nowrap; " & _
			"ddo-char-set: 1"
		Me.txtKaiyakuNendo.Text = "５"
		Me.txtKaiyakuNendo.Top = 3.927!
		Me.txtKaiyakuNendo.Width = 0.4330001!
		'
		'lblSetsumei
		'
		Me.lblSetsumei.Height = 0.1968504!
		Me.lblSetsumei.HyperLink = Nothing
		Me.lblSetsumei.Left = 0.039!
		Me.lblSetsumei.Name = "lblSetsumei"
		Me.lblSetsumei.Style = "vertical-align: middle"
		Me.lblSetsumei.Text = "※上記は任意に仮定した条件であり、実際に存在する生命保険を指しているものではあ" & _
			"りません。"
		Me.lblSetsumei.Top = 4.542001!
		Me.lblSetsumei.Width = 4.895!
		'
		'lblTitle
		'
		Me.lblTitle.Height = 0.25!
		Me.lblTitle.HyperLink = Nothing
		Me.lblTitle.Left = 0.0!
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Style = "font-size: 14.25pt; font-weight: bold"
		Me.lblTitle.Text = "【財務強化対策シミュレーション】過去の財務諸表を用いて算出"
		Me.lblTitle.Top = 0.0!
		Me.lblTitle.Width = 5.27126!
		'
		'lblCaptionSakuseibi
		'
		Me.lblCaptionSakuseibi.Height = 0.1574803!
		Me.lblCaptionSakuseibi.HyperLink = Nothing
		Me.lblCaptionSakuseibi.Left = 5.866142!
		Me.lblCaptionSakuseibi.Name = "lblCaptionSakuseibi"
		Me.lblCaptionSakuseibi.Style = "vertical-align: bottom"
		Me.lblCaptionSakuseibi.Text = "出力日："
		Me.lblCaptionSakuseibi.Top = 0.09251972!
		Me.lblCaptionSakuseibi.Width = 0.4330709!
		'
		'lblSakuseibi
		'
		Me.lblSakuseibi.Height = 0.1574803!
		Me.lblSakuseibi.HyperLink = Nothing
		Me.lblSakuseibi.Left = 6.299212!
		Me.lblSakuseibi.Name = "lblSakuseibi"
		Me.lblSakuseibi.Style = "vertical-align: bottom"
		Me.lblSakuseibi.Text = "2019年12月31日"
		Me.lblSakuseibi.Top = 0.09251972!
		Me.lblSakuseibi.Width = 0.9842521!
		'
		'lblTag1
		'
		Me.lblTag1.Height = 0.1968504!
		Me.lblTag1.HyperLink = Nothing
		Me.lblTag1.Left = 0.03937008!
		Me.lblTag1.Name = "lblTag1"
		Me.lblTag1.Style = "background-color: Gray; color: White; font-size: 12pt; font-weight: bold; text-a" & _
			"lign: center; vertical-align: middle"
		Me.lblTag1.Text = "A ： シミュレーションの前提条件"
		Me.lblTag1.Top = 0.3543307!
		Me.lblTag1.Width = 7.204724!
		'
		'Label1
		'
		Me.Label1.Height = 0.1968504!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 0.03937008!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "vertical-align: bottom"
		Me.Label1.Text = "●今後10期分の損益計算書"
		Me.Label1.Top = 0.5846457!
		Me.Label1.Width = 1.909055!
		'
		'subRptZentei
		'
		Me.subRptZentei.CloseBorder = False
		Me.subRptZentei.Height = 2.269504!
		Me.subRptZentei.Left = 0.03937008!
		Me.subRptZentei.Name = "subRptZentei"
		Me.subRptZentei.Report = Nothing
		Me.subRptZentei.ReportName = "subRptZentei"
		Me.subRptZentei.Top = 0.781496!
		Me.subRptZentei.Width = 7.224!
		'
		'Label3
		'
		Me.Label3.Height = 0.1968504!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 0.03937008!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "vertical-align: bottom"
		Me.Label3.Text = "●加入する生命保険の想定条件"
		Me.Label3.Top = 3.730339!
		Me.Label3.Width = 1.909056!
		'
		'txtHokenryo
		'
		Me.txtHokenryo.CanGrow = False
		Me.txtHokenryo.DataField = "NenHokenryou"
		Me.txtHokenryo.Height = 0.1574803!
		Me.txtHokenryo.Left = 1.062992!
		Me.txtHokenryo.MultiLine = False
		Me.txtHokenryo.Name = "txtHokenryo"
		Me.txtHokenryo.OutputFormat = resources.GetString("txtHokenryo.OutputFormat")
		Me.txtHokenryo.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtHokenryo.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: center; vertical-align:" & _
			" bottom; white-space: nowrap; ddo-char-set: 128"
		Me.txtHokenryo.Text = "123,456,789円"
		Me.txtHokenryo.Top = 3.92719!
		Me.txtHokenryo.Width = 1.023622!
		'
		'txtSonkinRitsu
		'
		Me.txtSonkinRitsu.CanGrow = False
		Me.txtSonkinRitsu.DataField = "SonkinRitu"
		Me.txtSonkinRitsu.Height = 0.1574803!
		Me.txtSonkinRitsu.Left = 3.110237!
		Me.txtSonkinRitsu.MultiLine = False
		Me.txtSonkinRitsu.Name = "txtSonkinRitsu"
		Me.txtSonkinRitsu.OutputFormat = resources.GetString("txtSonkinRitsu.OutputFormat")
		Me.txtSonkinRitsu.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: b" & _
			"ottom; white-space: nowrap; ddo-char-set: 128"
		Me.txtSonkinRitsu.Text = "100"
		Me.txtSonkinRitsu.Top = 3.92719!
		Me.txtSonkinRitsu.Width = 0.5827632!
		'
		'lblSonkinRitsu
		'
		Me.lblSonkinRitsu.Height = 0.1574803!
		Me.lblSonkinRitsu.HyperLink = Nothing
		Me.lblSonkinRitsu.Left = 2.086614!
		Me.lblSonkinRitsu.Name = "lblSonkinRitsu"
		Me.lblSonkinRitsu.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bo" & _
			"ttom; ddo-char-set: 1"
		Me.lblSonkinRitsu.Text = "損金率"
		Me.lblSonkinRitsu.Top = 3.92719!
		Me.lblSonkinRitsu.Width = 1.023622!
		'
		'lblKaiyakuNendo
		'
		Me.lblKaiyakuNendo.Height = 0.1574803!
		Me.lblKaiyakuNendo.HyperLink = Nothing
		Me.lblKaiyakuNendo.Left = 4.133859!
		Me.lblKaiyakuNendo.Name = "lblKaiyakuNendo"
		Me.lblKaiyakuNendo.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bo" & _
			"ttom; ddo-char-set: 1"
		Me.lblKaiyakuNendo.Text = "解約年度"
		Me.lblKaiyakuNendo.Top = 3.92719!
		Me.lblKaiyakuNendo.Width = 1.023622!
		'
		'Label19
		'
		Me.Label19.Height = 0.1968504!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 0.039!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "background-color: Gray; color: White; font-size: 12pt; font-weight: bold; text-a" & _
			"lign: center; vertical-align: middle"
		Me.Label19.Text = "B ： 生命保険加入後のシミュレーション"
		Me.Label19.Top = 4.791!
		Me.Label19.Width = 7.204722!
		'
		'subRptKanyugo
		'
		Me.subRptKanyugo.CloseBorder = False
		Me.subRptKanyugo.Height = 2.7!
		Me.subRptKanyugo.Left = 0.039!
		Me.subRptKanyugo.Name = "subRptKanyugo"
		Me.subRptKanyugo.Report = Nothing
		Me.subRptKanyugo.ReportName = "subRptKanyugo"
		Me.subRptKanyugo.Top = 5.238!
		Me.subRptKanyugo.Width = 7.224!
		'
		'lblHokenRuikei
		'
		Me.lblHokenRuikei.Height = 0.1968504!
		Me.lblHokenRuikei.HyperLink = Nothing
		Me.lblHokenRuikei.Left = 0.03881922!
		Me.lblHokenRuikei.Name = "lblHokenRuikei"
		Me.lblHokenRuikei.Style = "text-align: center; vertical-align: bottom"
		Me.lblHokenRuikei.Text = "保険料累計"
		Me.lblHokenRuikei.Top = 8.677151!
		Me.lblHokenRuikei.Width = 1.181103!
		'
		'lblKaiyakuHenreiKin
		'
		Me.lblKaiyakuHenreiKin.Height = 0.1968504!
		Me.lblKaiyakuHenreiKin.HyperLink = Nothing
		Me.lblKaiyakuHenreiKin.Left = 1.886063!
		Me.lblKaiyakuHenreiKin.Name = "lblKaiyakuHenreiKin"
		Me.lblKaiyakuHenreiKin.Style = "text-align: center; vertical-align: bottom"
		Me.lblKaiyakuHenreiKin.Text = "解約返戻金"
		Me.lblKaiyakuHenreiKin.Top = 8.677149!
		Me.lblKaiyakuHenreiKin.Width = 1.181103!
		'
		'lblSetsuzeiGaku
		'
		Me.lblSetsuzeiGaku.Height = 0.1968504!
		Me.lblSetsuzeiGaku.HyperLink = Nothing
		Me.lblSetsuzeiGaku.Left = 3.732914!
		Me.lblSetsuzeiGaku.Name = "lblSetsuzeiGaku"
		Me.lblSetsuzeiGaku.Style = "text-align: center; vertical-align: bottom"
		Me.lblSetsuzeiGaku.Text = "税負担の軽減"
		Me.lblSetsuzeiGaku.Top = 8.677149!
		Me.lblSetsuzeiGaku.Width = 1.181103!
		'
		'lblFutanryo
		'
		Me.lblFutanryo.Height = 0.1968504!
		Me.lblFutanryo.HyperLink = Nothing
		Me.lblFutanryo.Left = 5.580158!
		Me.lblFutanryo.Name = "lblFutanryo"
		Me.lblFutanryo.Style = "text-align: center; vertical-align: bottom"
		Me.lblFutanryo.Text = "実質負担保険料"
		Me.lblFutanryo.Top = 8.677149!
		Me.lblFutanryo.Width = 1.181103!
		'
		'Label27
		'
		Me.Label27.Height = 0.1968504!
		Me.Label27.HyperLink = Nothing
		Me.Label27.Left = 1.251418!
		Me.Label27.Name = "Label27"
		Me.Label27.Style = "text-align: left; vertical-align: middle"
		Me.Label27.Text = "千円"
		Me.Label27.Top = 8.979512!
		Me.Label27.Width = 0.2667711!
		'
		'Label28
		'
		Me.Label28.Height = 0.1968504!
		Me.Label28.HyperLink = Nothing
		Me.Label28.Left = 3.089213!
		Me.Label28.Name = "Label28"
		Me.Label28.Style = "text-align: left; vertical-align: middle"
		Me.Label28.Text = "千円"
		Me.Label28.Top = 8.979512!
		Me.Label28.Width = 0.2569762!
		'
		'Label29
		'
		Me.Label29.Height = 0.1968504!
		Me.Label29.HyperLink = Nothing
		Me.Label29.Left = 4.939607!
		Me.Label29.Name = "Label29"
		Me.Label29.Style = "text-align: left; vertical-align: middle"
		Me.Label29.Text = "千円"
		Me.Label29.Top = 8.979512!
		Me.Label29.Width = 0.2575823!
		'
		'Label30
		'
		Me.Label30.Height = 0.1968504!
		Me.Label30.HyperLink = Nothing
		Me.Label30.Left = 6.792758!
		Me.Label30.Name = "Label30"
		Me.Label30.Style = "text-align: left; vertical-align: middle"
		Me.Label30.Text = "千円"
		Me.Label30.Top = 8.979512!
		Me.Label30.Width = 0.2574321!
		'
		'Label31
		'
		Me.Label31.Height = 0.1968504!
		Me.Label31.HyperLink = Nothing
		Me.Label31.Left = 1.574252!
		Me.Label31.Name = "Label31"
		Me.Label31.Style = "font-size: 11.25pt; text-align: center; vertical-align: middle"
		Me.Label31.Text = "－"
		Me.Label31.Top = 8.979512!
		Me.Label31.Width = 0.2362205!
		'
		'Label32
		'
		Me.Label32.Height = 0.1968504!
		Me.Label32.HyperLink = Nothing
		Me.Label32.Left = 3.424646!
		Me.Label32.Name = "Label32"
		Me.Label32.Style = "font-size: 11.25pt; text-align: center; vertical-align: middle"
		Me.Label32.Text = "－"
		Me.Label32.Top = 8.979512!
		Me.Label32.Width = 0.2362205!
		'
		'Label33
		'
		Me.Label33.Height = 0.1968504!
		Me.Label33.HyperLink = Nothing
		Me.Label33.Left = 5.27071!
		Me.Label33.Name = "Label33"
		Me.Label33.Style = "font-size: 11.25pt; text-align: center; vertical-align: middle"
		Me.Label33.Text = "＝"
		Me.Label33.Top = 8.979512!
		Me.Label33.Width = 0.2362205!
		'
		'Line3
		'
		Me.Line3.Height = 0.157479!
		Me.Line3.Left = 1.062992!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 3.92719!
		Me.Line3.Width = 0.0!
		Me.Line3.X1 = 1.062992!
		Me.Line3.X2 = 1.062992!
		Me.Line3.Y1 = 3.92719!
		Me.Line3.Y2 = 4.084669!
		'
		'Line4
		'
		Me.Line4.Height = 0.157479!
		Me.Line4.Left = 2.086614!
		Me.Line4.LineWeight = 1.0!
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 3.92719!
		Me.Line4.Width = 0.0!
		Me.Line4.X1 = 2.086614!
		Me.Line4.X2 = 2.086614!
		Me.Line4.Y1 = 3.92719!
		Me.Line4.Y2 = 4.084669!
		'
		'Line5
		'
		Me.Line5.Height = 0.157479!
		Me.Line5.Left = 3.110236!
		Me.Line5.LineWeight = 1.0!
		Me.Line5.Name = "Line5"
		Me.Line5.Top = 3.92719!
		Me.Line5.Width = 0.0!
		Me.Line5.X1 = 3.110236!
		Me.Line5.X2 = 3.110236!
		Me.Line5.Y1 = 3.92719!
		Me.Line5.Y2 = 4.084669!
		'
		'Line6
		'
		Me.Line6.Height = 0.157479!
		Me.Line6.Left = 4.133859!
		Me.Line6.LineWeight = 1.0!
		Me.Line6.Name = "Line6"
		Me.Line6.Top = 3.92719!
		Me.Line6.Width = 0.0!
		Me.Line6.X1 = 4.133859!
		Me.Line6.X2 = 4.133859!
		Me.Line6.Y1 = 3.92719!
		Me.Line6.Y2 = 4.084669!
		'
		'Line7
		'
		Me.Line7.Height = 0.157479!
		Me.Line7.Left = 5.157481!
		Me.Line7.LineWeight = 1.0!
		Me.Line7.Name = "Line7"
		Me.Line7.Top = 3.92719!
		Me.Line7.Width = 0.0!
		Me.Line7.X1 = 5.157481!
		Me.Line7.X2 = 5.157481!
		Me.Line7.Y1 = 3.92719!
		Me.Line7.Y2 = 4.084669!
		'
		'txtFutanritsu
		'
		Me.txtFutanritsu.CanGrow = False
		Me.txtFutanritsu.DataField = "FutanHokenRitu"
		Me.txtFutanritsu.Height = 0.1470004!
		Me.txtFutanritsu.Left = 6.33!
		Me.txtFutanritsu.MultiLine = False
		Me.txtFutanritsu.Name = "txtFutanritsu"
		Me.txtFutanritsu.OutputFormat = resources.GetString("txtFutanritsu.OutputFormat")
		Me.txtFutanritsu.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtFutanritsu.Style = "font-size: 8pt; text-align: center; vertical-align: middle; white-space: nowrap;" & _
			" ddo-char-set: 1"
		Me.txtFutanritsu.Text = "XXX"
		Me.txtFutanritsu.Top = 9.268001!
		Me.txtFutanritsu.Width = 0.271!
		'
		'lblTani1
		'
		Me.lblTani1.Height = 0.1968504!
		Me.lblTani1.HyperLink = Nothing
		Me.lblTani1.Left = 6.55!
		Me.lblTani1.Name = "lblTani1"
		Me.lblTani1.Style = "vertical-align: bottom"
		Me.lblTani1.Text = "(単位：千円)"
		Me.lblTani1.Top = 0.585!
		Me.lblTani1.Width = 0.6590005!
		'
		'lblTani2
		'
		Me.lblTani2.Height = 0.1968504!
		Me.lblTani2.HyperLink = Nothing
		Me.lblTani2.Left = 6.54963!
		Me.lblTani2.Name = "lblTani2"
		Me.lblTani2.Style = "vertical-align: bottom"
		Me.lblTani2.Text = "(単位：千円)"
		Me.lblTani2.Top = 5.040662!
		Me.lblTani2.Width = 0.6590006!
		'
		'Line1
		'
		Me.Line1.Height = 0.0!
		Me.Line1.Left = 0.0!
		Me.Line1.LineWeight = 5.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.2602362!
		Me.Line1.Width = 7.283465!
		Me.Line1.X1 = 0.0!
		Me.Line1.X2 = 7.283465!
		Me.Line1.Y1 = 0.2602362!
		Me.Line1.Y2 = 0.2602362!
		'
		'subRptHenreikin
		'
		Me.subRptHenreikin.CloseBorder = False
		Me.subRptHenreikin.Height = 0.1870007!
		Me.subRptHenreikin.Left = 0.03918931!
		Me.subRptHenreikin.Name = "subRptHenreikin"
		Me.subRptHenreikin.Report = Nothing
		Me.subRptHenreikin.ReportName = "subRptHenreikin"
		Me.subRptHenreikin.Top = 8.0125!
		Me.subRptHenreikin.Width = 7.224!
		'
		'subRptSagaku
		'
		Me.subRptSagaku.CloseBorder = False
		Me.subRptSagaku.Height = 0.3509996!
		Me.subRptSagaku.Left = 0.03918931!
		Me.subRptSagaku.Name = "subRptSagaku"
		Me.subRptSagaku.Report = Nothing
		Me.subRptSagaku.ReportName = "subRptSagaku"
		Me.subRptSagaku.Top = 8.2625!
		Me.subRptSagaku.Width = 7.22441!
		'
		'Label2
		'
		Me.Label2.Height = 0.1580002!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 3.703!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "vertical-align: bottom"
		Me.Label2.Text = "%"
		Me.Label2.Top = 3.927!
		Me.Label2.Width = 0.4300003!
		'
		'Label4
		'
		Me.Label4.Height = 0.146999!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 5.591001!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "text-align: right; vertical-align: middle"
		Me.Label4.Text = "実質負担率"
		Me.Label4.Top = 9.269001!
		Me.Label4.Width = 0.7400002!
		'
		'Label5
		'
		Me.Label5.Height = 0.1479999!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 6.6!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "vertical-align: middle"
		Me.Label5.Text = "%"
		Me.Label5.Top = 9.268001!
		Me.Label5.Width = 0.1800003!
		'
		'Shape1
		'
		Me.Shape1.Height = 0.1574801!
		Me.Shape1.Left = 0.03937008!
		Me.Shape1.Name = "Shape1"
		Me.Shape1.RoundingRadius = 9.999999!
		Me.Shape1.Top = 3.92719!
		Me.Shape1.Width = 6.141733!
		'
		'txtDisclaimer
		'
		Me.txtDisclaimer.Height = 0.5789999!
		Me.txtDisclaimer.Left = 0.04!
		Me.txtDisclaimer.LineSpacing = 5.0!
		Me.txtDisclaimer.Name = "txtDisclaimer"
		Me.txtDisclaimer.Style = "font-size: 8.25pt"
		Me.txtDisclaimer.Text = "ディスクレーマー１行目"
		Me.txtDisclaimer.Top = 3.14!
		Me.txtDisclaimer.Width = 7.086!
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0.0!
		Me.Detail.Height = 0.0!
		Me.Detail.Name = "Detail"
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPage, Me.txtChui})
		Me.PageFooter.Height = 0.1968504!
		Me.PageFooter.Name = "PageFooter"
		'
		'txtPage
		'
		Me.txtPage.Height = 0.1968504!
		Me.txtPage.Left = 3.346457!
		Me.txtPage.MultiLine = False
		Me.txtPage.Name = "txtPage"
		Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
		Me.txtPage.Text = "XX/XX"
		Me.txtPage.Top = 0.0!
		Me.txtPage.Width = 0.5905511!
		'
		'txtChui
		'
		Me.txtChui.Height = 0.1968504!
		Me.txtChui.Left = 5.347!
		Me.txtChui.MultiLine = False
		Me.txtChui.Name = "txtChui"
		Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
		Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
		Me.txtChui.Top = 0.0!
		Me.txtChui.Width = 1.923551!
		'
		'rptZaimuKyokaSimuKako
		'
		Me.MasterReport = False
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
		Me.PageSettings.Margins.Bottom = 0.39!
		Me.PageSettings.Margins.Left = 0.472441!
		Me.PageSettings.Margins.Right = 0.3937007!
		Me.PageSettings.Margins.Top = 0.3937007!
		Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.267716!
		Me.PrintWidth = 7.283552!
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-f" & _
			"amily: MS UI Gothic; font-size: 8pt; ddo-char-set: 128", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.lblHokenryo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDisclaimer2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblNen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSetsuzeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKaiyakuHenreiKin, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHokneRuikei, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFutanryo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKaiyakuNendo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblSetsumei, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTag1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHokenryo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSonkinRitsu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblSonkinRitsu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKaiyakuNendo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblHokenRuikei, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblKaiyakuHenreiKin, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblSetsuzeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblFutanryo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFutanritsu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTani1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTani2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents lblCaptionSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblTag1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents subRptZentei As DataDynamics.ActiveReports.SubReport
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents txtHokenryo As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtSonkinRitsu As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKaiyakuNendo As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblHokenryo As DataDynamics.ActiveReports.Label
    Private WithEvents lblSonkinRitsu As DataDynamics.ActiveReports.Label
    Private WithEvents lblKaiyakuNendo As DataDynamics.ActiveReports.Label
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents subRptKanyugo As DataDynamics.ActiveReports.SubReport
    Private WithEvents lblHokenRuikei As DataDynamics.ActiveReports.Label
    Private WithEvents lblKaiyakuHenreiKin As DataDynamics.ActiveReports.Label
    Private WithEvents lblSetsuzeiGaku As DataDynamics.ActiveReports.Label
    Private WithEvents lblFutanryo As DataDynamics.ActiveReports.Label
    Private WithEvents txtHokneRuikei As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKaiyakuHenreiKin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtSetsuzeiGaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtFutanryo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape6 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape7 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape8 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtFutanritsu As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblTani1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblTani2 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSetsumei As DataDynamics.ActiveReports.Label
    Private WithEvents subRptHenreikin As DataDynamics.ActiveReports.SubReport
    Private WithEvents subRptSagaku As DataDynamics.ActiveReports.SubReport
    Private WithEvents lblNen As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents subRptHenreiRitu As DataDynamics.ActiveReports.SubReport
    Private WithEvents txtDisclaimer2 As DataDynamics.ActiveReports.TextBox
	Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
	Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
End Class
