<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptJigyoKanisiki02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'Note : 以下のプロシージャは ActiveReports デザイナで必要です。
    'また、変更は、ActiveReports デザイナを使用して行ってください。
    'コード エディタでは変更しないでください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptJigyoKanisiki02))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.txtLastHoshuTsukigaku_So = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaKabuKakaku_Ji = New DataDynamics.ActiveReports.TextBox
        Me.txtHoujinKoryo_Ji = New DataDynamics.ActiveReports.TextBox
        Me.txtHitsuyoTaisakuShikin_Ji = New DataDynamics.ActiveReports.TextBox
        Me.txtHitsuyoTaisakuShikin_U = New DataDynamics.ActiveReports.TextBox
        Me.txtHitsuyoTaisakuShikin_Ka = New DataDynamics.ActiveReports.TextBox
        Me.txtHoujinKoryo_Ka = New DataDynamics.ActiveReports.TextBox
        Me.txtArariekiRitu_U = New DataDynamics.ActiveReports.TextBox
        Me.txtHitsuyoNensu_U = New DataDynamics.ActiveReports.TextBox
        Me.txtGerakuWariai_U = New DataDynamics.ActiveReports.TextBox
        Me.txtUriageDaka_U = New DataDynamics.ActiveReports.TextBox
        Me.txtKariireKin_Ka = New DataDynamics.ActiveReports.TextBox
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.txtMotiKabuHiritu_Ji = New DataDynamics.ActiveReports.TextBox
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.txtHitsuyoTaisakuShikin_So = New DataDynamics.ActiveReports.TextBox
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.txtYakuinZaininNensu_So = New DataDynamics.ActiveReports.TextBox
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.txtKousekiRate_So = New DataDynamics.ActiveReports.TextBox
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.txtLastHoshuTsukigaku_Shibo1_So = New DataDynamics.ActiveReports.TextBox
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.txtHitsuyoTaisakuShikin_Shibo_So = New DataDynamics.ActiveReports.TextBox
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.txtLastHoshuTsukigaku_Shibo2_So = New DataDynamics.ActiveReports.TextBox
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.txtHitsuyoTaisakuShikin_Goukei = New DataDynamics.ActiveReports.TextBox
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Shape3 = New DataDynamics.ActiveReports.Shape
        Me.Shape4 = New DataDynamics.ActiveReports.Shape
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Shape8 = New DataDynamics.ActiveReports.Shape
        Me.Shape7 = New DataDynamics.ActiveReports.Shape
        Me.Shape6 = New DataDynamics.ActiveReports.Shape
        Me.Shape9 = New DataDynamics.ActiveReports.Shape
        Me.Shape5 = New DataDynamics.ActiveReports.Shape
        Me.Shape15 = New DataDynamics.ActiveReports.Shape
        Me.Shape14 = New DataDynamics.ActiveReports.Shape
        Me.Shape16 = New DataDynamics.ActiveReports.Shape
        Me.Shape13 = New DataDynamics.ActiveReports.Shape
        Me.Shape10 = New DataDynamics.ActiveReports.Shape
        Me.Shape32 = New DataDynamics.ActiveReports.Shape
        Me.Shape20 = New DataDynamics.ActiveReports.Shape
        Me.Shape38 = New DataDynamics.ActiveReports.Shape
        Me.Shape34 = New DataDynamics.ActiveReports.Shape
        Me.Shape39 = New DataDynamics.ActiveReports.Shape
        Me.Shape35 = New DataDynamics.ActiveReports.Shape
        Me.Shape17 = New DataDynamics.ActiveReports.Shape
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPage = New DataDynamics.ActiveReports.TextBox
        Me.txtChui = New DataDynamics.ActiveReports.TextBox
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastHoshuTsukigaku_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaKabuKakaku_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoujinKoryo_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoTaisakuShikin_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoTaisakuShikin_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoTaisakuShikin_Ka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoujinKoryo_Ka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArariekiRitu_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoNensu_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGerakuWariai_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriageDaka_U, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariireKin_Ka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMotiKabuHiritu_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoTaisakuShikin_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinZaininNensu_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKousekiRate_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastHoshuTsukigaku_Shibo1_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoTaisakuShikin_Shibo_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastHoshuTsukigaku_Shibo2_So, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoTaisakuShikin_Goukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label5, Me.txtLastHoshuTsukigaku_So, Me.txtJishaKabuKakaku_Ji, Me.txtHoujinKoryo_Ji, Me.txtHitsuyoTaisakuShikin_Ji, Me.txtHitsuyoTaisakuShikin_U, Me.txtHitsuyoTaisakuShikin_Ka, Me.txtHoujinKoryo_Ka, Me.txtArariekiRitu_U, Me.txtHitsuyoNensu_U, Me.txtGerakuWariai_U, Me.txtUriageDaka_U, Me.txtKariireKin_Ka, Me.Label23, Me.Label11, Me.Label1, Me.Label2, Me.lblSakuseibi, Me.Label3, Me.Label10, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label24, Me.Label27, Me.Label30, Me.Label31, Me.Label33, Me.Label34, Me.Label35, Me.Label43, Me.Label46, Me.Label47, Me.Label50, Me.Label51, Me.Line1, Me.txtDisclaimer, Me.Label70, Me.Label73, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label12, Me.txtMotiKabuHiritu_Ji, Me.Label13, Me.Label19, Me.Label20, Me.txtHitsuyoTaisakuShikin_So, Me.Label21, Me.Label22, Me.Label26, Me.txtYakuinZaininNensu_So, Me.Label28, Me.Label32, Me.Label36, Me.txtKousekiRate_So, Me.Label29, Me.Label37, Me.txtLastHoshuTsukigaku_Shibo1_So, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.txtHitsuyoTaisakuShikin_Shibo_So, Me.Label42, Me.Label44, Me.Label48, Me.txtLastHoshuTsukigaku_Shibo2_So, Me.Label49, Me.Label52, Me.Label53, Me.Label54, Me.txtHitsuyoTaisakuShikin_Goukei, Me.Label55, Me.Label56, Me.Line4, Me.Line2, Me.Line3, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Shape3, Me.Shape4, Me.Shape1, Me.Shape8, Me.Shape7, Me.Shape6, Me.Shape9, Me.Shape5, Me.Shape15, Me.Shape14, Me.Shape16, Me.Shape13, Me.Shape10, Me.Shape32, Me.Shape20, Me.Shape38, Me.Shape34, Me.Shape39, Me.Shape35, Me.Shape17})
        Me.PageHeader.Height = 10.427!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.26!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.225!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align" & _
            ": middle; ddo-char-set: 128"
        Me.Label5.Text = "借入金"
        Me.Label5.Top = 1.465!
        Me.Label5.Width = 1.07!
        '
        'txtLastHoshuTsukigaku_So
        '
        Me.txtLastHoshuTsukigaku_So.DataField = "LastHoshuTsukigaku_So"
        Me.txtLastHoshuTsukigaku_So.Height = 0.2!
        Me.txtLastHoshuTsukigaku_So.Left = 0.25!
        Me.txtLastHoshuTsukigaku_So.Name = "txtLastHoshuTsukigaku_So"
        Me.txtLastHoshuTsukigaku_So.OutputFormat = resources.GetString("txtLastHoshuTsukigaku_So.OutputFormat")
        Me.txtLastHoshuTsukigaku_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtLastHoshuTsukigaku_So.Text = "123,456,789"
        Me.txtLastHoshuTsukigaku_So.Top = 6.395!
        Me.txtLastHoshuTsukigaku_So.Width = 1.0!
        '
        'txtJishaKabuKakaku_Ji
        '
        Me.txtJishaKabuKakaku_Ji.DataField = "JishaKabuKakaku_Ji"
        Me.txtJishaKabuKakaku_Ji.Height = 0.2!
        Me.txtJishaKabuKakaku_Ji.Left = 0.371!
        Me.txtJishaKabuKakaku_Ji.Name = "txtJishaKabuKakaku_Ji"
        Me.txtJishaKabuKakaku_Ji.OutputFormat = resources.GetString("txtJishaKabuKakaku_Ji.OutputFormat")
        Me.txtJishaKabuKakaku_Ji.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtJishaKabuKakaku_Ji.Text = "123,456,789"
        Me.txtJishaKabuKakaku_Ji.Top = 4.65!
        Me.txtJishaKabuKakaku_Ji.Width = 1.0!
        '
        'txtHoujinKoryo_Ji
        '
        Me.txtHoujinKoryo_Ji.DataField = "HoujinKoryo_Ji"
        Me.txtHoujinKoryo_Ji.Height = 0.2!
        Me.txtHoujinKoryo_Ji.Left = 1.915!
        Me.txtHoujinKoryo_Ji.Name = "txtHoujinKoryo_Ji"
        Me.txtHoujinKoryo_Ji.OutputFormat = resources.GetString("txtHoujinKoryo_Ji.OutputFormat")
        Me.txtHoujinKoryo_Ji.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtHoujinKoryo_Ji.Text = "1.56"
        Me.txtHoujinKoryo_Ji.Top = 4.65!
        Me.txtHoujinKoryo_Ji.Width = 1.0!
        '
        'txtHitsuyoTaisakuShikin_Ji
        '
        Me.txtHitsuyoTaisakuShikin_Ji.DataField = "HitsuyoTaisakuShikin_Ji"
        Me.txtHitsuyoTaisakuShikin_Ji.Height = 0.2!
        Me.txtHitsuyoTaisakuShikin_Ji.Left = 6.075!
        Me.txtHitsuyoTaisakuShikin_Ji.Name = "txtHitsuyoTaisakuShikin_Ji"
        Me.txtHitsuyoTaisakuShikin_Ji.OutputFormat = resources.GetString("txtHitsuyoTaisakuShikin_Ji.OutputFormat")
        Me.txtHitsuyoTaisakuShikin_Ji.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtHitsuyoTaisakuShikin_Ji.Text = "123,456,789"
        Me.txtHitsuyoTaisakuShikin_Ji.Top = 4.65!
        Me.txtHitsuyoTaisakuShikin_Ji.Width = 1.0!
        '
        'txtHitsuyoTaisakuShikin_U
        '
        Me.txtHitsuyoTaisakuShikin_U.DataField = "HitsuyoTaisakuShikin_U"
        Me.txtHitsuyoTaisakuShikin_U.Height = 0.2!
        Me.txtHitsuyoTaisakuShikin_U.Left = 6.076!
        Me.txtHitsuyoTaisakuShikin_U.Name = "txtHitsuyoTaisakuShikin_U"
        Me.txtHitsuyoTaisakuShikin_U.OutputFormat = resources.GetString("txtHitsuyoTaisakuShikin_U.OutputFormat")
        Me.txtHitsuyoTaisakuShikin_U.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtHitsuyoTaisakuShikin_U.Text = "123,456,789"
        Me.txtHitsuyoTaisakuShikin_U.Top = 3.22!
        Me.txtHitsuyoTaisakuShikin_U.Width = 1.0!
        '
        'txtHitsuyoTaisakuShikin_Ka
        '
        Me.txtHitsuyoTaisakuShikin_Ka.DataField = "HitsuyoTaisakuShikin_Ka"
        Me.txtHitsuyoTaisakuShikin_Ka.Height = 0.2!
        Me.txtHitsuyoTaisakuShikin_Ka.Left = 6.077!
        Me.txtHitsuyoTaisakuShikin_Ka.Name = "txtHitsuyoTaisakuShikin_Ka"
        Me.txtHitsuyoTaisakuShikin_Ka.OutputFormat = resources.GetString("txtHitsuyoTaisakuShikin_Ka.OutputFormat")
        Me.txtHitsuyoTaisakuShikin_Ka.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtHitsuyoTaisakuShikin_Ka.Text = "123,456,789"
        Me.txtHitsuyoTaisakuShikin_Ka.Top = 1.76!
        Me.txtHitsuyoTaisakuShikin_Ka.Width = 1.0!
        '
        'txtHoujinKoryo_Ka
        '
        Me.txtHoujinKoryo_Ka.DataField = "HoujinKoryo_Ka"
        Me.txtHoujinKoryo_Ka.Height = 0.2!
        Me.txtHoujinKoryo_Ka.Left = 1.681!
        Me.txtHoujinKoryo_Ka.Name = "txtHoujinKoryo_Ka"
        Me.txtHoujinKoryo_Ka.OutputFormat = resources.GetString("txtHoujinKoryo_Ka.OutputFormat")
        Me.txtHoujinKoryo_Ka.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 128"
        Me.txtHoujinKoryo_Ka.Text = "1.56倍"
        Me.txtHoujinKoryo_Ka.Top = 1.757!
        Me.txtHoujinKoryo_Ka.Width = 1.0!
        '
        'txtArariekiRitu_U
        '
        Me.txtArariekiRitu_U.DataField = "ArariekiRitu_U"
        Me.txtArariekiRitu_U.Height = 0.2!
        Me.txtArariekiRitu_U.Left = 1.68!
        Me.txtArariekiRitu_U.Name = "txtArariekiRitu_U"
        Me.txtArariekiRitu_U.OutputFormat = resources.GetString("txtArariekiRitu_U.OutputFormat")
        Me.txtArariekiRitu_U.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtArariekiRitu_U.Text = "60.0%"
        Me.txtArariekiRitu_U.Top = 3.22!
        Me.txtArariekiRitu_U.Width = 1.0!
        '
        'txtHitsuyoNensu_U
        '
        Me.txtHitsuyoNensu_U.DataField = "HitsuyoNensu_U"
        Me.txtHitsuyoNensu_U.Height = 0.2!
        Me.txtHitsuyoNensu_U.Left = 4.526!
        Me.txtHitsuyoNensu_U.Name = "txtHitsuyoNensu_U"
        Me.txtHitsuyoNensu_U.OutputFormat = resources.GetString("txtHitsuyoNensu_U.OutputFormat")
        Me.txtHitsuyoNensu_U.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtHitsuyoNensu_U.Text = "5年"
        Me.txtHitsuyoNensu_U.Top = 3.22!
        Me.txtHitsuyoNensu_U.Width = 1.0!
        '
        'txtGerakuWariai_U
        '
        Me.txtGerakuWariai_U.DataField = "GerakuWariai_U"
        Me.txtGerakuWariai_U.Height = 0.2!
        Me.txtGerakuWariai_U.Left = 3.106!
        Me.txtGerakuWariai_U.Name = "txtGerakuWariai_U"
        Me.txtGerakuWariai_U.OutputFormat = resources.GetString("txtGerakuWariai_U.OutputFormat")
        Me.txtGerakuWariai_U.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtGerakuWariai_U.Text = "30%"
        Me.txtGerakuWariai_U.Top = 3.22!
        Me.txtGerakuWariai_U.Width = 1.0!
        '
        'txtUriageDaka_U
        '
        Me.txtUriageDaka_U.DataField = "UriageDaka_U"
        Me.txtUriageDaka_U.Height = 0.2!
        Me.txtUriageDaka_U.Left = 0.26!
        Me.txtUriageDaka_U.Name = "txtUriageDaka_U"
        Me.txtUriageDaka_U.OutputFormat = resources.GetString("txtUriageDaka_U.OutputFormat")
        Me.txtUriageDaka_U.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtUriageDaka_U.Text = "123,456,789"
        Me.txtUriageDaka_U.Top = 3.22!
        Me.txtUriageDaka_U.Width = 1.0!
        '
        'txtKariireKin_Ka
        '
        Me.txtKariireKin_Ka.DataField = "KariireKin_Ka"
        Me.txtKariireKin_Ka.Height = 0.2!
        Me.txtKariireKin_Ka.Left = 0.26!
        Me.txtKariireKin_Ka.Name = "txtKariireKin_Ka"
        Me.txtKariireKin_Ka.OutputFormat = resources.GetString("txtKariireKin_Ka.OutputFormat")
        Me.txtKariireKin_Ka.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.txtKariireKin_Ka.Text = "-123,456,789"
        Me.txtKariireKin_Ka.Top = 1.757!
        Me.txtKariireKin_Ka.Width = 1.0!
        '
        'Label23
        '
        Me.Label23.Height = 0.26!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.485!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align" & _
            ": middle"
        Me.Label23.Text = "必要年数"
        Me.Label23.Top = 2.925!
        Me.Label23.Width = 1.07!
        '
        'Label11
        '
        Me.Label11.Height = 0.26!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.035!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: Silver; font-size: 8.25pt; font-weight: bold; text-align: cente" & _
            "r; vertical-align: middle; ddo-char-set: 128"
        Me.Label11.Text = "必要対策資金"
        Me.Label11.Top = 1.465!
        Me.Label11.Width = 1.07!
        '
        'Label1
        '
        Me.Label1.Height = 0.258!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Meiryo UI; font-size: 14.25pt; font-weight: bold; ddo-char-set: 128" & _
            ""
        Me.Label1.Text = "【事業継続保障対策シミュレーション】簡易式による算出"
        Me.Label1.Top = 0!
        Me.Label1.Width = 5.199!
        '
        'Label2
        '
        Me.Label2.Height = 0.146063!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.88!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: right"
        Me.Label2.Text = "出力日："
        Me.Label2.Top = 0.103937!
        Me.Label2.Width = 0.6085835!
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.1459154!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.489!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = ""
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.104!
        Me.lblSakuseibi.Width = 0.9185042!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New DataDynamics.ActiveReports.PaddingEx(5, 0, 0, 0)
        Me.Label3.Style = "background-color: #203764; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: left; vertical-align: middle"
        Me.Label3.Text = "「か」　借入金返済資金"
        Me.Label3.Top = 0.7410001!
        Me.Label3.Width = 7.127!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.128!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label10.Text = "千円"
        Me.Label10.Top = 1.757!
        Me.Label10.Width = 0.27!
        '
        'Label14
        '
        Me.Label14.Height = 0.26!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.645!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label14.Text = "法人税考慮"
        Me.Label14.Top = 1.465!
        Me.Label14.Width = 1.07!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.368!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label15.Text = "×"
        Me.Label15.Top = 1.757!
        Me.Label15.Width = 0.2!
        '
        'Label16
        '
        Me.Label16.Height = 0.26!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.065!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label16.Text = "下落割合"
        Me.Label16.Top = 2.925!
        Me.Label16.Width = 1.07!
        '
        'Label17
        '
        Me.Label17.Height = 0.26!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.225!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label17.Text = "売上高"
        Me.Label17.Top = 2.925!
        Me.Label17.Width = 1.07!
        '
        'Label18
        '
        Me.Label18.Height = 0.1979167!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0!
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New DataDynamics.ActiveReports.PaddingEx(5, 0, 0, 0)
        Me.Label18.Style = "background-color: #203764; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: left; vertical-align: bottom"
        Me.Label18.Text = "「う」　運転資金"
        Me.Label18.Top = 2.177!
        Me.Label18.Width = 7.127!
        '
        'Label24
        '
        Me.Label24.Height = 0.2!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.208!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label24.Text = "×"
        Me.Label24.Top = 3.216!
        Me.Label24.Width = 0.2!
        '
        'Label27
        '
        Me.Label27.Height = 0.2!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.127196!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label27.Text = "千円"
        Me.Label27.Top = 3.22681!
        Me.Label27.Width = 0.27!
        '
        'Label30
        '
        Me.Label30.Height = 0.26!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.645!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label30.Text = "粗利益率"
        Me.Label30.Top = 2.925!
        Me.Label30.Width = 1.07!
        '
        'Label31
        '
        Me.Label31.Height = 0.2!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.365!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label31.Text = "×"
        Me.Label31.Top = 3.216!
        Me.Label31.Width = 0.2!
        '
        'Label33
        '
        Me.Label33.Height = 0.26!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.295!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label33.Text = "持株比率"
        Me.Label33.Top = 4.345!
        Me.Label33.Width = 1.07!
        '
        'Label34
        '
        Me.Label34.Height = 0.26!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.225!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label34.Text = "自社株価格（概算）"
        Me.Label34.Top = 4.345!
        Me.Label34.Width = 1.33!
        '
        'Label35
        '
        Me.Label35.Height = 0.1979167!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0!
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New DataDynamics.ActiveReports.PaddingEx(5, 0, 0, 0)
        Me.Label35.Style = "background-color: #203764; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: left; vertical-align: bottom"
        Me.Label35.Text = "「じ」　自社株対策資金"
        Me.Label35.Top = 3.632!
        Me.Label35.Width = 7.127!
        '
        'Label43
        '
        Me.Label43.Height = 0.2!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 7.127!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label43.Text = "千円"
        Me.Label43.Top = 4.646!
        Me.Label43.Width = 0.27!
        '
        'Label46
        '
        Me.Label46.Height = 0.26!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 1.875!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label46.Text = "法人税考慮"
        Me.Label46.Top = 4.345!
        Me.Label46.Width = 1.07!
        '
        'Label47
        '
        Me.Label47.Height = 0.2!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.031!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label47.Text = "×"
        Me.Label47.Top = 4.646!
        Me.Label47.Width = 0.2!
        '
        'Label50
        '
        Me.Label50.Height = 0.26!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.225!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label50.Text = "最終報酬月額"
        Me.Label50.Top = 6.095!
        Me.Label50.Width = 1.07!
        '
        'Label51
        '
        Me.Label51.Height = 0.1979167!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0!
        Me.Label51.Name = "Label51"
        Me.Label51.Padding = New DataDynamics.ActiveReports.PaddingEx(5, 0, 0, 0)
        Me.Label51.Style = "background-color: #203764; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: left; vertical-align: middle"
        Me.Label51.Text = "「そ」　相続対策資金"
        Me.Label51.Top = 5.37!
        Me.Label51.Width = 7.127!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.258!
        Me.Line1.Width = 7.468898!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.468898!
        Me.Line1.Y1 = 0.258!
        Me.Line1.Y2 = 0.258!
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 1.26!
        Me.txtDisclaimer.Left = 0!
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 1, 0, 0)
        Me.txtDisclaimer.Style = "font-size: 8.25pt; text-align: left; vertical-align: top; ddo-char-set: 1"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー２行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー３行目" & Global. _
            Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー４行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー５行目"
        Me.txtDisclaimer.Top = 9.104!
        Me.txtDisclaimer.Width = 7.086618!
        '
        'Label70
        '
        Me.Label70.Height = 0.198!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-size: 9pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label70.Text = "財務情報から表示される科目別の実績は、財務情報の最新年（単年）の数値を使用しています。"
        Me.Label70.Top = 0.414!
        Me.Label70.Width = 6.58!
        '
        'Label73
        '
        Me.Label73.Height = 0.428!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label73.Text = "金融機関等からの借入金があると、返済が滞ると残された後継者やその家族に返済義務が降り" & _
            "かかります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "突然残された多額の借金で後継者たちが悩まないように、借入金残高や期間にあわ" & _
            "せた保障を確保します。 "
        Me.Label73.Top = 0.969!
        Me.Label73.Width = 6.58!
        '
        'Label6
        '
        Me.Label6.Height = 0.428!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label6.Text = "経営者が亡くなった後も、後継者が会社を安定して経営するための運転資金が必要となり" & _
            "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "従業員の給与や取引先への支払いなど、会社の経営が滞らないように、運転資金を" & _
            "準備しておきましょう。 "
        Me.Label6.Top = 2.405!
        Me.Label6.Width = 6.58!
        '
        'Label7
        '
        Me.Label7.Height = 0.26!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.035!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Silver; font-size: 8.25pt; font-weight: bold; text-align: cente" & _
            "r; vertical-align: middle; ddo-char-set: 128"
        Me.Label7.Text = "必要対策資金"
        Me.Label7.Top = 2.925!
        Me.Label7.Width = 1.07!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.788!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "×"
        Me.Label8.Top = 3.216!
        Me.Label8.Width = 0.2!
        '
        'Label9
        '
        Me.Label9.Height = 0.428!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.980232E-08!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label9.Text = "経営権を保持するためには、2/3以上の株を確保する必要があります。そのために、" & _
            "後継者は分散している自社株を買い戻したり、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相続した自社株への相続税の支払いのため" & _
            "に、資金が必要となります。"
        Me.Label9.Top = 3.86!
        Me.Label9.Width = 6.58!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.613!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label12.Text = "×"
        Me.Label12.Top = 4.646!
        Me.Label12.Width = 0.2!
        '
        'txtMotiKabuHiritu_Ji
        '
        Me.txtMotiKabuHiritu_Ji.DataField = "MotiKabuHiritu_Ji"
        Me.txtMotiKabuHiritu_Ji.Height = 0.2!
        Me.txtMotiKabuHiritu_Ji.Left = 3.329!
        Me.txtMotiKabuHiritu_Ji.Name = "txtMotiKabuHiritu_Ji"
        Me.txtMotiKabuHiritu_Ji.OutputFormat = resources.GetString("txtMotiKabuHiritu_Ji.OutputFormat")
        Me.txtMotiKabuHiritu_Ji.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtMotiKabuHiritu_Ji.Text = "30.0%"
        Me.txtMotiKabuHiritu_Ji.Top = 4.65!
        Me.txtMotiKabuHiritu_Ji.Width = 1.0!
        '
        'Label13
        '
        Me.Label13.Height = 0.26!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.035!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: Silver; font-size: 8.25pt; font-weight: bold; text-align: cente" & _
            "r; vertical-align: middle; ddo-char-set: 128"
        Me.Label13.Text = "必要対策資金"
        Me.Label13.Top = 4.345!
        Me.Label13.Width = 1.07!
        '
        'Label19
        '
        Me.Label19.Height = 0.428!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.043081E-07!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label19.Text = "多くの中小企業の後継者や遺族には、相続税が課税されます。 また、後継者とそれ" & _
            "以外の家族が相続した資産に差があると、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "遺産相続で争うケースもあります。後継者や家" & _
            "族に不満を残さないための資金準備が必要です"
        Me.Label19.Top = 5.598007!
        Me.Label19.Width = 6.58!
        '
        'Label20
        '
        Me.Label20.Height = 0.218!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.980232E-08!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 9pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label20.Text = "※上記数値は「自社株概算評価額」のシミュレーションを実施した結果が表示されます。"
        Me.Label20.Top = 5.004!
        Me.Label20.Width = 6.854!
        '
        'txtHitsuyoTaisakuShikin_So
        '
        Me.txtHitsuyoTaisakuShikin_So.DataField = "HitsuyoTaisakuShikin_So"
        Me.txtHitsuyoTaisakuShikin_So.Height = 0.2!
        Me.txtHitsuyoTaisakuShikin_So.Left = 6.075001!
        Me.txtHitsuyoTaisakuShikin_So.Name = "txtHitsuyoTaisakuShikin_So"
        Me.txtHitsuyoTaisakuShikin_So.OutputFormat = resources.GetString("txtHitsuyoTaisakuShikin_So.OutputFormat")
        Me.txtHitsuyoTaisakuShikin_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtHitsuyoTaisakuShikin_So.Text = "123,456,789"
        Me.txtHitsuyoTaisakuShikin_So.Top = 6.395!
        Me.txtHitsuyoTaisakuShikin_So.Width = 1.0!
        '
        'Label21
        '
        Me.Label21.Height = 0.2!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 7.138!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "千円"
        Me.Label21.Top = 6.395!
        Me.Label21.Width = 0.27!
        '
        'Label22
        '
        Me.Label22.Height = 0.26!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 6.035!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: Silver; font-size: 8.25pt; font-weight: bold; text-align: cente" & _
            "r; vertical-align: middle; ddo-char-set: 128"
        Me.Label22.Text = "必要対策資金"
        Me.Label22.Top = 6.095!
        Me.Label22.Width = 1.07!
        '
        'Label26
        '
        Me.Label26.Height = 0.2!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.363!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label26.Text = "×"
        Me.Label26.Top = 6.395!
        Me.Label26.Width = 0.2!
        '
        'txtYakuinZaininNensu_So
        '
        Me.txtYakuinZaininNensu_So.DataField = "YakuinZaininNensu_So"
        Me.txtYakuinZaininNensu_So.Height = 0.1979167!
        Me.txtYakuinZaininNensu_So.Left = 1.671!
        Me.txtYakuinZaininNensu_So.Name = "txtYakuinZaininNensu_So"
        Me.txtYakuinZaininNensu_So.OutputFormat = resources.GetString("txtYakuinZaininNensu_So.OutputFormat")
        Me.txtYakuinZaininNensu_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtYakuinZaininNensu_So.Text = "10"
        Me.txtYakuinZaininNensu_So.Top = 6.395!
        Me.txtYakuinZaininNensu_So.Width = 1.0!
        '
        'Label28
        '
        Me.Label28.Height = 0.26!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.055!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label28.Text = "功績倍率"
        Me.Label28.Top = 6.095!
        Me.Label28.Width = 1.07!
        '
        'Label32
        '
        Me.Label32.Height = 0.26!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 1.635!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label32.Text = "役員在任年数"
        Me.Label32.Top = 6.095!
        Me.Label32.Width = 1.07!
        '
        'Label36
        '
        Me.Label36.Height = 0.2!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 2.776!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label36.Text = "×"
        Me.Label36.Top = 6.395!
        Me.Label36.Width = 0.2!
        '
        'txtKousekiRate_So
        '
        Me.txtKousekiRate_So.DataField = "KousekiRate_So"
        Me.txtKousekiRate_So.Height = 0.2!
        Me.txtKousekiRate_So.Left = 3.084!
        Me.txtKousekiRate_So.Name = "txtKousekiRate_So"
        Me.txtKousekiRate_So.OutputFormat = resources.GetString("txtKousekiRate_So.OutputFormat")
        Me.txtKousekiRate_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.txtKousekiRate_So.Text = "2.12"
        Me.txtKousekiRate_So.Top = 6.395!
        Me.txtKousekiRate_So.Width = 1.0!
        '
        'Label29
        '
        Me.Label29.Height = 0.218!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.043081E-07!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 9pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label29.Text = "※上記数値は「役員退職金対策」のシミュレーションを実施した代表者の結果が表示さ" & _
            "れます。"
        Me.Label29.Top = 6.761007!
        Me.Label29.Width = 6.854!
        '
        'Label37
        '
        Me.Label37.Height = 0.1979167!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.1600001!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "background-color: #ED7D31; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: center; vertical-align: middle"
        Me.Label37.Text = "業務上死亡の場合"
        Me.Label37.Top = 7.066008!
        Me.Label37.Width = 2.22!
        '
        'txtLastHoshuTsukigaku_Shibo1_So
        '
        Me.txtLastHoshuTsukigaku_Shibo1_So.DataField = "LastHoshuTsukigaku_Shibo1_So"
        Me.txtLastHoshuTsukigaku_Shibo1_So.Height = 0.2!
        Me.txtLastHoshuTsukigaku_Shibo1_So.Left = 0.5030001!
        Me.txtLastHoshuTsukigaku_Shibo1_So.Name = "txtLastHoshuTsukigaku_Shibo1_So"
        Me.txtLastHoshuTsukigaku_Shibo1_So.OutputFormat = resources.GetString("txtLastHoshuTsukigaku_Shibo1_So.OutputFormat")
        Me.txtLastHoshuTsukigaku_Shibo1_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtLastHoshuTsukigaku_Shibo1_So.Text = "123,456,789"
        Me.txtLastHoshuTsukigaku_Shibo1_So.Top = 7.644007!
        Me.txtLastHoshuTsukigaku_Shibo1_So.Width = 1.0!
        '
        'Label38
        '
        Me.Label38.Height = 0.26!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.465!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label38.Text = "最終報酬月額"
        Me.Label38.Top = 7.345!
        Me.Label38.Width = 1.07!
        '
        'Label39
        '
        Me.Label39.Height = 0.2!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.606!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label39.Text = "×"
        Me.Label39.Top = 7.644007!
        Me.Label39.Width = 0.2!
        '
        'Label40
        '
        Me.Label40.Height = 0.218!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 1.043081E-07!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 9pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label40.Text = "※役員死亡退職金、弔慰金を後継者が受取り、代償分割などの資金に充てることを想定" & _
            "しています。"
        Me.Label40.Top = 8.020016!
        Me.Label40.Width = 6.854!
        '
        'Label41
        '
        Me.Label41.Height = 0.2!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 1.801!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.Label41.Text = "３６か月"
        Me.Label41.Top = 7.644008!
        Me.Label41.Width = 0.5519999!
        '
        'txtHitsuyoTaisakuShikin_Shibo_So
        '
        Me.txtHitsuyoTaisakuShikin_Shibo_So.DataField = "HitsuyoTaisakuShikin_Shibo_So"
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Height = 0.2!
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Left = 6.075!
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Name = "txtHitsuyoTaisakuShikin_Shibo_So"
        Me.txtHitsuyoTaisakuShikin_Shibo_So.OutputFormat = resources.GetString("txtHitsuyoTaisakuShikin_Shibo_So.OutputFormat")
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Text = "123,456,789"
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Top = 7.644007!
        Me.txtHitsuyoTaisakuShikin_Shibo_So.Width = 1.0!
        '
        'Label42
        '
        Me.Label42.Height = 0.2!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 7.138!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label42.Text = "千円"
        Me.Label42.Top = 7.644007!
        Me.Label42.Width = 0.27!
        '
        'Label44
        '
        Me.Label44.Height = 0.26!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 6.035!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "background-color: Silver; font-size: 8.25pt; font-weight: bold; text-align: cente" & _
            "r; vertical-align: middle; ddo-char-set: 128"
        Me.Label44.Text = "必要対策資金"
        Me.Label44.Top = 7.345!
        Me.Label44.Width = 1.07!
        '
        'Label48
        '
        Me.Label48.Height = 0.1979167!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 2.812!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: #ED7D31; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: center; vertical-align: middle"
        Me.Label48.Text = "業務外の死亡の場合"
        Me.Label48.Top = 7.066008!
        Me.Label48.Width = 2.22!
        '
        'txtLastHoshuTsukigaku_Shibo2_So
        '
        Me.txtLastHoshuTsukigaku_Shibo2_So.DataField = "LastHoshuTsukigaku_Shibo2_So"
        Me.txtLastHoshuTsukigaku_Shibo2_So.Height = 0.2!
        Me.txtLastHoshuTsukigaku_Shibo2_So.Left = 3.155!
        Me.txtLastHoshuTsukigaku_Shibo2_So.Name = "txtLastHoshuTsukigaku_Shibo2_So"
        Me.txtLastHoshuTsukigaku_Shibo2_So.OutputFormat = resources.GetString("txtLastHoshuTsukigaku_Shibo2_So.OutputFormat")
        Me.txtLastHoshuTsukigaku_Shibo2_So.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtLastHoshuTsukigaku_Shibo2_So.Text = "123,456,789"
        Me.txtLastHoshuTsukigaku_Shibo2_So.Top = 7.644007!
        Me.txtLastHoshuTsukigaku_Shibo2_So.Width = 1.0!
        '
        'Label49
        '
        Me.Label49.Height = 0.26!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.115!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align: " & _
            "middle"
        Me.Label49.Text = "最終報酬月額"
        Me.Label49.Top = 7.345!
        Me.Label49.Width = 1.07!
        '
        'Label52
        '
        Me.Label52.Height = 0.2!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4.258!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label52.Text = "×"
        Me.Label52.Top = 7.644007!
        Me.Label52.Width = 0.2!
        '
        'Label53
        '
        Me.Label53.Height = 0.2!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.463!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.Label53.Text = "６か月"
        Me.Label53.Top = 7.644008!
        Me.Label53.Width = 0.5519999!
        '
        'Label54
        '
        Me.Label54.Height = 0.1149995!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.043081E-07!
        Me.Label54.Name = "Label54"
        Me.Label54.Padding = New DataDynamics.ActiveReports.PaddingEx(5, 0, 0, 0)
        Me.Label54.Style = "background-color: #ED7D31; color: White; font-size: 9.75pt; font-weight: bold; te" & _
            "xt-align: left; vertical-align: middle"
        Me.Label54.Text = ""
        Me.Label54.Top = 8.317007!
        Me.Label54.Width = 7.127!
        '
        'txtHitsuyoTaisakuShikin_Goukei
        '
        Me.txtHitsuyoTaisakuShikin_Goukei.DataField = "HitsuyoTaisakuShikin_Goukei"
        Me.txtHitsuyoTaisakuShikin_Goukei.Height = 0.2!
        Me.txtHitsuyoTaisakuShikin_Goukei.Left = 6.075!
        Me.txtHitsuyoTaisakuShikin_Goukei.Name = "txtHitsuyoTaisakuShikin_Goukei"
        Me.txtHitsuyoTaisakuShikin_Goukei.OutputFormat = resources.GetString("txtHitsuyoTaisakuShikin_Goukei.OutputFormat")
        Me.txtHitsuyoTaisakuShikin_Goukei.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.txtHitsuyoTaisakuShikin_Goukei.Text = "123,456,789"
        Me.txtHitsuyoTaisakuShikin_Goukei.Top = 8.584007!
        Me.txtHitsuyoTaisakuShikin_Goukei.Width = 1.0!
        '
        'Label55
        '
        Me.Label55.Height = 0.2!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 7.138!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label55.Text = "千円"
        Me.Label55.Top = 8.584007!
        Me.Label55.Width = 0.27!
        '
        'Label56
        '
        Me.Label56.Height = 0.2799995!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.905!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "background-color: Silver; font-size: 8.25pt; font-weight: bold; text-align: cente" & _
            "r; vertical-align: middle; ddo-char-set: 128"
        Me.Label56.Text = "必要対策資金合計"
        Me.Label56.Top = 8.545!
        Me.Label56.Width = 1.08!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.225!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.725!
        Me.Line4.Width = 1.07!
        Me.Line4.X1 = 0.225!
        Me.Line4.X2 = 1.295!
        Me.Line4.Y1 = 1.725!
        Me.Line4.Y2 = 1.725!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 1.64!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.725!
        Me.Line2.Width = 1.082!
        Me.Line2.X1 = 1.64!
        Me.Line2.X2 = 2.722!
        Me.Line2.Y1 = 1.725!
        Me.Line2.Y2 = 1.725!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 6.035!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.725!
        Me.Line3.Width = 1.07!
        Me.Line3.X1 = 6.035!
        Me.Line3.X2 = 7.105!
        Me.Line3.Y1 = 1.725!
        Me.Line3.Y2 = 1.725!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.225!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.185!
        Me.Line5.Width = 1.07!
        Me.Line5.X1 = 0.225!
        Me.Line5.X2 = 1.295!
        Me.Line5.Y1 = 3.185!
        Me.Line5.Y2 = 3.185!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 1.645!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.185!
        Me.Line6.Width = 1.07!
        Me.Line6.X1 = 1.645!
        Me.Line6.X2 = 2.715!
        Me.Line6.Y1 = 3.185!
        Me.Line6.Y2 = 3.185!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 3.065!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.185!
        Me.Line7.Width = 1.07!
        Me.Line7.X1 = 3.065!
        Me.Line7.X2 = 4.135!
        Me.Line7.Y1 = 3.185!
        Me.Line7.Y2 = 3.185!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 4.485!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.185!
        Me.Line8.Width = 1.07!
        Me.Line8.X1 = 4.485!
        Me.Line8.X2 = 5.555!
        Me.Line8.Y1 = 3.185!
        Me.Line8.Y2 = 3.185!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 6.035001!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.185!
        Me.Line9.Width = 1.069999!
        Me.Line9.X1 = 6.035001!
        Me.Line9.X2 = 7.105!
        Me.Line9.Y1 = 3.185!
        Me.Line9.Y2 = 3.185!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.225!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 4.605!
        Me.Line10.Width = 1.33!
        Me.Line10.X1 = 0.225!
        Me.Line10.X2 = 1.555!
        Me.Line10.Y1 = 4.605!
        Me.Line10.Y2 = 4.605!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 1.875!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 4.605!
        Me.Line11.Width = 1.07!
        Me.Line11.X1 = 1.875!
        Me.Line11.X2 = 2.945!
        Me.Line11.Y1 = 4.605!
        Me.Line11.Y2 = 4.605!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 3.295!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 4.605!
        Me.Line12.Width = 1.07!
        Me.Line12.X1 = 3.295!
        Me.Line12.X2 = 4.365!
        Me.Line12.Y1 = 4.605!
        Me.Line12.Y2 = 4.605!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 6.035!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.605!
        Me.Line13.Width = 1.07!
        Me.Line13.X1 = 6.035!
        Me.Line13.X2 = 7.105!
        Me.Line13.Y1 = 4.605!
        Me.Line13.Y2 = 4.605!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.225!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 6.355!
        Me.Line14.Width = 1.07!
        Me.Line14.X1 = 0.225!
        Me.Line14.X2 = 1.295!
        Me.Line14.Y1 = 6.355!
        Me.Line14.Y2 = 6.355!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 1.635!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 6.355!
        Me.Line15.Width = 1.07!
        Me.Line15.X1 = 1.635!
        Me.Line15.X2 = 2.705!
        Me.Line15.Y1 = 6.355!
        Me.Line15.Y2 = 6.355!
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 3.055!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 6.355!
        Me.Line16.Width = 1.07!
        Me.Line16.X1 = 3.055!
        Me.Line16.X2 = 4.125!
        Me.Line16.Y1 = 6.355!
        Me.Line16.Y2 = 6.355!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 6.035001!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 6.355!
        Me.Line17.Width = 1.069999!
        Me.Line17.X1 = 6.035001!
        Me.Line17.X2 = 7.105!
        Me.Line17.Y1 = 6.355!
        Me.Line17.Y2 = 6.355!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.465!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 7.605!
        Me.Line18.Width = 1.07!
        Me.Line18.X1 = 0.465!
        Me.Line18.X2 = 1.535!
        Me.Line18.Y1 = 7.605!
        Me.Line18.Y2 = 7.605!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 3.115!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 7.605!
        Me.Line19.Width = 1.07!
        Me.Line19.X1 = 3.115!
        Me.Line19.X2 = 4.185!
        Me.Line19.Y1 = 7.605!
        Me.Line19.Y2 = 7.605!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 6.035!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 7.605!
        Me.Line20.Width = 1.07!
        Me.Line20.X1 = 6.035!
        Me.Line20.X2 = 7.105!
        Me.Line20.Y1 = 7.605!
        Me.Line20.Y2 = 7.605!
        '
        'Line21
        '
        Me.Line21.Height = 0.2849998!
        Me.Line21.Left = 5.985!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 8.545!
        Me.Line21.Width = 0!
        Me.Line21.X1 = 5.985!
        Me.Line21.X2 = 5.985!
        Me.Line21.Y1 = 8.545!
        Me.Line21.Y2 = 8.83!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.54!
        Me.Shape3.Left = 6.03!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 1.46!
        Me.Shape3.Width = 1.08!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.54!
        Me.Shape4.Left = 1.64!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 1.46!
        Me.Shape4.Width = 1.08!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.5400001!
        Me.Shape1.Left = 0.22!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 1.46!
        Me.Shape1.Width = 1.08!
        '
        'Shape8
        '
        Me.Shape8.Height = 0.54!
        Me.Shape8.Left = 6.03!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 2.92!
        Me.Shape8.Width = 1.08!
        '
        'Shape7
        '
        Me.Shape7.Height = 0.54!
        Me.Shape7.Left = 4.48!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 9.999999!
        Me.Shape7.Top = 2.92!
        Me.Shape7.Width = 1.08!
        '
        'Shape6
        '
        Me.Shape6.Height = 0.54!
        Me.Shape6.Left = 3.06!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 2.92!
        Me.Shape6.Width = 1.08!
        '
        'Shape9
        '
        Me.Shape9.Height = 0.54!
        Me.Shape9.Left = 1.64!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = 9.999999!
        Me.Shape9.Top = 2.92!
        Me.Shape9.Width = 1.08!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.54!
        Me.Shape5.Left = 0.22!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 2.92!
        Me.Shape5.Width = 1.08!
        '
        'Shape15
        '
        Me.Shape15.Height = 0.54!
        Me.Shape15.Left = 6.03!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = 9.999999!
        Me.Shape15.Top = 4.34!
        Me.Shape15.Width = 1.08!
        '
        'Shape14
        '
        Me.Shape14.Height = 0.54!
        Me.Shape14.Left = 3.29!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = 9.999999!
        Me.Shape14.Top = 4.34!
        Me.Shape14.Width = 1.08!
        '
        'Shape16
        '
        Me.Shape16.Height = 0.54!
        Me.Shape16.Left = 1.87!
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = 9.999999!
        Me.Shape16.Top = 4.34!
        Me.Shape16.Width = 1.08!
        '
        'Shape13
        '
        Me.Shape13.Height = 0.54!
        Me.Shape13.Left = 0.22!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = 9.999999!
        Me.Shape13.Top = 4.34!
        Me.Shape13.Width = 1.34!
        '
        'Shape10
        '
        Me.Shape10.Height = 0.54!
        Me.Shape10.Left = 0.2200001!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = 9.999999!
        Me.Shape10.Top = 6.09!
        Me.Shape10.Width = 1.08!
        '
        'Shape32
        '
        Me.Shape32.Height = 0.54!
        Me.Shape32.Left = 1.63!
        Me.Shape32.Name = "Shape32"
        Me.Shape32.RoundingRadius = 9.999999!
        Me.Shape32.Top = 6.09!
        Me.Shape32.Width = 1.08!
        '
        'Shape20
        '
        Me.Shape20.Height = 0.54!
        Me.Shape20.Left = 3.05!
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = 9.999999!
        Me.Shape20.Top = 6.09!
        Me.Shape20.Width = 1.08!
        '
        'Shape38
        '
        Me.Shape38.Height = 0.54!
        Me.Shape38.Left = 3.11!
        Me.Shape38.Name = "Shape38"
        Me.Shape38.RoundingRadius = 9.999999!
        Me.Shape38.Top = 7.34!
        Me.Shape38.Width = 1.08!
        '
        'Shape34
        '
        Me.Shape34.Height = 0.54!
        Me.Shape34.Left = 0.46!
        Me.Shape34.Name = "Shape34"
        Me.Shape34.RoundingRadius = 9.999999!
        Me.Shape34.Top = 7.34!
        Me.Shape34.Width = 1.08!
        '
        'Shape39
        '
        Me.Shape39.Height = 0.29!
        Me.Shape39.Left = 4.9!
        Me.Shape39.Name = "Shape39"
        Me.Shape39.RoundingRadius = 9.999999!
        Me.Shape39.Top = 8.54!
        Me.Shape39.Width = 2.217!
        '
        'Shape35
        '
        Me.Shape35.Height = 0.54!
        Me.Shape35.Left = 6.03!
        Me.Shape35.Name = "Shape35"
        Me.Shape35.RoundingRadius = 9.999999!
        Me.Shape35.Top = 7.34!
        Me.Shape35.Width = 1.08!
        '
        'Shape17
        '
        Me.Shape17.Height = 0.54!
        Me.Shape17.Left = 6.03!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = 9.999999!
        Me.Shape17.Top = 6.09!
        Me.Shape17.Width = 1.08!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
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
        Me.txtPage.Height = 0.197!
        Me.txtPage.Left = 3.346!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 0.033!
        Me.txtPage.Width = 0.591!
        '
        'txtChui
        '
        Me.txtChui.Height = 0.1968504!
        Me.txtChui.Left = 5.347!
        Me.txtChui.MultiLine = False
        Me.txtChui.Name = "txtChui"
        Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
        Me.txtChui.Top = 0!
        Me.txtChui.Width = 1.923551!
        '
        'lblIdFooter
        '
        Me.lblIdFooter.Height = 0.1968504!
        Me.lblIdFooter.HyperLink = Nothing
        Me.lblIdFooter.Left = 5.347!
        Me.lblIdFooter.Name = "lblIdFooter"
        Me.lblIdFooter.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.lblIdFooter.Text = "NN-S20/02601"
        Me.lblIdFooter.Top = 0.197!
        Me.lblIdFooter.Width = 1.924!
        '
        'rptJigyoKanisiki02
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
        Me.PageSettings.Margins.Bottom = 0.39!
        Me.PageSettings.Margins.Left = 0.47!
        Me.PageSettings.Margins.Right = 0.2!
        Me.PageSettings.Margins.Top = 0.39!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.468898!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Bl" & _
                    "ack; font-size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 128", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 128", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastHoshuTsukigaku_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaKabuKakaku_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoujinKoryo_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoTaisakuShikin_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoTaisakuShikin_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoTaisakuShikin_Ka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoujinKoryo_Ka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArariekiRitu_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoNensu_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGerakuWariai_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageDaka_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin_Ka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMotiKabuHiritu_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoTaisakuShikin_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinZaininNensu_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKousekiRate_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastHoshuTsukigaku_Shibo1_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoTaisakuShikin_Shibo_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastHoshuTsukigaku_Shibo2_So, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoTaisakuShikin_Goukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents txtKariireKin_Ka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtHitsuyoTaisakuShikin_Ka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents txtHoujinKoryo_Ka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape4 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents txtHitsuyoNensu_U As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape7 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents txtGerakuWariai_U As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents txtUriageDaka_U As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape6 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents txtHitsuyoTaisakuShikin_U As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape8 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents txtArariekiRitu_U As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape9 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents txtJishaKabuKakaku_Ji As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape13 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label35 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape14 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtHitsuyoTaisakuShikin_Ji As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape15 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label43 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents txtHoujinKoryo_Ji As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape16 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents txtLastHoshuTsukigaku_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape10 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label70 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents txtMotiKabuHiritu_Ji As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape17 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtHitsuyoTaisakuShikin_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape20 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape32 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtYakuinZaininNensu_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents txtKousekiRate_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape34 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtLastHoshuTsukigaku_Shibo1_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape35 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtHitsuyoTaisakuShikin_Shibo_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape38 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtLastHoshuTsukigaku_Shibo2_So As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape39 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtHitsuyoTaisakuShikin_Goukei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label
End Class
