<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZenteiMain
    Inherits DataDynamics.ActiveReports.ActiveReport

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZenteiMain))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.lblTitle = New DataDynamics.ActiveReports.Label()
        Me.lblCaptionSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.lblTag1 = New DataDynamics.ActiveReports.Label()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.lblKomonsakiNml = New DataDynamics.ActiveReports.Label()
        Me.lblPostCdNms = New DataDynamics.ActiveReports.Label()
        Me.lblAddr = New DataDynamics.ActiveReports.Label()
        Me.lblTelNoNmm = New DataDynamics.ActiveReports.Label()
        Me.lblFaxNoNmm = New DataDynamics.ActiveReports.Label()
        Me.lblDaihyosyaNml = New DataDynamics.ActiveReports.Label()
        Me.lblYakuSyokuNml = New DataDynamics.ActiveReports.Label()
        Me.lblBirthYmd = New DataDynamics.ActiveReports.Label()
        Me.lblDaihyosyaKana = New DataDynamics.ActiveReports.Label()
        Me.lblNenrei = New DataDynamics.ActiveReports.Label()
        Me.lblSeibetuNml = New DataDynamics.ActiveReports.Label()
        Me.Label37 = New DataDynamics.ActiveReports.Label()
        Me.lblKessanYmdStart = New DataDynamics.ActiveReports.Label()
        Me.lblSeturituYmd = New DataDynamics.ActiveReports.Label()
        Me.lblKessanYmdEnd = New DataDynamics.ActiveReports.Label()
        Me.lblKiSuu = New DataDynamics.ActiveReports.Label()
        Me.Label55 = New DataDynamics.ActiveReports.Label()
        Me.Label56 = New DataDynamics.ActiveReports.Label()
        Me.Label58 = New DataDynamics.ActiveReports.Label()
        Me.subRptYakuin = New DataDynamics.ActiveReports.SubReport()
        Me.txtKomonsakiNml = New DataDynamics.ActiveReports.TextBox()
        Me.txtPostCdNms = New DataDynamics.ActiveReports.TextBox()
        Me.txtAddr1Memo = New DataDynamics.ActiveReports.TextBox()
        Me.txtAddr2Memo = New DataDynamics.ActiveReports.TextBox()
        Me.txtTelNoNmm = New DataDynamics.ActiveReports.TextBox()
        Me.txtFaxNoNmm = New DataDynamics.ActiveReports.TextBox()
        Me.txtDaihyosyaNml = New DataDynamics.ActiveReports.TextBox()
        Me.txtDaihyosyaKana = New DataDynamics.ActiveReports.TextBox()
        Me.txtYakuSyokuNml = New DataDynamics.ActiveReports.TextBox()
        Me.txtBirthYmd = New DataDynamics.ActiveReports.TextBox()
        Me.txtNenrei = New DataDynamics.ActiveReports.TextBox()
        Me.txtSeibetuNml = New DataDynamics.ActiveReports.TextBox()
        Me.txtKessanYmdStart = New DataDynamics.ActiveReports.TextBox()
        Me.txtSeturituYmd = New DataDynamics.ActiveReports.TextBox()
        Me.txtKessanYmdEnd = New DataDynamics.ActiveReports.TextBox()
        Me.txtKiSuu = New DataDynamics.ActiveReports.TextBox()
        Me.txtJikkouZeiRitu = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalcKijyunYmd = New DataDynamics.ActiveReports.TextBox()
        Me.Line2 = New DataDynamics.ActiveReports.Line()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.Line4 = New DataDynamics.ActiveReports.Line()
        Me.Line5 = New DataDynamics.ActiveReports.Line()
        Me.Line6 = New DataDynamics.ActiveReports.Line()
        Me.Line10 = New DataDynamics.ActiveReports.Line()
        Me.Line11 = New DataDynamics.ActiveReports.Line()
        Me.Line12 = New DataDynamics.ActiveReports.Line()
        Me.Line13 = New DataDynamics.ActiveReports.Line()
        Me.Line14 = New DataDynamics.ActiveReports.Line()
        Me.Line15 = New DataDynamics.ActiveReports.Line()
        Me.Line17 = New DataDynamics.ActiveReports.Line()
        Me.Line18 = New DataDynamics.ActiveReports.Line()
        Me.Line19 = New DataDynamics.ActiveReports.Line()
        Me.Line20 = New DataDynamics.ActiveReports.Line()
        Me.Line21 = New DataDynamics.ActiveReports.Line()
        Me.Line22 = New DataDynamics.ActiveReports.Line()
        Me.Line23 = New DataDynamics.ActiveReports.Line()
        Me.Line31 = New DataDynamics.ActiveReports.Line()
        Me.Line32 = New DataDynamics.ActiveReports.Line()
        Me.Line33 = New DataDynamics.ActiveReports.Line()
        Me.Line34 = New DataDynamics.ActiveReports.Line()
        Me.Line35 = New DataDynamics.ActiveReports.Line()
        Me.Line36 = New DataDynamics.ActiveReports.Line()
        Me.Line38 = New DataDynamics.ActiveReports.Line()
        Me.Line39 = New DataDynamics.ActiveReports.Line()
        Me.Line40 = New DataDynamics.ActiveReports.Line()
        Me.Line41 = New DataDynamics.ActiveReports.Line()
        Me.Line55 = New DataDynamics.ActiveReports.Line()
        Me.Line56 = New DataDynamics.ActiveReports.Line()
        Me.Line57 = New DataDynamics.ActiveReports.Line()
        Me.Line58 = New DataDynamics.ActiveReports.Line()
        Me.Line59 = New DataDynamics.ActiveReports.Line()
        Me.Line60 = New DataDynamics.ActiveReports.Line()
        Me.Line61 = New DataDynamics.ActiveReports.Line()
        Me.Line62 = New DataDynamics.ActiveReports.Line()
        Me.Line63 = New DataDynamics.ActiveReports.Line()
        Me.Line64 = New DataDynamics.ActiveReports.Line()
        Me.Line65 = New DataDynamics.ActiveReports.Line()
        Me.Line66 = New DataDynamics.ActiveReports.Line()
        Me.Line67 = New DataDynamics.ActiveReports.Line()
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTag1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKomonsakiNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPostCdNms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTelNoNmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFaxNoNmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaihyosyaNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblYakuSyokuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBirthYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDaihyosyaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeibetuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessanYmdStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeturituYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKessanYmdEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKiSuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostCdNms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr1Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2Memo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelNoNmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNoNmm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyosyaNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyosyaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuSyokuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeibetuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessanYmdStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeturituYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessanYmdEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKiSuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJikkouZeiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcKijyunYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.lblCaptionSakuseibi, Me.Line1, Me.lblSakuseibi, Me.lblTag1, Me.Label1, Me.Label2, Me.Label3, Me.lblKomonsakiNml, Me.lblPostCdNms, Me.lblAddr, Me.lblTelNoNmm, Me.lblFaxNoNmm, Me.lblDaihyosyaNml, Me.lblYakuSyokuNml, Me.lblBirthYmd, Me.lblDaihyosyaKana, Me.lblNenrei, Me.lblSeibetuNml, Me.Label37, Me.lblKessanYmdStart, Me.lblSeturituYmd, Me.lblKessanYmdEnd, Me.lblKiSuu, Me.Label55, Me.Label56, Me.Label58, Me.subRptYakuin, Me.txtKomonsakiNml, Me.txtPostCdNms, Me.txtAddr1Memo, Me.txtAddr2Memo, Me.txtTelNoNmm, Me.txtFaxNoNmm, Me.txtDaihyosyaNml, Me.txtDaihyosyaKana, Me.txtYakuSyokuNml, Me.txtBirthYmd, Me.txtNenrei, Me.txtSeibetuNml, Me.txtKessanYmdStart, Me.txtSeturituYmd, Me.txtKessanYmdEnd, Me.txtKiSuu, Me.txtJikkouZeiRitu, Me.txtCalcKijyunYmd, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Line31, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Line60, Me.Line61, Me.Line62, Me.Line63, Me.Line64, Me.Line65, Me.Line66, Me.Line67, Me.txtDisclaimer})
        Me.PageHeader.Height = 10.21!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 14.25pt; font-weight: bold"
        Me.lblTitle.Text = "前提条件"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 1.083465!
        '
        'lblCaptionSakuseibi
        '
        Me.lblCaptionSakuseibi.Height = 0.1574803!
        Me.lblCaptionSakuseibi.HyperLink = Nothing
        Me.lblCaptionSakuseibi.Left = 5.786!
        Me.lblCaptionSakuseibi.Name = "lblCaptionSakuseibi"
        Me.lblCaptionSakuseibi.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.lblCaptionSakuseibi.Text = "出力日："
        Me.lblCaptionSakuseibi.Top = 0.093!
        Me.lblCaptionSakuseibi.Width = 0.5139997!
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
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.157!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.299213!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.09251969!
        Me.lblSakuseibi.Width = 0.984!
        '
        'lblTag1
        '
        Me.lblTag1.Height = 0.1968504!
        Me.lblTag1.HyperLink = Nothing
        Me.lblTag1.Left = 0.0!
        Me.lblTag1.Name = "lblTag1"
        Me.lblTag1.Style = "background-color: DarkBlue; color: White; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center; vertical-align: middle"
        Me.lblTag1.Text = "お客様情報"
        Me.lblTag1.Top = 0.3543307!
        Me.lblTag1.Width = 1.181102!
        '
        'Label1
        '
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.03937008!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.Label1.Text = "●会社情報"
        Me.Label1.Top = 0.6299213!
        Me.Label1.Width = 1.023622!
        '
        'Label2
        '
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.039!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.Label2.Text = "●代表者情報"
        Me.Label2.Top = 2.033!
        Me.Label2.Width = 1.044095!
        '
        'Label3
        '
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.03937008!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.Label3.Text = "●役員情報"
        Me.Label3.Top = 3.041!
        Me.Label3.Width = 1.023622!
        '
        'lblKomonsakiNml
        '
        Me.lblKomonsakiNml.Height = 0.1968504!
        Me.lblKomonsakiNml.HyperLink = Nothing
        Me.lblKomonsakiNml.Left = 0.03937008!
        Me.lblKomonsakiNml.Name = "lblKomonsakiNml"
        Me.lblKomonsakiNml.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblKomonsakiNml.Text = "顧問先名"
        Me.lblKomonsakiNml.Top = 0.8267717!
        Me.lblKomonsakiNml.Width = 1.023622!
        '
        'lblPostCdNms
        '
        Me.lblPostCdNms.Height = 0.1968504!
        Me.lblPostCdNms.HyperLink = Nothing
        Me.lblPostCdNms.Left = 0.03937008!
        Me.lblPostCdNms.Name = "lblPostCdNms"
        Me.lblPostCdNms.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblPostCdNms.Text = "郵便番号"
        Me.lblPostCdNms.Top = 1.024!
        Me.lblPostCdNms.Width = 1.023622!
        '
        'lblAddr
        '
        Me.lblAddr.Height = 0.3937008!
        Me.lblAddr.HyperLink = Nothing
        Me.lblAddr.Left = 0.03937008!
        Me.lblAddr.Name = "lblAddr"
        Me.lblAddr.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblAddr.Text = "住所"
        Me.lblAddr.Top = 1.22!
        Me.lblAddr.Width = 1.02263!
        '
        'lblTelNoNmm
        '
        Me.lblTelNoNmm.Height = 0.1968504!
        Me.lblTelNoNmm.HyperLink = Nothing
        Me.lblTelNoNmm.Left = 0.03937008!
        Me.lblTelNoNmm.Name = "lblTelNoNmm"
        Me.lblTelNoNmm.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblTelNoNmm.Text = "電話番号"
        Me.lblTelNoNmm.Top = 1.614!
        Me.lblTelNoNmm.Width = 1.023622!
        '
        'lblFaxNoNmm
        '
        Me.lblFaxNoNmm.Height = 0.1968504!
        Me.lblFaxNoNmm.HyperLink = Nothing
        Me.lblFaxNoNmm.Left = 2.440945!
        Me.lblFaxNoNmm.Name = "lblFaxNoNmm"
        Me.lblFaxNoNmm.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblFaxNoNmm.Text = "FAX番号"
        Me.lblFaxNoNmm.Top = 1.614!
        Me.lblFaxNoNmm.Width = 1.023622!
        '
        'lblDaihyosyaNml
        '
        Me.lblDaihyosyaNml.Height = 0.1968504!
        Me.lblDaihyosyaNml.HyperLink = Nothing
        Me.lblDaihyosyaNml.Left = 0.03862992!
        Me.lblDaihyosyaNml.Name = "lblDaihyosyaNml"
        Me.lblDaihyosyaNml.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblDaihyosyaNml.Text = "代表者名"
        Me.lblDaihyosyaNml.Top = 2.225!
        Me.lblDaihyosyaNml.Width = 1.023622!
        '
        'lblYakuSyokuNml
        '
        Me.lblYakuSyokuNml.Height = 0.1968504!
        Me.lblYakuSyokuNml.HyperLink = Nothing
        Me.lblYakuSyokuNml.Left = 0.03862992!
        Me.lblYakuSyokuNml.Name = "lblYakuSyokuNml"
        Me.lblYakuSyokuNml.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblYakuSyokuNml.Text = "役職"
        Me.lblYakuSyokuNml.Top = 2.42185!
        Me.lblYakuSyokuNml.Width = 1.023622!
        '
        'lblBirthYmd
        '
        Me.lblBirthYmd.Height = 0.1968504!
        Me.lblBirthYmd.HyperLink = Nothing
        Me.lblBirthYmd.Left = 0.03862992!
        Me.lblBirthYmd.Name = "lblBirthYmd"
        Me.lblBirthYmd.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblBirthYmd.Text = "生年月日"
        Me.lblBirthYmd.Top = 2.618701!
        Me.lblBirthYmd.Width = 1.023622!
        '
        'lblDaihyosyaKana
        '
        Me.lblDaihyosyaKana.Height = 0.1968504!
        Me.lblDaihyosyaKana.HyperLink = Nothing
        Me.lblDaihyosyaKana.Left = 2.440205!
        Me.lblDaihyosyaKana.Name = "lblDaihyosyaKana"
        Me.lblDaihyosyaKana.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblDaihyosyaKana.Text = "代表者名(カナ)"
        Me.lblDaihyosyaKana.Top = 2.225!
        Me.lblDaihyosyaKana.Width = 1.023622!
        '
        'lblNenrei
        '
        Me.lblNenrei.Height = 0.1968504!
        Me.lblNenrei.HyperLink = Nothing
        Me.lblNenrei.Left = 2.440205!
        Me.lblNenrei.Name = "lblNenrei"
        Me.lblNenrei.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblNenrei.Text = "年齢"
        Me.lblNenrei.Top = 2.618701!
        Me.lblNenrei.Width = 0.3937008!
        '
        'lblSeibetuNml
        '
        Me.lblSeibetuNml.Height = 0.1968504!
        Me.lblSeibetuNml.HyperLink = Nothing
        Me.lblSeibetuNml.Left = 3.621307!
        Me.lblSeibetuNml.Name = "lblSeibetuNml"
        Me.lblSeibetuNml.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.lblSeibetuNml.Text = "性別"
        Me.lblSeibetuNml.Top = 2.618701!
        Me.lblSeibetuNml.Width = 0.3937007!
        '
        'Label37
        '
        Me.Label37.Height = 0.1968504!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.039!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.Label37.Text = "●決算情報"
        Me.Label37.Top = 5.638!
        Me.Label37.Width = 1.023622!
        '
        'lblKessanYmdStart
        '
        Me.lblKessanYmdStart.Height = 0.1968504!
        Me.lblKessanYmdStart.HyperLink = Nothing
        Me.lblKessanYmdStart.Left = 0.039!
        Me.lblKessanYmdStart.Name = "lblKessanYmdStart"
        Me.lblKessanYmdStart.Style = "background-color: DarkGray; font-size: 8.25pt; text-align: center; vertical-alig" &
    "n: middle"
        Me.lblKessanYmdStart.Text = "決算開始日"
        Me.lblKessanYmdStart.Top = 5.834!
        Me.lblKessanYmdStart.Width = 1.023622!
        '
        'lblSeturituYmd
        '
        Me.lblSeturituYmd.Height = 0.1968504!
        Me.lblSeturituYmd.HyperLink = Nothing
        Me.lblSeturituYmd.Left = 0.03900001!
        Me.lblSeturituYmd.Name = "lblSeturituYmd"
        Me.lblSeturituYmd.Style = "background-color: DarkGray; font-size: 8.25pt; text-align: center; vertical-alig" &
    "n: middle"
        Me.lblSeturituYmd.Text = "設立年月日"
        Me.lblSeturituYmd.Top = 6.030844!
        Me.lblSeturituYmd.Width = 1.023622!
        '
        'lblKessanYmdEnd
        '
        Me.lblKessanYmdEnd.Height = 0.1968504!
        Me.lblKessanYmdEnd.HyperLink = Nothing
        Me.lblKessanYmdEnd.Left = 2.440575!
        Me.lblKessanYmdEnd.Name = "lblKessanYmdEnd"
        Me.lblKessanYmdEnd.Style = "background-color: DarkGray; font-size: 8.25pt; text-align: center; vertical-alig" &
    "n: middle"
        Me.lblKessanYmdEnd.Text = "決算終了日"
        Me.lblKessanYmdEnd.Top = 5.833999!
        Me.lblKessanYmdEnd.Width = 1.023622!
        '
        'lblKiSuu
        '
        Me.lblKiSuu.Height = 0.1968504!
        Me.lblKiSuu.HyperLink = Nothing
        Me.lblKiSuu.Left = 2.440575!
        Me.lblKiSuu.Name = "lblKiSuu"
        Me.lblKiSuu.Style = "background-color: DarkGray; font-size: 8.25pt; text-align: center; vertical-align" &
    ": middle"
        Me.lblKiSuu.Text = "期"
        Me.lblKiSuu.Top = 6.030846!
        Me.lblKiSuu.Width = 1.023622!
        '
        'Label55
        '
        Me.Label55.Height = 0.1968504!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "background-color: DarkBlue; color: White; font-size: 12pt; font-weight: bold; te" &
    "xt-align: center; vertical-align: middle"
        Me.Label55.Text = "提案情報"
        Me.Label55.Top = 6.599!
        Me.Label55.Width = 1.181102!
        '
        'Label56
        '
        Me.Label56.Height = 0.1968504!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.03937008!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label56.Text = "実効税率"
        Me.Label56.Top = 6.892702!
        Me.Label56.Width = 1.023622!
        '
        'Label58
        '
        Me.Label58.Height = 0.1968504!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.03937008!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label58.Text = "計算基準日"
        Me.Label58.Top = 7.09!
        Me.Label58.Width = 1.023622!
        '
        'subRptYakuin
        '
        Me.subRptYakuin.CloseBorder = False
        Me.subRptYakuin.Height = 2.22!
        Me.subRptYakuin.Left = 0.0!
        Me.subRptYakuin.Name = "subRptYakuin"
        Me.subRptYakuin.Report = Nothing
        Me.subRptYakuin.ReportName = "SubReport1"
        Me.subRptYakuin.Top = 3.23785!
        Me.subRptYakuin.Width = 7.283465!
        '
        'txtKomonsakiNml
        '
        Me.txtKomonsakiNml.DataField = "KomonsakiNml"
        Me.txtKomonsakiNml.Height = 0.1968504!
        Me.txtKomonsakiNml.Left = 1.062992!
        Me.txtKomonsakiNml.MultiLine = False
        Me.txtKomonsakiNml.Name = "txtKomonsakiNml"
        Me.txtKomonsakiNml.Style = "font-size: 8.25pt; vertical-align: middle"
        Me.txtKomonsakiNml.Text = "NX商事商会株式会社"
        Me.txtKomonsakiNml.Top = 0.8267717!
        Me.txtKomonsakiNml.Width = 5.905512!
        '
        'txtPostCdNms
        '
        Me.txtPostCdNms.DataField = "PostCdNms"
        Me.txtPostCdNms.Height = 0.1968504!
        Me.txtPostCdNms.Left = 1.062992!
        Me.txtPostCdNms.MultiLine = False
        Me.txtPostCdNms.Name = "txtPostCdNms"
        Me.txtPostCdNms.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPostCdNms.Text = "103-1111"
        Me.txtPostCdNms.Top = 1.024!
        Me.txtPostCdNms.Width = 0.7751969!
        '
        'txtAddr1Memo
        '
        Me.txtAddr1Memo.DataField = "Addr1Memo"
        Me.txtAddr1Memo.Height = 0.1968504!
        Me.txtAddr1Memo.Left = 1.062992!
        Me.txtAddr1Memo.MultiLine = False
        Me.txtAddr1Memo.Name = "txtAddr1Memo"
        Me.txtAddr1Memo.Style = "font-size: 8.25pt; vertical-align: middle"
        Me.txtAddr1Memo.Text = "東京都千代田区紀尾井町1-1"
        Me.txtAddr1Memo.Top = 1.22!
        Me.txtAddr1Memo.Width = 5.905512!
        '
        'txtAddr2Memo
        '
        Me.txtAddr2Memo.DataField = "Addr2Memo"
        Me.txtAddr2Memo.Height = 0.1968504!
        Me.txtAddr2Memo.Left = 1.062992!
        Me.txtAddr2Memo.MultiLine = False
        Me.txtAddr2Memo.Name = "txtAddr2Memo"
        Me.txtAddr2Memo.Style = "font-size: 8.25pt; vertical-align: middle"
        Me.txtAddr2Memo.Text = "ニューオフィスビル10階"
        Me.txtAddr2Memo.Top = 1.417!
        Me.txtAddr2Memo.Width = 5.905512!
        '
        'txtTelNoNmm
        '
        Me.txtTelNoNmm.DataField = "TelNoNmm"
        Me.txtTelNoNmm.Height = 0.1968504!
        Me.txtTelNoNmm.Left = 1.062992!
        Me.txtTelNoNmm.MultiLine = False
        Me.txtTelNoNmm.Name = "txtTelNoNmm"
        Me.txtTelNoNmm.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtTelNoNmm.Text = "03-1234-4321"
        Me.txtTelNoNmm.Top = 1.614!
        Me.txtTelNoNmm.Width = 1.377953!
        '
        'txtFaxNoNmm
        '
        Me.txtFaxNoNmm.DataField = "FaxNoNmm"
        Me.txtFaxNoNmm.Height = 0.1968504!
        Me.txtFaxNoNmm.Left = 3.464567!
        Me.txtFaxNoNmm.MultiLine = False
        Me.txtFaxNoNmm.Name = "txtFaxNoNmm"
        Me.txtFaxNoNmm.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtFaxNoNmm.Text = "03-1234-4321"
        Me.txtFaxNoNmm.Top = 1.614!
        Me.txtFaxNoNmm.Width = 1.377953!
        '
        'txtDaihyosyaNml
        '
        Me.txtDaihyosyaNml.DataField = "DaihyosyaNml"
        Me.txtDaihyosyaNml.Height = 0.1968504!
        Me.txtDaihyosyaNml.Left = 1.062252!
        Me.txtDaihyosyaNml.MultiLine = False
        Me.txtDaihyosyaNml.Name = "txtDaihyosyaNml"
        Me.txtDaihyosyaNml.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtDaihyosyaNml.Text = "●●●●●●●●●●○○○○○○○○○◎"
        Me.txtDaihyosyaNml.Top = 2.225!
        Me.txtDaihyosyaNml.Width = 1.377953!
        '
        'txtDaihyosyaKana
        '
        Me.txtDaihyosyaKana.DataField = "DaihyosyaKana"
        Me.txtDaihyosyaKana.Height = 0.1968504!
        Me.txtDaihyosyaKana.Left = 3.463827!
        Me.txtDaihyosyaKana.MultiLine = False
        Me.txtDaihyosyaKana.Name = "txtDaihyosyaKana"
        Me.txtDaihyosyaKana.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtDaihyosyaKana.Text = "ヤマダ　タロウ"
        Me.txtDaihyosyaKana.Top = 2.225!
        Me.txtDaihyosyaKana.Width = 1.377953!
        '
        'txtYakuSyokuNml
        '
        Me.txtYakuSyokuNml.DataField = "YakuSyokuNml"
        Me.txtYakuSyokuNml.Height = 0.1968504!
        Me.txtYakuSyokuNml.Left = 1.062252!
        Me.txtYakuSyokuNml.MultiLine = False
        Me.txtYakuSyokuNml.Name = "txtYakuSyokuNml"
        Me.txtYakuSyokuNml.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtYakuSyokuNml.Text = "代表取締役"
        Me.txtYakuSyokuNml.Top = 2.42185!
        Me.txtYakuSyokuNml.Width = 1.377953!
        '
        'txtBirthYmd
        '
        Me.txtBirthYmd.DataField = "BirthYmd"
        Me.txtBirthYmd.Height = 0.1968504!
        Me.txtBirthYmd.Left = 1.062252!
        Me.txtBirthYmd.MultiLine = False
        Me.txtBirthYmd.Name = "txtBirthYmd"
        Me.txtBirthYmd.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtBirthYmd.Text = "昭和25年1月1日"
        Me.txtBirthYmd.Top = 2.618701!
        Me.txtBirthYmd.Width = 1.377953!
        '
        'txtNenrei
        '
        Me.txtNenrei.DataField = "Nenrei"
        Me.txtNenrei.Height = 0.1968504!
        Me.txtNenrei.Left = 2.833906!
        Me.txtNenrei.MultiLine = False
        Me.txtNenrei.Name = "txtNenrei"
        Me.txtNenrei.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtNenrei.Text = "62歳"
        Me.txtNenrei.Top = 2.618701!
        Me.txtNenrei.Width = 0.7874017!
        '
        'txtSeibetuNml
        '
        Me.txtSeibetuNml.DataField = "SeibetuNml"
        Me.txtSeibetuNml.Height = 0.1968504!
        Me.txtSeibetuNml.Left = 4.015009!
        Me.txtSeibetuNml.MultiLine = False
        Me.txtSeibetuNml.Name = "txtSeibetuNml"
        Me.txtSeibetuNml.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtSeibetuNml.Text = "男性"
        Me.txtSeibetuNml.Top = 2.618701!
        Me.txtSeibetuNml.Width = 0.7874014!
        '
        'txtKessanYmdStart
        '
        Me.txtKessanYmdStart.DataField = "KessanYmdStart"
        Me.txtKessanYmdStart.Height = 0.1968504!
        Me.txtKessanYmdStart.Left = 1.062622!
        Me.txtKessanYmdStart.MultiLine = False
        Me.txtKessanYmdStart.Name = "txtKessanYmdStart"
        Me.txtKessanYmdStart.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtKessanYmdStart.Text = "2012年3月31日"
        Me.txtKessanYmdStart.Top = 5.833999!
        Me.txtKessanYmdStart.Width = 1.377953!
        '
        'txtSeturituYmd
        '
        Me.txtSeturituYmd.DataField = "SeturituYmd"
        Me.txtSeturituYmd.Height = 0.1968504!
        Me.txtSeturituYmd.Left = 1.062622!
        Me.txtSeturituYmd.MultiLine = False
        Me.txtSeturituYmd.Name = "txtSeturituYmd"
        Me.txtSeturituYmd.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtSeturituYmd.Text = "1960年4月1日"
        Me.txtSeturituYmd.Top = 6.03085!
        Me.txtSeturituYmd.Width = 1.377953!
        '
        'txtKessanYmdEnd
        '
        Me.txtKessanYmdEnd.DataField = "KessanYmdEnd"
        Me.txtKessanYmdEnd.Height = 0.1968504!
        Me.txtKessanYmdEnd.Left = 3.464197!
        Me.txtKessanYmdEnd.MultiLine = False
        Me.txtKessanYmdEnd.Name = "txtKessanYmdEnd"
        Me.txtKessanYmdEnd.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtKessanYmdEnd.Text = "2013年3月31日"
        Me.txtKessanYmdEnd.Top = 5.833999!
        Me.txtKessanYmdEnd.Width = 1.377953!
        '
        'txtKiSuu
        '
        Me.txtKiSuu.DataField = "KiSuu"
        Me.txtKiSuu.Height = 0.1968504!
        Me.txtKiSuu.Left = 3.464197!
        Me.txtKiSuu.MultiLine = False
        Me.txtKiSuu.Name = "txtKiSuu"
        Me.txtKiSuu.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtKiSuu.Text = "第43期"
        Me.txtKiSuu.Top = 6.030852!
        Me.txtKiSuu.Width = 1.377953!
        '
        'txtJikkouZeiRitu
        '
        Me.txtJikkouZeiRitu.DataField = "JikkouZeiRitu"
        Me.txtJikkouZeiRitu.Height = 0.1968504!
        Me.txtJikkouZeiRitu.Left = 1.062992!
        Me.txtJikkouZeiRitu.MultiLine = False
        Me.txtJikkouZeiRitu.Name = "txtJikkouZeiRitu"
        Me.txtJikkouZeiRitu.Style = "font-family: Meiryo UI; font-size: 8.25pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 128"
        Me.txtJikkouZeiRitu.Text = "41%"
        Me.txtJikkouZeiRitu.Top = 6.892701!
        Me.txtJikkouZeiRitu.Width = 1.377953!
        '
        'txtCalcKijyunYmd
        '
        Me.txtCalcKijyunYmd.DataField = "CalcKijyunYmd"
        Me.txtCalcKijyunYmd.Height = 0.1968504!
        Me.txtCalcKijyunYmd.Left = 1.062992!
        Me.txtCalcKijyunYmd.MultiLine = False
        Me.txtCalcKijyunYmd.Name = "txtCalcKijyunYmd"
        Me.txtCalcKijyunYmd.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtCalcKijyunYmd.Text = "2012年8月1日"
        Me.txtCalcKijyunYmd.Top = 7.09!
        Me.txtCalcKijyunYmd.Width = 1.377953!
        '
        'Line2
        '
        Me.Line2.Height = 0.9842283!
        Me.Line2.Left = 0.03937006!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.8267717!
        Me.Line2.Width = 1.862645E-08!
        Me.Line2.X1 = 0.03937006!
        Me.Line2.X2 = 0.03937008!
        Me.Line2.Y1 = 0.8267717!
        Me.Line2.Y2 = 1.811!
        '
        'Line3
        '
        Me.Line3.Height = 0.5905511!
        Me.Line3.Left = 0.03862992!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.225!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 0.03862992!
        Me.Line3.X2 = 0.03862992!
        Me.Line3.Y1 = 2.225!
        Me.Line3.Y2 = 2.815551!
        '
        'Line4
        '
        Me.Line4.Height = 0.5905502!
        Me.Line4.Left = 1.062252!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.225!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 1.062252!
        Me.Line4.X2 = 1.062252!
        Me.Line4.Y1 = 2.225!
        Me.Line4.Y2 = 2.81555!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0386299!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.815551!
        Me.Line5.Width = 4.76378!
        Me.Line5.X1 = 0.0386299!
        Me.Line5.X2 = 4.80241!
        Me.Line5.Y1 = 2.815551!
        Me.Line5.Y2 = 2.815551!
        '
        'Line6
        '
        Me.Line6.Height = 0.9842283!
        Me.Line6.Left = 1.062992!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.8267717!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 1.062992!
        Me.Line6.X2 = 1.062992!
        Me.Line6.Y1 = 0.8267717!
        Me.Line6.Y2 = 1.811!
        '
        'Line10
        '
        Me.Line10.Height = 0.3937011!
        Me.Line10.Left = 0.039!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 5.833999!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 0.039!
        Me.Line10.X2 = 0.039!
        Me.Line10.Y1 = 5.833999!
        Me.Line10.Y2 = 6.2277!
        '
        'Line11
        '
        Me.Line11.Height = 0.393703!
        Me.Line11.Left = 1.062622!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 5.833999!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 1.062622!
        Me.Line11.X2 = 1.062622!
        Me.Line11.Y1 = 5.833999!
        Me.Line11.Y2 = 6.227702!
        '
        'Line12
        '
        Me.Line12.Height = 0.394299!
        Me.Line12.Left = 0.03937006!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 6.892701!
        Me.Line12.Width = 1.862645E-08!
        Me.Line12.X1 = 0.03937006!
        Me.Line12.X2 = 0.03937008!
        Me.Line12.Y1 = 6.892701!
        Me.Line12.Y2 = 7.287!
        '
        'Line13
        '
        Me.Line13.Height = 0.394299!
        Me.Line13.Left = 1.062992!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 6.892701!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 1.062992!
        Me.Line13.X2 = 1.062992!
        Me.Line13.Y1 = 6.892701!
        Me.Line13.Y2 = 7.287!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.03937008!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.8267717!
        Me.Line14.Width = 6.929134!
        Me.Line14.X1 = 0.03937008!
        Me.Line14.X2 = 6.968504!
        Me.Line14.Y1 = 0.8267717!
        Me.Line14.Y2 = 0.8267717!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.03937008!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 1.023622!
        Me.Line15.Width = 6.929134!
        Me.Line15.X1 = 0.03937008!
        Me.Line15.X2 = 6.968504!
        Me.Line15.Y1 = 1.023622!
        Me.Line15.Y2 = 1.023622!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.03937008!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 1.22!
        Me.Line17.Width = 6.929134!
        Me.Line17.X1 = 0.03937008!
        Me.Line17.X2 = 6.968504!
        Me.Line17.Y1 = 1.22!
        Me.Line17.Y2 = 1.22!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.03937008!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 1.614!
        Me.Line18.Width = 6.929134!
        Me.Line18.X1 = 0.03937008!
        Me.Line18.X2 = 6.968504!
        Me.Line18.Y1 = 1.614!
        Me.Line18.Y2 = 1.614!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 1.073!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 1.417!
        Me.Line19.Width = 5.897334!
        Me.Line19.X1 = 1.073!
        Me.Line19.X2 = 6.970334!
        Me.Line19.Y1 = 1.417!
        Me.Line19.Y2 = 1.417!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.03937009!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 1.811!
        Me.Line20.Width = 4.80315!
        Me.Line20.X1 = 0.03937009!
        Me.Line20.X2 = 4.84252!
        Me.Line20.Y1 = 1.811!
        Me.Line20.Y2 = 1.811!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.03862992!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 2.225!
        Me.Line21.Width = 4.80315!
        Me.Line21.X1 = 0.03862992!
        Me.Line21.X2 = 4.84178!
        Me.Line21.Y1 = 2.225!
        Me.Line21.Y2 = 2.225!
        '
        'Line22
        '
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 0.03862992!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 2.42185!
        Me.Line22.Width = 4.80315!
        Me.Line22.X1 = 0.03862992!
        Me.Line22.X2 = 4.84178!
        Me.Line22.Y1 = 2.42185!
        Me.Line22.Y2 = 2.42185!
        '
        'Line23
        '
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 0.03862992!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 2.618701!
        Me.Line23.Width = 4.76378!
        Me.Line23.X1 = 0.03862992!
        Me.Line23.X2 = 4.80241!
        Me.Line23.Y1 = 2.618701!
        Me.Line23.Y2 = 2.618701!
        '
        'Line31
        '
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 0.039!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 5.833999!
        Me.Line31.Width = 4.80315!
        Me.Line31.X1 = 0.039!
        Me.Line31.X2 = 4.84215!
        Me.Line31.Y1 = 5.833999!
        Me.Line31.Y2 = 5.833999!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.039!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 6.03085!
        Me.Line32.Width = 4.80315!
        Me.Line32.X1 = 0.039!
        Me.Line32.X2 = 4.84215!
        Me.Line32.Y1 = 6.03085!
        Me.Line32.Y2 = 6.03085!
        '
        'Line33
        '
        Me.Line33.Height = 0.0!
        Me.Line33.Left = 0.039!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 6.2277!
        Me.Line33.Width = 4.80315!
        Me.Line33.X1 = 0.039!
        Me.Line33.X2 = 4.84215!
        Me.Line33.Y1 = 6.2277!
        Me.Line33.Y2 = 6.2277!
        '
        'Line34
        '
        Me.Line34.Height = 0.0!
        Me.Line34.Left = 0.03937008!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 6.892701!
        Me.Line34.Width = 2.401575!
        Me.Line34.X1 = 0.03937008!
        Me.Line34.X2 = 2.440945!
        Me.Line34.Y1 = 6.892701!
        Me.Line34.Y2 = 6.892701!
        '
        'Line35
        '
        Me.Line35.Height = 0.0!
        Me.Line35.Left = 0.03937008!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 7.089551!
        Me.Line35.Width = 2.401575!
        Me.Line35.X1 = 0.03937008!
        Me.Line35.X2 = 2.440945!
        Me.Line35.Y1 = 7.089551!
        Me.Line35.Y2 = 7.089551!
        '
        'Line36
        '
        Me.Line36.Height = 0.0!
        Me.Line36.Left = 0.039!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 7.287!
        Me.Line36.Width = 2.401575!
        Me.Line36.X1 = 0.039!
        Me.Line36.X2 = 2.440575!
        Me.Line36.Y1 = 7.287!
        Me.Line36.Y2 = 7.287!
        '
        'Line38
        '
        Me.Line38.Height = 0.394299!
        Me.Line38.Left = 2.440945!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 6.892701!
        Me.Line38.Width = 0.0!
        Me.Line38.X1 = 2.440945!
        Me.Line38.X2 = 2.440945!
        Me.Line38.Y1 = 6.892701!
        Me.Line38.Y2 = 7.287!
        '
        'Line39
        '
        Me.Line39.Height = 0.393703!
        Me.Line39.Left = 2.440575!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 5.833999!
        Me.Line39.Width = 0.0!
        Me.Line39.X1 = 2.440575!
        Me.Line39.X2 = 2.440575!
        Me.Line39.Y1 = 5.833999!
        Me.Line39.Y2 = 6.227702!
        '
        'Line40
        '
        Me.Line40.Height = 0.393703!
        Me.Line40.Left = 3.464197!
        Me.Line40.LineWeight = 1.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 5.833999!
        Me.Line40.Width = 0.0!
        Me.Line40.X1 = 3.464197!
        Me.Line40.X2 = 3.464197!
        Me.Line40.Y1 = 5.833999!
        Me.Line40.Y2 = 6.227702!
        '
        'Line41
        '
        Me.Line41.Height = 0.393703!
        Me.Line41.Left = 4.84215!
        Me.Line41.LineWeight = 1.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 5.833999!
        Me.Line41.Width = 0.0!
        Me.Line41.X1 = 4.84215!
        Me.Line41.X2 = 4.84215!
        Me.Line41.Y1 = 5.833999!
        Me.Line41.Y2 = 6.227702!
        '
        'Line55
        '
        Me.Line55.Height = 0.5905502!
        Me.Line55.Left = 2.440205!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 2.225!
        Me.Line55.Width = 0.0!
        Me.Line55.X1 = 2.440205!
        Me.Line55.X2 = 2.440205!
        Me.Line55.Y1 = 2.225!
        Me.Line55.Y2 = 2.81555!
        '
        'Line56
        '
        Me.Line56.Height = 0.196851!
        Me.Line56.Left = 2.833906!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 2.618701!
        Me.Line56.Width = 0.0!
        Me.Line56.X1 = 2.833906!
        Me.Line56.X2 = 2.833906!
        Me.Line56.Y1 = 2.618701!
        Me.Line56.Y2 = 2.815552!
        '
        'Line57
        '
        Me.Line57.Height = 0.196851!
        Me.Line57.Left = 3.621307!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 2.618701!
        Me.Line57.Width = 0.0!
        Me.Line57.X1 = 3.621307!
        Me.Line57.X2 = 3.621307!
        Me.Line57.Y1 = 2.618701!
        Me.Line57.Y2 = 2.815552!
        '
        'Line58
        '
        Me.Line58.Height = 0.196851!
        Me.Line58.Left = 4.015009!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 2.618701!
        Me.Line58.Width = 0.0!
        Me.Line58.X1 = 4.015009!
        Me.Line58.X2 = 4.015009!
        Me.Line58.Y1 = 2.618701!
        Me.Line58.Y2 = 2.815552!
        '
        'Line59
        '
        Me.Line59.Height = 0.196851!
        Me.Line59.Left = 4.80241!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 2.618701!
        Me.Line59.Width = 0.0!
        Me.Line59.X1 = 4.80241!
        Me.Line59.X2 = 4.80241!
        Me.Line59.Y1 = 2.618701!
        Me.Line59.Y2 = 2.815552!
        '
        'Line60
        '
        Me.Line60.Height = 0.196851!
        Me.Line60.Left = 3.463827!
        Me.Line60.LineWeight = 1.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Top = 2.225!
        Me.Line60.Width = 0.0!
        Me.Line60.X1 = 3.463827!
        Me.Line60.X2 = 3.463827!
        Me.Line60.Y1 = 2.225!
        Me.Line60.Y2 = 2.421851!
        '
        'Line61
        '
        Me.Line61.Height = 0.196851!
        Me.Line61.Left = 4.84178!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 2.225!
        Me.Line61.Width = 0.0!
        Me.Line61.X1 = 4.84178!
        Me.Line61.X2 = 4.84178!
        Me.Line61.Y1 = 2.225!
        Me.Line61.Y2 = 2.421851!
        '
        'Line62
        '
        Me.Line62.Height = 0.197!
        Me.Line62.Left = 2.440945!
        Me.Line62.LineWeight = 1.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Top = 1.614!
        Me.Line62.Width = 0.0!
        Me.Line62.X1 = 2.440945!
        Me.Line62.X2 = 2.440945!
        Me.Line62.Y1 = 1.614!
        Me.Line62.Y2 = 1.811!
        '
        'Line63
        '
        Me.Line63.Height = 0.197!
        Me.Line63.Left = 3.464567!
        Me.Line63.LineWeight = 1.0!
        Me.Line63.Name = "Line63"
        Me.Line63.Top = 1.614!
        Me.Line63.Width = 0.0!
        Me.Line63.X1 = 3.464567!
        Me.Line63.X2 = 3.464567!
        Me.Line63.Y1 = 1.614!
        Me.Line63.Y2 = 1.811!
        '
        'Line64
        '
        Me.Line64.Height = 0.197!
        Me.Line64.Left = 4.84252!
        Me.Line64.LineWeight = 1.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Top = 1.614!
        Me.Line64.Width = 0.0!
        Me.Line64.X1 = 4.84252!
        Me.Line64.X2 = 4.84252!
        Me.Line64.Y1 = 1.614!
        Me.Line64.Y2 = 1.811!
        '
        'Line65
        '
        Me.Line65.Height = 0.196!
        Me.Line65.Left = 1.838189!
        Me.Line65.LineWeight = 1.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Top = 1.024!
        Me.Line65.Width = 0.0!
        Me.Line65.X1 = 1.838189!
        Me.Line65.X2 = 1.838189!
        Me.Line65.Y1 = 1.024!
        Me.Line65.Y2 = 1.22!
        '
        'Line66
        '
        Me.Line66.Height = 0.1972284!
        Me.Line66.Left = 6.968504!
        Me.Line66.LineWeight = 1.0!
        Me.Line66.Name = "Line66"
        Me.Line66.Top = 0.8267717!
        Me.Line66.Width = 0.0!
        Me.Line66.X1 = 6.968504!
        Me.Line66.X2 = 6.968504!
        Me.Line66.Y1 = 0.8267717!
        Me.Line66.Y2 = 1.024!
        '
        'Line67
        '
        Me.Line67.Height = 0.3939999!
        Me.Line67.Left = 6.968504!
        Me.Line67.LineWeight = 1.0!
        Me.Line67.Name = "Line67"
        Me.Line67.Top = 1.22!
        Me.Line67.Width = 0.0!
        Me.Line67.X1 = 6.968504!
        Me.Line67.X2 = 6.968504!
        Me.Line67.Y1 = 1.22!
        Me.Line67.Y2 = 1.614!
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 2.729!
        Me.txtDisclaimer.Left = 0.039!
        Me.txtDisclaimer.LineSpacing = 2.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Style = "font-size: 8.25pt; text-align: left; vertical-align: top"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー２行目"
        Me.txtDisclaimer.Top = 7.422!
        Me.txtDisclaimer.Width = 7.086615!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPage, Me.txtChui, Me.lblIdFooter})
        Me.PageFooter.Height = 0.4!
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
        Me.txtPage.Width = 0.5905512!
        '
        'txtChui
        '
        Me.txtChui.Height = 0.1968504!
        Me.txtChui.Left = 5.337!
        Me.txtChui.MultiLine = False
        Me.txtChui.Name = "txtChui"
        Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
        Me.txtChui.Top = 0.0!
        Me.txtChui.Width = 1.923552!
        '
        'lblIdFooter
        '
        Me.lblIdFooter.Height = 0.1968504!
        Me.lblIdFooter.HyperLink = Nothing
        Me.lblIdFooter.Left = 5.337!
        Me.lblIdFooter.Name = "lblIdFooter"
        Me.lblIdFooter.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.lblIdFooter.Text = "NN-S20/02601"
        Me.lblIdFooter.Top = 0.197!
        Me.lblIdFooter.Width = 1.924!
        '
        'rptZenteiMain
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
        Me.PageSettings.Margins.Bottom = 0.3937007!
        Me.PageSettings.Margins.Left = 0.472441!
        Me.PageSettings.Margins.Right = 0.3937007!
        Me.PageSettings.Margins.Top = 0.3937007!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.283596!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" &
            "size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTag1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKomonsakiNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPostCdNms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTelNoNmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFaxNoNmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaihyosyaNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblYakuSyokuNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBirthYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDaihyosyaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeibetuNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessanYmdStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeturituYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKessanYmdEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKiSuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostCdNms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr1Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2Memo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelNoNmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNoNmm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyosyaNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyosyaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuSyokuNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeibetuNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessanYmdStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeturituYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessanYmdEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiSuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJikkouZeiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKijyunYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents lblCaptionSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents lblTag1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKomonsakiNml As DataDynamics.ActiveReports.Label
    Private WithEvents lblPostCdNms As DataDynamics.ActiveReports.Label
    Private WithEvents lblAddr As DataDynamics.ActiveReports.Label
    Private WithEvents lblTelNoNmm As DataDynamics.ActiveReports.Label
    Private WithEvents lblFaxNoNmm As DataDynamics.ActiveReports.Label
    Private WithEvents lblDaihyosyaNml As DataDynamics.ActiveReports.Label
    Private WithEvents lblYakuSyokuNml As DataDynamics.ActiveReports.Label
    Private WithEvents lblBirthYmd As DataDynamics.ActiveReports.Label
    Private WithEvents lblDaihyosyaKana As DataDynamics.ActiveReports.Label
    Private WithEvents lblNenrei As DataDynamics.ActiveReports.Label
    Private WithEvents lblSeibetuNml As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKessanYmdStart As DataDynamics.ActiveReports.Label
    Private WithEvents lblSeturituYmd As DataDynamics.ActiveReports.Label
    Private WithEvents lblKessanYmdEnd As DataDynamics.ActiveReports.Label
    Private WithEvents lblKiSuu As DataDynamics.ActiveReports.Label
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents subRptYakuin As DataDynamics.ActiveReports.SubReport
    Private WithEvents txtKomonsakiNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtPostCdNms As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtAddr1Memo As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtAddr2Memo As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTelNoNmm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtFaxNoNmm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDaihyosyaNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDaihyosyaKana As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYakuSyokuNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtBirthYmd As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtNenrei As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtSeibetuNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKessanYmdStart As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtSeturituYmd As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKessanYmdEnd As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKiSuu As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtJikkouZeiRitu As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalcKijyunYmd As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    Private WithEvents Line31 As DataDynamics.ActiveReports.Line
    Private WithEvents Line32 As DataDynamics.ActiveReports.Line
    Private WithEvents Line33 As DataDynamics.ActiveReports.Line
    Private WithEvents Line34 As DataDynamics.ActiveReports.Line
    Private WithEvents Line35 As DataDynamics.ActiveReports.Line
    Private WithEvents Line36 As DataDynamics.ActiveReports.Line
    Private WithEvents Line38 As DataDynamics.ActiveReports.Line
    Private WithEvents Line39 As DataDynamics.ActiveReports.Line
    Private WithEvents Line40 As DataDynamics.ActiveReports.Line
    Private WithEvents Line41 As DataDynamics.ActiveReports.Line
    Private WithEvents Line55 As DataDynamics.ActiveReports.Line
    Private WithEvents Line56 As DataDynamics.ActiveReports.Line
    Private WithEvents Line57 As DataDynamics.ActiveReports.Line
    Private WithEvents Line58 As DataDynamics.ActiveReports.Line
    Private WithEvents Line59 As DataDynamics.ActiveReports.Line
    Private WithEvents Line60 As DataDynamics.ActiveReports.Line
    Private WithEvents Line61 As DataDynamics.ActiveReports.Line
    Private WithEvents Line62 As DataDynamics.ActiveReports.Line
    Private WithEvents Line63 As DataDynamics.ActiveReports.Line
    Private WithEvents Line64 As DataDynamics.ActiveReports.Line
    Private WithEvents Line65 As DataDynamics.ActiveReports.Line
    Private WithEvents Line66 As DataDynamics.ActiveReports.Line
    Private WithEvents Line67 As DataDynamics.ActiveReports.Line
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label
End Class
