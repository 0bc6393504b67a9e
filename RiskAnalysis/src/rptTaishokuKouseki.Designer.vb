Partial Public Class rptTaishokuKouseki
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptTaishokuKouseki))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.txtLastYakushokuNm = New DataDynamics.ActiveReports.TextBox()
        Me.txtZaininKikan = New DataDynamics.ActiveReports.TextBox()
        Me.txtYakushokuNm = New DataDynamics.ActiveReports.TextBox()
        Me.txtNenrei = New DataDynamics.ActiveReports.TextBox()
        Me.txtYakuinNml = New DataDynamics.ActiveReports.TextBox()
        Me.txtNo = New DataDynamics.ActiveReports.TextBox()
        Me.txtLastHoshuTsukigaku = New DataDynamics.ActiveReports.TextBox()
        Me.lblLastHoshuTsukigaku = New DataDynamics.ActiveReports.Label()
        Me.txtTaishokuKin = New DataDynamics.ActiveReports.TextBox()
        Me.txtKoroKasanKin = New DataDynamics.ActiveReports.TextBox()
        Me.lblTaishokuKin = New DataDynamics.ActiveReports.Label()
        Me.lblKoroKasanKin = New DataDynamics.ActiveReports.Label()
        Me.txtTaishokuKoroKin = New DataDynamics.ActiveReports.TextBox()
        Me.lblTaishokuKoroKin = New DataDynamics.ActiveReports.Label()
        Me.lblChoiKinGyomuChu = New DataDynamics.ActiveReports.Label()
        Me.txtChoiKinGyomuChu = New DataDynamics.ActiveReports.TextBox()
        Me.Line8 = New DataDynamics.ActiveReports.Line()
        Me.Line9 = New DataDynamics.ActiveReports.Line()
        Me.Line10 = New DataDynamics.ActiveReports.Line()
        Me.Line11 = New DataDynamics.ActiveReports.Line()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox()
        Me.Label57 = New DataDynamics.ActiveReports.Label()
        Me.Label40 = New DataDynamics.ActiveReports.Label()
        Me.Label41 = New DataDynamics.ActiveReports.Label()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Label43 = New DataDynamics.ActiveReports.Label()
        Me.Label44 = New DataDynamics.ActiveReports.Label()
        Me.Label45 = New DataDynamics.ActiveReports.Label()
        Me.Label46 = New DataDynamics.ActiveReports.Label()
        Me.Label47 = New DataDynamics.ActiveReports.Label()
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.Label49 = New DataDynamics.ActiveReports.Label()
        Me.Label50 = New DataDynamics.ActiveReports.Label()
        Me.Label51 = New DataDynamics.ActiveReports.Label()
        Me.Label52 = New DataDynamics.ActiveReports.Label()
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox43 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox52 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox53 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox54 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox55 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox56 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox57 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox58 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox59 = New DataDynamics.ActiveReports.TextBox()
        Me.TextBox60 = New DataDynamics.ActiveReports.TextBox()
        Me.Label53 = New DataDynamics.ActiveReports.Label()
        Me.Label54 = New DataDynamics.ActiveReports.Label()
        Me.Label56 = New DataDynamics.ActiveReports.Label()
        Me.Line23 = New DataDynamics.ActiveReports.Line()
        Me.Line24 = New DataDynamics.ActiveReports.Line()
        Me.Line25 = New DataDynamics.ActiveReports.Line()
        Me.Line26 = New DataDynamics.ActiveReports.Line()
        Me.Line27 = New DataDynamics.ActiveReports.Line()
        Me.Line28 = New DataDynamics.ActiveReports.Line()
        Me.Line29 = New DataDynamics.ActiveReports.Line()
        Me.Line30 = New DataDynamics.ActiveReports.Line()
        Me.Line31 = New DataDynamics.ActiveReports.Line()
        Me.Line32 = New DataDynamics.ActiveReports.Line()
        Me.Line33 = New DataDynamics.ActiveReports.Line()
        Me.Line34 = New DataDynamics.ActiveReports.Line()
        Me.Line35 = New DataDynamics.ActiveReports.Line()
        Me.Line36 = New DataDynamics.ActiveReports.Line()
        Me.Line37 = New DataDynamics.ActiveReports.Line()
        Me.Line38 = New DataDynamics.ActiveReports.Line()
        Me.Line39 = New DataDynamics.ActiveReports.Line()
        Me.Line40 = New DataDynamics.ActiveReports.Line()
        Me.Line41 = New DataDynamics.ActiveReports.Line()
        Me.Line42 = New DataDynamics.ActiveReports.Line()
        Me.Line43 = New DataDynamics.ActiveReports.Line()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        Me.Shape2 = New DataDynamics.ActiveReports.Shape()
        Me.Label55 = New DataDynamics.ActiveReports.Label()
        Me.Shape3 = New DataDynamics.ActiveReports.Shape()
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.Label10 = New DataDynamics.ActiveReports.Label()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.CrossSectionLine1 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.Line2 = New DataDynamics.ActiveReports.Line()
        Me.CrossSectionLine2 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.Line4 = New DataDynamics.ActiveReports.Line()
        Me.CrossSectionLine3 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine4 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.Line5 = New DataDynamics.ActiveReports.Line()
        Me.CrossSectionLine5 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine6 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine7 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine8 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine9 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine10 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine11 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.Line6 = New DataDynamics.ActiveReports.Line()
        Me.Line7 = New DataDynamics.ActiveReports.Line()
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter()
        Me.txtTotalTaishokuKin = New DataDynamics.ActiveReports.TextBox()
        Me.txtTotalKoroKasanKin = New DataDynamics.ActiveReports.TextBox()
        Me.txtTotalTaishokuKoroKin = New DataDynamics.ActiveReports.TextBox()
        Me.txtTotalChoiKinGyomuChu = New DataDynamics.ActiveReports.TextBox()
        Me.Label21 = New DataDynamics.ActiveReports.Label()
        Me.Label22 = New DataDynamics.ActiveReports.Label()
        Me.Label23 = New DataDynamics.ActiveReports.Label()
        Me.Label24 = New DataDynamics.ActiveReports.Label()
        Me.Label25 = New DataDynamics.ActiveReports.Label()
        Me.Label26 = New DataDynamics.ActiveReports.Label()
        Me.Label27 = New DataDynamics.ActiveReports.Label()
        Me.Label28 = New DataDynamics.ActiveReports.Label()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.Label68 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.Label58 = New DataDynamics.ActiveReports.Label()
        Me.subRptYakushokuSettei = New DataDynamics.ActiveReports.SubReport()
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
        Me.Shape4 = New DataDynamics.ActiveReports.Shape()
        Me.Shape5 = New DataDynamics.ActiveReports.Shape()
        Me.Shape6 = New DataDynamics.ActiveReports.Shape()
        Me.Shape7 = New DataDynamics.ActiveReports.Shape()
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastYakushokuNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaininKikan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakushokuNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastHoshuTsukigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLastHoshuTsukigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaishokuKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoroKasanKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTaishokuKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKoroKasanKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaishokuKoroKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTaishokuKoroKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChoiKinGyomuChu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoiKinGyomuChu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTaishokuKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKoroKasanKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTaishokuKoroKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalChoiKinGyomuChu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblSakuseibi, Me.Label2, Me.Line1, Me.Label1})
        Me.PageHeader.Height = 0.353!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.157!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.419!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "font-size: 8.25pt"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.093!
        Me.lblSakuseibi.Width = 1.024!
        '
        'Label2
        '
        Me.Label2.Height = 0.157!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.906!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.25pt; text-align: right"
        Me.Label2.Text = "出力日："
        Me.Label2.Top = 0.093!
        Me.Label2.Width = 0.5129989!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.28!
        Me.Line1.Width = 7.468896!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.468896!
        Me.Line1.Y1 = 0.28!
        Me.Line1.Y2 = 0.28!
        '
        'Label1
        '
        Me.Label1.Height = 0.238!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Meiryo UI; font-size: 14.25pt; font-weight: bold"
        Me.Label1.Text = "【役員退職金対策シミュレーション】功績倍率方式による算出"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 5.345!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtLastYakushokuNm, Me.txtZaininKikan, Me.txtYakushokuNm, Me.txtNenrei, Me.txtYakuinNml, Me.txtNo, Me.txtLastHoshuTsukigaku, Me.lblLastHoshuTsukigaku, Me.txtTaishokuKin, Me.txtKoroKasanKin, Me.lblTaishokuKin, Me.lblKoroKasanKin, Me.txtTaishokuKoroKin, Me.lblTaishokuKoroKin, Me.lblChoiKinGyomuChu, Me.txtChoiKinGyomuChu, Me.Line8, Me.Line9, Me.Line10, Me.Line11})
        Me.Detail.Height = 0.396!
        Me.Detail.Name = "Detail"
        '
        'txtLastYakushokuNm
        '
        Me.txtLastYakushokuNm.DataField = "LastYakushokuNm"
        Me.txtLastYakushokuNm.Height = 0.1979167!
        Me.txtLastYakushokuNm.Left = 2.274394!
        Me.txtLastYakushokuNm.MultiLine = False
        Me.txtLastYakushokuNm.Name = "txtLastYakushokuNm"
        Me.txtLastYakushokuNm.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtLastYakushokuNm.Text = "代表取締役会長"
        Me.txtLastYakushokuNm.Top = 0.0!
        Me.txtLastYakushokuNm.Width = 0.938189!
        '
        'txtZaininKikan
        '
        Me.txtZaininKikan.DataField = "ZaininKikan"
        Me.txtZaininKikan.Height = 0.1979167!
        Me.txtZaininKikan.Left = 2.274394!
        Me.txtZaininKikan.MultiLine = False
        Me.txtZaininKikan.Name = "txtZaininKikan"
        Me.txtZaininKikan.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtZaininKikan.Text = "40年間"
        Me.txtZaininKikan.Top = 0.1980315!
        Me.txtZaininKikan.Width = 0.938189!
        '
        'txtYakushokuNm
        '
        Me.txtYakushokuNm.DataField = "YakushokuNm"
        Me.txtYakushokuNm.Height = 0.396063!
        Me.txtYakushokuNm.Left = 1.396457!
        Me.txtYakushokuNm.MultiLine = False
        Me.txtYakushokuNm.Name = "txtYakushokuNm"
        Me.txtYakushokuNm.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtYakushokuNm.Text = "代表取締役社長"
        Me.txtYakushokuNm.Top = 0.0!
        Me.txtYakushokuNm.Width = 0.8715431!
        '
        'txtNenrei
        '
        Me.txtNenrei.DataField = "Nenrei"
        Me.txtNenrei.Height = 0.396063!
        Me.txtNenrei.Left = 1.044095!
        Me.txtNenrei.MultiLine = False
        Me.txtNenrei.Name = "txtNenrei"
        Me.txtNenrei.Style = "font-size: 6.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.txtNenrei.Text = "62歳"
        Me.txtNenrei.Top = 0.0!
        Me.txtNenrei.Width = 0.3523623!
        '
        'txtYakuinNml
        '
        Me.txtYakuinNml.CanGrow = False
        Me.txtYakuinNml.DataField = "YakuinNml"
        Me.txtYakuinNml.Height = 0.396063!
        Me.txtYakuinNml.Left = 0.1980315!
        Me.txtYakuinNml.Name = "txtYakuinNml"
        Me.txtYakuinNml.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.txtYakuinNml.Text = "ＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷ"
        Me.txtYakuinNml.Top = 0.0!
        Me.txtYakuinNml.Width = 0.846063!
        '
        'txtNo
        '
        Me.txtNo.DataField = "YakuinRenBan"
        Me.txtNo.Height = 0.396063!
        Me.txtNo.Left = 0.0!
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Style = "font-family: Meiryo UI; font-size: 8.25pt; text-align: center; vertical-align: " &
    "middle"
        Me.txtNo.Text = "1"
        Me.txtNo.Top = 0.0!
        Me.txtNo.Width = 0.1944882!
        '
        'txtLastHoshuTsukigaku
        '
        Me.txtLastHoshuTsukigaku.DataField = "LastHoshuTsukigaku"
        Me.txtLastHoshuTsukigaku.Height = 0.396063!
        Me.txtLastHoshuTsukigaku.Left = 3.203!
        Me.txtLastHoshuTsukigaku.MultiLine = False
        Me.txtLastHoshuTsukigaku.Name = "txtLastHoshuTsukigaku"
        Me.txtLastHoshuTsukigaku.OutputFormat = resources.GetString("txtLastHoshuTsukigaku.OutputFormat")
        Me.txtLastHoshuTsukigaku.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtLastHoshuTsukigaku.Style = "font-family: Meiryo UI; font-size: 6.75pt; text-align: right; vertical-align: mi" &
    "ddle; ddo-char-set: 128"
        Me.txtLastHoshuTsukigaku.Text = "999,999,999"
        Me.txtLastHoshuTsukigaku.Top = 0.0!
        Me.txtLastHoshuTsukigaku.Width = 0.6760001!
        '
        'lblLastHoshuTsukigaku
        '
        Me.lblLastHoshuTsukigaku.Height = 0.396!
        Me.lblLastHoshuTsukigaku.HyperLink = Nothing
        Me.lblLastHoshuTsukigaku.Left = 3.869!
        Me.lblLastHoshuTsukigaku.MultiLine = False
        Me.lblLastHoshuTsukigaku.Name = "lblLastHoshuTsukigaku"
        Me.lblLastHoshuTsukigaku.Style = "font-size: 6.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.lblLastHoshuTsukigaku.Text = "千円"
        Me.lblLastHoshuTsukigaku.Top = 0.0!
        Me.lblLastHoshuTsukigaku.Width = 0.2610005!
        '
        'txtTaishokuKin
        '
        Me.txtTaishokuKin.DataField = "TaishokuKin"
        Me.txtTaishokuKin.Height = 0.1979167!
        Me.txtTaishokuKin.Left = 4.132!
        Me.txtTaishokuKin.MultiLine = False
        Me.txtTaishokuKin.Name = "txtTaishokuKin"
        Me.txtTaishokuKin.OutputFormat = resources.GetString("txtTaishokuKin.OutputFormat")
        Me.txtTaishokuKin.Style = "color: Tomato; font-family: Meiryo UI; font-size: 6.75pt; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 128"
        Me.txtTaishokuKin.Text = "999,999,999"
        Me.txtTaishokuKin.Top = 0.00000001490116!
        Me.txtTaishokuKin.Width = 0.7257402!
        '
        'txtKoroKasanKin
        '
        Me.txtKoroKasanKin.DataField = "KoroKasanKin"
        Me.txtKoroKasanKin.Height = 0.1979167!
        Me.txtKoroKasanKin.Left = 4.132!
        Me.txtKoroKasanKin.MultiLine = False
        Me.txtKoroKasanKin.Name = "txtKoroKasanKin"
        Me.txtKoroKasanKin.OutputFormat = resources.GetString("txtKoroKasanKin.OutputFormat")
        Me.txtKoroKasanKin.Style = "color: Tomato; font-family: Meiryo UI; font-size: 6.75pt; text-align: right; ver" &
    "tical-align: middle; ddo-char-set: 128"
        Me.txtKoroKasanKin.Text = "999,999,999"
        Me.txtKoroKasanKin.Top = 0.198!
        Me.txtKoroKasanKin.Width = 0.7247398!
        '
        'lblTaishokuKin
        '
        Me.lblTaishokuKin.Height = 0.1980315!
        Me.lblTaishokuKin.HyperLink = Nothing
        Me.lblTaishokuKin.Left = 4.866!
        Me.lblTaishokuKin.MultiLine = False
        Me.lblTaishokuKin.Name = "lblTaishokuKin"
        Me.lblTaishokuKin.Style = "color: Tomato; font-size: 6.75pt; text-align: left; vertical-align: middle; ddo-" &
    "char-set: 128"
        Me.lblTaishokuKin.Text = "千円"
        Me.lblTaishokuKin.Top = 0.0!
        Me.lblTaishokuKin.Width = 0.2820001!
        '
        'lblKoroKasanKin
        '
        Me.lblKoroKasanKin.Height = 0.1980315!
        Me.lblKoroKasanKin.HyperLink = Nothing
        Me.lblKoroKasanKin.Left = 4.866!
        Me.lblKoroKasanKin.MultiLine = False
        Me.lblKoroKasanKin.Name = "lblKoroKasanKin"
        Me.lblKoroKasanKin.Style = "color: Tomato; font-size: 6.75pt; text-align: left; vertical-align: middle; ddo-" &
    "char-set: 128"
        Me.lblKoroKasanKin.Text = "千円"
        Me.lblKoroKasanKin.Top = 0.1980315!
        Me.lblKoroKasanKin.Width = 0.2820001!
        '
        'txtTaishokuKoroKin
        '
        Me.txtTaishokuKoroKin.DataField = "TaishokuKoroKin"
        Me.txtTaishokuKoroKin.Height = 0.396063!
        Me.txtTaishokuKoroKin.Left = 5.15!
        Me.txtTaishokuKoroKin.MultiLine = False
        Me.txtTaishokuKoroKin.Name = "txtTaishokuKoroKin"
        Me.txtTaishokuKoroKin.OutputFormat = resources.GetString("txtTaishokuKoroKin.OutputFormat")
        Me.txtTaishokuKoroKin.Style = "color: Tomato; font-family: Meiryo UI; font-size: 8.25pt; font-weight: bold; tex" &
    "t-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtTaishokuKoroKin.Text = "999,999,999"
        Me.txtTaishokuKoroKin.Top = 0.0!
        Me.txtTaishokuKoroKin.Width = 0.871!
        '
        'lblTaishokuKoroKin
        '
        Me.lblTaishokuKoroKin.Height = 0.386!
        Me.lblTaishokuKoroKin.HyperLink = Nothing
        Me.lblTaishokuKoroKin.Left = 6.019!
        Me.lblTaishokuKoroKin.MultiLine = False
        Me.lblTaishokuKoroKin.Name = "lblTaishokuKoroKin"
        Me.lblTaishokuKoroKin.Style = "color: Tomato; font-size: 8.25pt; font-weight: bold; text-align: left; vertical-" &
    "align: middle"
        Me.lblTaishokuKoroKin.Text = "千円"
        Me.lblTaishokuKoroKin.Top = 0.01!
        Me.lblTaishokuKoroKin.Width = 0.2919999!
        '
        'lblChoiKinGyomuChu
        '
        Me.lblChoiKinGyomuChu.Height = 0.396!
        Me.lblChoiKinGyomuChu.HyperLink = Nothing
        Me.lblChoiKinGyomuChu.Left = 7.16!
        Me.lblChoiKinGyomuChu.MultiLine = False
        Me.lblChoiKinGyomuChu.Name = "lblChoiKinGyomuChu"
        Me.lblChoiKinGyomuChu.Style = "font-size: 6.75pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.lblChoiKinGyomuChu.Text = "千円"
        Me.lblChoiKinGyomuChu.Top = 0.0!
        Me.lblChoiKinGyomuChu.Width = 0.2819996!
        '
        'txtChoiKinGyomuChu
        '
        Me.txtChoiKinGyomuChu.DataField = "ChoiKinGyomuChu"
        Me.txtChoiKinGyomuChu.Height = 0.396063!
        Me.txtChoiKinGyomuChu.Left = 6.449!
        Me.txtChoiKinGyomuChu.MultiLine = False
        Me.txtChoiKinGyomuChu.Name = "txtChoiKinGyomuChu"
        Me.txtChoiKinGyomuChu.OutputFormat = resources.GetString("txtChoiKinGyomuChu.OutputFormat")
        Me.txtChoiKinGyomuChu.Style = "font-family: Meiryo UI; font-size: 6.75pt; text-align: right; vertical-align: mi" &
    "ddle; white-space: nowrap; ddo-char-set: 128"
        Me.txtChoiKinGyomuChu.Text = "999,999,999"
        Me.txtChoiKinGyomuChu.Top = 0.0!
        Me.txtChoiKinGyomuChu.Width = 0.7110004!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 2.274!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.1980315!
        Me.Line8.Width = 0.9385822!
        Me.Line8.X1 = 2.274!
        Me.Line8.X2 = 3.212582!
        Me.Line8.Y1 = 0.1980315!
        Me.Line8.Y2 = 0.1980315!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 4.132!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.198!
        Me.Line9.Width = 1.021!
        Me.Line9.X1 = 4.132!
        Me.Line9.X2 = 5.153!
        Me.Line9.Y1 = 0.198!
        Me.Line9.Y2 = 0.198!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.0!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.396063!
        Me.Line10.Width = 6.311!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 6.311!
        Me.Line10.Y1 = 0.396063!
        Me.Line10.Y2 = 0.396063!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 6.442!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.396063!
        Me.Line11.Width = 0.986742!
        Me.Line11.X1 = 6.442!
        Me.Line11.X2 = 7.428742!
        Me.Line11.Y1 = 0.396063!
        Me.Line11.Y2 = 0.396063!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox45, Me.Label57, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.Label53, Me.Label54, Me.Label56, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line42, Me.Line43, Me.txtPage, Me.txtChui, Me.Shape2, Me.Label55, Me.Shape3, Me.lblIdFooter})
        Me.PageFooter.Height = 3.315!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.1874016!
        Me.TextBox45.Left = 5.761418!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox45.Text = "2.21倍"
        Me.TextBox45.Top = 1.372442!
        Me.TextBox45.Width = 0.5519688!
        '
        'Label57
        '
        Me.Label57.Height = 0.1979167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.365!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 8.25pt; font-weight: normal; text-align: right; vertical-align: botto" &
    "m"
        Me.Label57.Text = ""
        Me.Label57.Top = 0.385!
        Me.Label57.Width = 1.657!
        '
        'Label40
        '
        Me.Label40.Height = 0.2708662!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.0!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "background-color: Gray; color: White; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center; vertical-align: middle"
        Me.Label40.Text = "参考データ"
        Me.Label40.Top = 0.0!
        Me.Label40.Width = 7.448031!
        '
        'Label41
        '
        Me.Label41.Height = 0.1979167!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.0!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label41.Text = "①役員退職金の平均支給額"
        Me.Label41.Top = 0.3834646!
        Me.Label41.Width = 2.052!
        '
        'Label42
        '
        Me.Label42.Height = 0.1979167!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.638583!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 9.75pt; font-weight: bold; vertical-align: middle"
        Me.Label42.Text = "②功績倍率の平均値"
        Me.Label42.Top = 0.3834646!
        Me.Label42.Width = 1.927165!
        '
        'Label43
        '
        Me.Label43.Height = 0.5940945!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.9480315!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label43.Text = "支給額"
        Me.Label43.Top = 0.5814961!
        Me.Label43.Width = 0.7685041!
        '
        'Label44
        '
        Me.Label44.Height = 0.5940945!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 1.716536!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label44.Text = "退職時の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年齢"
        Me.Label44.Top = 0.5814961!
        Me.Label44.Width = 0.7685038!
        '
        'Label45
        '
        Me.Label45.Height = 0.5940945!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.474803!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label45.Text = "役員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "在任年数"
        Me.Label45.Top = 0.5814961!
        Me.Label45.Width = 0.7787403!
        '
        'Label46
        '
        Me.Label46.Height = 0.5940945!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.252362!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label46.Text = "最終" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "報酬月額"
        Me.Label46.Top = 0.5814961!
        Me.Label46.Width = 0.7685038!
        '
        'Label47
        '
        Me.Label47.Height = 0.5940945!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.0!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label47.Text = ""
        Me.Label47.Top = 0.5814961!
        Me.Label47.Width = 0.9480315!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1874016!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox1.Text = "会長"
        Me.TextBox1.Top = 1.185827!
        Me.TextBox1.Width = 0.9480315!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1874016!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox2.Text = "社長"
        Me.TextBox2.Top = 1.373228!
        Me.TextBox2.Width = 0.9480313!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.1874016!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox3.Text = "専務"
        Me.TextBox3.Top = 1.56063!
        Me.TextBox3.Width = 0.9480313!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.1874016!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox4.Text = "常務"
        Me.TextBox4.Top = 1.748032!
        Me.TextBox4.Width = 0.9480313!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.1874016!
        Me.TextBox5.Left = 0.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox5.Text = "取締役"
        Me.TextBox5.Top = 1.93504!
        Me.TextBox5.Width = 0.9480313!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.1874016!
        Me.TextBox6.Left = 0.9480315!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox6.Text = "約5,120万円"
        Me.TextBox6.Top = 1.18622!
        Me.TextBox6.Width = 0.7582678!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1874016!
        Me.TextBox7.Left = 0.9480315!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox7.Text = "約4,172万円"
        Me.TextBox7.Top = 1.373622!
        Me.TextBox7.Width = 0.7582678!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.1874016!
        Me.TextBox8.Left = 0.9480315!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox8.Text = "約2,429万円"
        Me.TextBox8.Top = 1.561023!
        Me.TextBox8.Width = 0.7582678!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.1874016!
        Me.TextBox9.Left = 0.9480315!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox9.Text = "約1,519万円"
        Me.TextBox9.Top = 1.748425!
        Me.TextBox9.Width = 0.7582678!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.1874016!
        Me.TextBox10.Left = 0.9480315!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox10.Text = "約1,141万円"
        Me.TextBox10.Top = 1.935433!
        Me.TextBox10.Width = 0.7582678!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.1874016!
        Me.TextBox11.Left = 1.716536!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox11.Text = "71.7歳"
        Me.TextBox11.Top = 1.186613!
        Me.TextBox11.Width = 0.7582681!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.1874016!
        Me.TextBox12.Left = 1.716536!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox12.Text = "64.0歳"
        Me.TextBox12.Top = 1.374016!
        Me.TextBox12.Width = 0.7582681!
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.1874016!
        Me.TextBox13.Left = 1.716536!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox13.Text = "63.6歳"
        Me.TextBox13.Top = 1.561417!
        Me.TextBox13.Width = 0.7582681!
        '
        'TextBox14
        '
        Me.TextBox14.Height = 0.1874016!
        Me.TextBox14.Left = 1.716536!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox14.Text = "62.7歳"
        Me.TextBox14.Top = 1.748818!
        Me.TextBox14.Width = 0.7582681!
        '
        'TextBox15
        '
        Me.TextBox15.Height = 0.1874016!
        Me.TextBox15.Left = 1.716536!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox15.Text = "63.1歳"
        Me.TextBox15.Top = 1.935827!
        Me.TextBox15.Width = 0.7582681!
        '
        'TextBox16
        '
        Me.TextBox16.Height = 0.1874016!
        Me.TextBox16.Left = 2.485039!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox16.Text = "36.5年"
        Me.TextBox16.Top = 1.187008!
        Me.TextBox16.Width = 0.7582681!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.1874016!
        Me.TextBox17.Left = 2.485039!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox17.Text = "17.9年"
        Me.TextBox17.Top = 1.374411!
        Me.TextBox17.Width = 0.7582681!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.1874016!
        Me.TextBox18.Left = 2.485039!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox18.Text = "17.0年"
        Me.TextBox18.Top = 1.561812!
        Me.TextBox18.Width = 0.7582681!
        '
        'TextBox19
        '
        Me.TextBox19.Height = 0.1874016!
        Me.TextBox19.Left = 2.485039!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox19.Text = "12.0年"
        Me.TextBox19.Top = 1.749213!
        Me.TextBox19.Width = 0.7582681!
        '
        'TextBox20
        '
        Me.TextBox20.Height = 0.1874016!
        Me.TextBox20.Left = 2.485039!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox20.Text = "13.2年"
        Me.TextBox20.Top = 1.936222!
        Me.TextBox20.Width = 0.7582681!
        '
        'TextBox21
        '
        Me.TextBox21.Height = 0.1874016!
        Me.TextBox21.Left = 3.262599!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox21.Text = "100.3万円"
        Me.TextBox21.Top = 1.185432!
        Me.TextBox21.Width = 0.7582681!
        '
        'TextBox22
        '
        Me.TextBox22.Height = 0.1874016!
        Me.TextBox22.Left = 3.262599!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox22.Text = "128.5万円"
        Me.TextBox22.Top = 1.372835!
        Me.TextBox22.Width = 0.7582681!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1874016!
        Me.TextBox23.Left = 3.262599!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox23.Text = "103.3万円"
        Me.TextBox23.Top = 1.560236!
        Me.TextBox23.Width = 0.7582681!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1874016!
        Me.TextBox24.Left = 3.262599!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox24.Text = "86.6万円"
        Me.TextBox24.Top = 1.747637!
        Me.TextBox24.Width = 0.7582681!
        '
        'TextBox25
        '
        Me.TextBox25.Height = 0.1874016!
        Me.TextBox25.Left = 3.262599!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox25.Text = "75.6万円"
        Me.TextBox25.Top = 1.934646!
        Me.TextBox25.Width = 0.7582681!
        '
        'Label48
        '
        Me.Label48.Height = 0.5940945!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.638583!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label48.Text = ""
        Me.Label48.Top = 0.5811024!
        Me.Label48.Width = 0.5614173!
        '
        'Label49
        '
        Me.Label49.Height = 0.5940944!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 5.2!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label49.Text = "集計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "会社数"
        Me.Label49.Top = 0.5826772!
        Me.Label49.Width = 0.5614178!
        '
        'Label50
        '
        Me.Label50.Height = 0.3976377!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 5.761418!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label50.Text = "全体"
        Me.Label50.Top = 0.7791339!
        Me.Label50.Width = 0.5614171!
        '
        'Label51
        '
        Me.Label51.Height = 0.3960629!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 6.322835!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label51.Text = "従業員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50名以下"
        Me.Label51.Top = 0.7791339!
        Me.Label51.Width = 0.5614176!
        '
        'Label52
        '
        Me.Label52.Height = 0.3960629!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 6.87756!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label52.Text = "従業員" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50名超"
        Me.Label52.Top = 0.7791339!
        Me.Label52.Width = 0.5614171!
        '
        'TextBox26
        '
        Me.TextBox26.Height = 0.1874016!
        Me.TextBox26.Left = 4.637795!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox26.Text = "会長"
        Me.TextBox26.Top = 1.187008!
        Me.TextBox26.Width = 0.5519688!
        '
        'TextBox27
        '
        Me.TextBox27.Height = 0.1874016!
        Me.TextBox27.Left = 4.637795!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox27.Text = "社長"
        Me.TextBox27.Top = 1.374409!
        Me.TextBox27.Width = 0.5519688!
        '
        'TextBox28
        '
        Me.TextBox28.Height = 0.1874016!
        Me.TextBox28.Left = 4.637795!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox28.Text = "副社長"
        Me.TextBox28.Top = 1.561811!
        Me.TextBox28.Width = 0.5519688!
        '
        'TextBox29
        '
        Me.TextBox29.Height = 0.1874016!
        Me.TextBox29.Left = 4.637795!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox29.Text = "専務"
        Me.TextBox29.Top = 1.749213!
        Me.TextBox29.Width = 0.5519688!
        '
        'TextBox30
        '
        Me.TextBox30.Height = 0.1874016!
        Me.TextBox30.Left = 4.637795!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox30.Text = "常務"
        Me.TextBox30.Top = 1.936614!
        Me.TextBox30.Width = 0.5519688!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.1874016!
        Me.TextBox31.Left = 4.637795!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox31.Text = "取締役"
        Me.TextBox31.Top = 2.124016!
        Me.TextBox31.Width = 0.5519688!
        '
        'TextBox32
        '
        Me.TextBox32.Height = 0.1874016!
        Me.TextBox32.Left = 4.637795!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox32.Text = "監査役"
        Me.TextBox32.Top = 2.311418!
        Me.TextBox32.Width = 0.5519688!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.1874016!
        Me.TextBox33.Left = 5.199213!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox33.Text = "39社"
        Me.TextBox33.Top = 2.311417!
        Me.TextBox33.Width = 0.5519688!
        '
        'TextBox34
        '
        Me.TextBox34.Height = 0.1874016!
        Me.TextBox34.Left = 5.199213!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox34.Text = "64社"
        Me.TextBox34.Top = 2.124016!
        Me.TextBox34.Width = 0.5519688!
        '
        'TextBox35
        '
        Me.TextBox35.Height = 0.1874016!
        Me.TextBox35.Left = 5.199213!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox35.Text = "61社"
        Me.TextBox35.Top = 1.936614!
        Me.TextBox35.Width = 0.5519688!
        '
        'TextBox36
        '
        Me.TextBox36.Height = 0.1874016!
        Me.TextBox36.Left = 5.199213!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox36.Text = "62社"
        Me.TextBox36.Top = 1.749212!
        Me.TextBox36.Width = 0.5519688!
        '
        'TextBox37
        '
        Me.TextBox37.Height = 0.1874016!
        Me.TextBox37.Left = 5.199213!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox37.Text = "41社"
        Me.TextBox37.Top = 1.561811!
        Me.TextBox37.Width = 0.5519688!
        '
        'TextBox38
        '
        Me.TextBox38.Height = 0.1874016!
        Me.TextBox38.Left = 5.199213!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox38.Text = "71社"
        Me.TextBox38.Top = 1.374409!
        Me.TextBox38.Width = 0.5519688!
        '
        'TextBox39
        '
        Me.TextBox39.Height = 0.1874016!
        Me.TextBox39.Left = 5.199213!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox39.Text = "52社"
        Me.TextBox39.Top = 1.187007!
        Me.TextBox39.Width = 0.5519688!
        '
        'TextBox40
        '
        Me.TextBox40.Height = 0.1874016!
        Me.TextBox40.Left = 5.761418!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox40.Text = "1.28倍"
        Me.TextBox40.Top = 2.309449!
        Me.TextBox40.Width = 0.5519688!
        '
        'TextBox41
        '
        Me.TextBox41.Height = 0.1874016!
        Me.TextBox41.Left = 5.761418!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox41.Text = "1.37倍"
        Me.TextBox41.Top = 2.122048!
        Me.TextBox41.Width = 0.5519688!
        '
        'TextBox42
        '
        Me.TextBox42.Height = 0.1874016!
        Me.TextBox42.Left = 5.761418!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox42.Text = "1.59倍"
        Me.TextBox42.Top = 1.934646!
        Me.TextBox42.Width = 0.5519688!
        '
        'TextBox43
        '
        Me.TextBox43.Height = 0.1874016!
        Me.TextBox43.Left = 5.761418!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox43.Text = "1.80倍" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox43.Top = 1.747244!
        Me.TextBox43.Width = 0.5519688!
        '
        'TextBox44
        '
        Me.TextBox44.Height = 0.1874016!
        Me.TextBox44.Left = 5.761418!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox44.Text = "1.81倍" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox44.Top = 1.559843!
        Me.TextBox44.Width = 0.5519688!
        '
        'TextBox46
        '
        Me.TextBox46.Height = 0.1874016!
        Me.TextBox46.Left = 5.761418!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox46.Text = "2.12倍"
        Me.TextBox46.Top = 1.185039!
        Me.TextBox46.Width = 0.5519688!
        '
        'TextBox47
        '
        Me.TextBox47.Height = 0.1874016!
        Me.TextBox47.Left = 6.325591!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox47.Text = "1.48倍"
        Me.TextBox47.Top = 2.311417!
        Me.TextBox47.Width = 0.5519688!
        '
        'TextBox48
        '
        Me.TextBox48.Height = 0.1874016!
        Me.TextBox48.Left = 6.325591!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox48.Text = "1.37倍"
        Me.TextBox48.Top = 2.124016!
        Me.TextBox48.Width = 0.5519688!
        '
        'TextBox49
        '
        Me.TextBox49.Height = 0.1874016!
        Me.TextBox49.Left = 6.325591!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox49.Text = "1.69倍"
        Me.TextBox49.Top = 1.936614!
        Me.TextBox49.Width = 0.5519688!
        '
        'TextBox50
        '
        Me.TextBox50.Height = 0.1874016!
        Me.TextBox50.Left = 6.325591!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox50.Text = "1.92倍"
        Me.TextBox50.Top = 1.749212!
        Me.TextBox50.Width = 0.5519688!
        '
        'TextBox51
        '
        Me.TextBox51.Height = 0.1874016!
        Me.TextBox51.Left = 6.325591!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox51.Text = "2.02倍"
        Me.TextBox51.Top = 1.561811!
        Me.TextBox51.Width = 0.5519688!
        '
        'TextBox52
        '
        Me.TextBox52.Height = 0.1874016!
        Me.TextBox52.Left = 6.325591!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox52.Text = "2.29倍"
        Me.TextBox52.Top = 1.37441!
        Me.TextBox52.Width = 0.5519688!
        '
        'TextBox53
        '
        Me.TextBox53.Height = 0.1874016!
        Me.TextBox53.Left = 6.325591!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox53.Text = "2.26倍"
        Me.TextBox53.Top = 1.187007!
        Me.TextBox53.Width = 0.5519688!
        '
        'TextBox54
        '
        Me.TextBox54.Height = 0.1874016!
        Me.TextBox54.Left = 6.874016!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox54.Text = "1.19倍"
        Me.TextBox54.Top = 2.309449!
        Me.TextBox54.Width = 0.5519688!
        '
        'TextBox55
        '
        Me.TextBox55.Height = 0.1874016!
        Me.TextBox55.Left = 6.874016!
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox55.Text = "1.29倍"
        Me.TextBox55.Top = 2.122048!
        Me.TextBox55.Width = 0.5519688!
        '
        'TextBox56
        '
        Me.TextBox56.Height = 0.1874016!
        Me.TextBox56.Left = 6.874016!
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox56.Text = "1.51倍"
        Me.TextBox56.Top = 1.934646!
        Me.TextBox56.Width = 0.5519688!
        '
        'TextBox57
        '
        Me.TextBox57.Height = 0.1874016!
        Me.TextBox57.Left = 6.874016!
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox57.Text = "2.00倍"
        Me.TextBox57.Top = 1.747244!
        Me.TextBox57.Width = 0.5519688!
        '
        'TextBox58
        '
        Me.TextBox58.Height = 0.1874016!
        Me.TextBox58.Left = 6.874016!
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox58.Text = "1.75倍"
        Me.TextBox58.Top = 1.559843!
        Me.TextBox58.Width = 0.5519688!
        '
        'TextBox59
        '
        Me.TextBox59.Height = 0.1874016!
        Me.TextBox59.Left = 6.874016!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox59.Text = "2.13倍"
        Me.TextBox59.Top = 1.372442!
        Me.TextBox59.Width = 0.5519688!
        '
        'TextBox60
        '
        Me.TextBox60.Height = 0.1874016!
        Me.TextBox60.Left = 6.874016!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.TextBox60.Text = "1.98倍"
        Me.TextBox60.Top = 1.185039!
        Me.TextBox60.Width = 0.5519688!
        '
        'Label53
        '
        Me.Label53.Height = 0.1964568!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 5.761418!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" &
    " middle"
        Me.Label53.Text = "平均値"
        Me.Label53.Top = 0.5826771!
        Me.Label53.Width = 1.674803!
        '
        'Label54
        '
        Me.Label54.Height = 0.1562997!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.0!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 8.25pt; text-align: left; vertical-align: top"
        Me.Label54.Text = "※万円未満は切り捨てて表示しています。"
        Me.Label54.Top = 2.144882!
        Me.Label54.Width = 2.354725!
        '
        'Label56
        '
        Me.Label56.Height = 0.1562997!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.0!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 8.25pt; text-align: left; vertical-align: top"
        Me.Label56.Text = "  （2012年9月調査「役員報酬・賞与・退職金、従業員退職金、各種手当、慶弔見舞金 " &
    "中小企業の「支給相場」完全データ」より）"
        Me.Label56.Top = 2.675591!
        Me.Label56.Width = 7.438979!
        '
        'Line23
        '
        Me.Line23.Height = 1.519292!
        Me.Line23.Left = 0.9480315!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.5826774!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 0.9480315!
        Me.Line23.X2 = 0.9480315!
        Me.Line23.Y1 = 2.101969!
        Me.Line23.Y2 = 0.5826774!
        '
        'Line24
        '
        Me.Line24.Height = 1.519292!
        Me.Line24.Left = 1.716536!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.5826774!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 1.716536!
        Me.Line24.X2 = 1.716536!
        Me.Line24.Y1 = 2.101969!
        Me.Line24.Y2 = 0.5826774!
        '
        'Line25
        '
        Me.Line25.Height = 1.519292!
        Me.Line25.Left = 2.485039!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 0.5826774!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 2.485039!
        Me.Line25.X2 = 2.485039!
        Me.Line25.Y1 = 2.101969!
        Me.Line25.Y2 = 0.5826774!
        '
        'Line26
        '
        Me.Line26.Height = 1.519292!
        Me.Line26.Left = 3.253544!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 0.5826774!
        Me.Line26.Width = 0.0!
        Me.Line26.X1 = 3.253544!
        Me.Line26.X2 = 3.253544!
        Me.Line26.Y1 = 2.101969!
        Me.Line26.Y2 = 0.5826774!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 0.0!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 1.176772!
        Me.Line27.Width = 4.019685!
        Me.Line27.X1 = 4.019685!
        Me.Line27.X2 = 0.0!
        Me.Line27.Y1 = 1.176772!
        Me.Line27.Y2 = 1.176772!
        '
        'Line28
        '
        Me.Line28.Height = 0.0!
        Me.Line28.Left = 0.0!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 1.364173!
        Me.Line28.Width = 4.019686!
        Me.Line28.X1 = 4.019686!
        Me.Line28.X2 = 0.0!
        Me.Line28.Y1 = 1.364173!
        Me.Line28.Y2 = 1.364173!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 0.0!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 1.551575!
        Me.Line29.Width = 4.019686!
        Me.Line29.X1 = 4.019686!
        Me.Line29.X2 = 0.0!
        Me.Line29.Y1 = 1.551575!
        Me.Line29.Y2 = 1.551575!
        '
        'Line30
        '
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 0.0!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 1.738976!
        Me.Line30.Width = 4.019686!
        Me.Line30.X1 = 4.019686!
        Me.Line30.X2 = 0.0!
        Me.Line30.Y1 = 1.738976!
        Me.Line30.Y2 = 1.738976!
        '
        'Line31
        '
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 0.0!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 1.926378!
        Me.Line31.Width = 4.019686!
        Me.Line31.X1 = 4.019686!
        Me.Line31.X2 = 0.0!
        Me.Line31.Y1 = 1.926378!
        Me.Line31.Y2 = 1.926378!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 5.759843!
        Me.Line32.LineWeight = 2.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 0.7791339!
        Me.Line32.Width = 1.67559!
        Me.Line32.X1 = 7.435433!
        Me.Line32.X2 = 5.759843!
        Me.Line32.Y1 = 0.7791339!
        Me.Line32.Y2 = 0.7791339!
        '
        'Line33
        '
        Me.Line33.Height = 1.908267!
        Me.Line33.Left = 5.2!
        Me.Line33.LineWeight = 2.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 0.5811026!
        Me.Line33.Width = 0.0!
        Me.Line33.X1 = 5.2!
        Me.Line33.X2 = 5.2!
        Me.Line33.Y1 = 2.48937!
        Me.Line33.Y2 = 0.5811026!
        '
        'Line34
        '
        Me.Line34.Height = 1.908267!
        Me.Line34.Left = 5.761418!
        Me.Line34.LineWeight = 2.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 0.5826776!
        Me.Line34.Width = 0.0!
        Me.Line34.X1 = 5.761418!
        Me.Line34.X2 = 5.761418!
        Me.Line34.Y1 = 2.490945!
        Me.Line34.Y2 = 0.5826776!
        '
        'Line35
        '
        Me.Line35.Height = 1.713779!
        Me.Line35.Left = 6.315355!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 0.7791339!
        Me.Line35.Width = 0.0!
        Me.Line35.X1 = 6.315355!
        Me.Line35.X2 = 6.315355!
        Me.Line35.Y1 = 2.492913!
        Me.Line35.Y2 = 0.7791339!
        '
        'Line36
        '
        Me.Line36.Height = 1.713779!
        Me.Line36.Left = 6.884253!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 0.7791339!
        Me.Line36.Width = 0.0!
        Me.Line36.X1 = 6.884253!
        Me.Line36.X2 = 6.884253!
        Me.Line36.Y1 = 2.492913!
        Me.Line36.Y2 = 0.7791339!
        '
        'Line37
        '
        Me.Line37.Height = 0.0!
        Me.Line37.Left = 4.634646!
        Me.Line37.LineWeight = 2.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 1.176772!
        Me.Line37.Width = 2.801575!
        Me.Line37.X1 = 7.436221!
        Me.Line37.X2 = 4.634646!
        Me.Line37.Y1 = 1.176772!
        Me.Line37.Y2 = 1.176772!
        '
        'Line38
        '
        Me.Line38.Height = 0.0!
        Me.Line38.Left = 4.634646!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 1.362205!
        Me.Line38.Width = 2.791339!
        Me.Line38.X1 = 7.425985!
        Me.Line38.X2 = 4.634646!
        Me.Line38.Y1 = 1.362205!
        Me.Line38.Y2 = 1.362205!
        '
        'Line39
        '
        Me.Line39.Height = 0.0!
        Me.Line39.Left = 4.634645!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 1.551575!
        Me.Line39.Width = 2.79134!
        Me.Line39.X1 = 7.425985!
        Me.Line39.X2 = 4.634645!
        Me.Line39.Y1 = 1.551575!
        Me.Line39.Y2 = 1.551575!
        '
        'Line40
        '
        Me.Line40.Height = 0.0!
        Me.Line40.Left = 4.634645!
        Me.Line40.LineWeight = 1.0!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 1.738976!
        Me.Line40.Width = 2.79134!
        Me.Line40.X1 = 7.425985!
        Me.Line40.X2 = 4.634645!
        Me.Line40.Y1 = 1.738976!
        Me.Line40.Y2 = 1.738976!
        '
        'Line41
        '
        Me.Line41.Height = 0.0!
        Me.Line41.Left = 4.634645!
        Me.Line41.LineWeight = 1.0!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 1.926378!
        Me.Line41.Width = 2.79134!
        Me.Line41.X1 = 7.425985!
        Me.Line41.X2 = 4.634645!
        Me.Line41.Y1 = 1.926378!
        Me.Line41.Y2 = 1.926378!
        '
        'Line42
        '
        Me.Line42.Height = 0.0!
        Me.Line42.Left = 4.634645!
        Me.Line42.LineWeight = 1.0!
        Me.Line42.Name = "Line42"
        Me.Line42.Top = 2.11378!
        Me.Line42.Width = 2.79134!
        Me.Line42.X1 = 7.425985!
        Me.Line42.X2 = 4.634645!
        Me.Line42.Y1 = 2.11378!
        Me.Line42.Y2 = 2.11378!
        '
        'Line43
        '
        Me.Line43.Height = 0.0!
        Me.Line43.Left = 4.6374!
        Me.Line43.LineWeight = 1.0!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 2.301181!
        Me.Line43.Width = 2.791341!
        Me.Line43.X1 = 7.428741!
        Me.Line43.X2 = 4.6374!
        Me.Line43.Y1 = 2.301181!
        Me.Line43.Y2 = 2.301181!
        '
        'txtPage
        '
        Me.txtPage.Height = 0.197!
        Me.txtPage.Left = 3.346!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 2.921!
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
        Me.txtChui.Top = 2.921!
        Me.txtChui.Width = 1.923551!
        '
        'Shape2
        '
        Me.Shape2.Height = 1.530709!
        Me.Shape2.Left = 0.0!
        Me.Shape2.LineWeight = 2.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 0.5830709!
        Me.Shape2.Width = 4.019685!
        '
        'Label55
        '
        Me.Label55.Height = 0.1562997!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 8.25pt; text-align: left; vertical-align: top"
        Me.Label55.Text = "※日本実業出版社が全国の企業5,000社を対象にアンケートを実施して、176社から寄" &
    "せられた回答をもとに作成されたものです。"
        Me.Label55.Top = 2.509055!
        Me.Label55.Width = 7.438977!
        '
        'Shape3
        '
        Me.Shape3.Height = 1.907087!
        Me.Shape3.Left = 4.638583!
        Me.Shape3.LineWeight = 2.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0.5811024!
        Me.Shape3.Width = 2.800393!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label14, Me.Label13, Me.Label12, Me.Label11, Me.Label10, Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.Label5, Me.Label3, Me.CrossSectionLine1, Me.Line2, Me.CrossSectionLine2, Me.Line3, Me.Line4, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.Line5, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7, Me.CrossSectionLine8, Me.CrossSectionLine9, Me.CrossSectionLine10, Me.CrossSectionLine11, Me.Line6, Me.Line7})
        Me.GroupHeader1.Height = 0.385!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label14
        '
        Me.Label14.Height = 0.3933071!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.213!
        Me.Label14.LineSpacing = 2.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: middle"
        Me.Label14.Text = "最終" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "報酬月額"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 0.9249999!
        '
        'Label13
        '
        Me.Label13.Height = 0.1976378!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 4.122!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: bottom"
        Me.Label13.Text = "退職金"
        Me.Label13.Top = 0.0!
        Me.Label13.Width = 1.028952!
        '
        'Label12
        '
        Me.Label12.Height = 0.1976378!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.122!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: middle"
        Me.Label12.Text = "功労加算金"
        Me.Label12.Top = 0.202!
        Me.Label12.Width = 1.028952!
        '
        'Label11
        '
        Me.Label11.Height = 0.3933071!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.153!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: middle"
        Me.Label11.Text = "退職金＋功労加算金"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 1.157!
        '
        'Label10
        '
        Me.Label10.Height = 0.1874016!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.275!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: middle"
        Me.Label10.Text = "役員在任期間"
        Me.Label10.Top = 0.206!
        Me.Label10.Width = 0.938!
        '
        'Label9
        '
        Me.Label9.Height = 0.1976378!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.275!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: bottom"
        Me.Label9.Text = "最終役職"
        Me.Label9.Top = 0.004425227!
        Me.Label9.Width = 0.938!
        '
        'Label8
        '
        Me.Label8.Height = 0.3933071!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.392126!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: middle"
        Me.Label8.Text = "現役職"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.872!
        '
        'Label7
        '
        Me.Label7.Height = 0.3933071!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.044095!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: center; vertical-align: middle"
        Me.Label7.Text = "年齢"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.3523623!
        '
        'Label6
        '
        Me.Label6.Height = 0.3933071!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.195!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; " &
    "text-align: left; vertical-align: middle"
        Me.Label6.Text = "氏名"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.8539371!
        '
        'Label5
        '
        Me.Label5.Height = 0.3933071!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: DarkBlue; color: White; font-size: 6.75pt; font-weight: bold; t" &
    "ext-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label5.Text = "No."
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.1980315!
        '
        'Label3
        '
        Me.Label3.Height = 0.393!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.449!
        Me.Label3.LineSpacing = 2.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: DarkBlue; color: White; font-size: 8.25pt; font-weight: bold; t" &
    "ext-align: center; vertical-align: middle"
        Me.Label3.Text = "【参考】" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "弔慰金（業務中）"
        Me.Label3.Top = 0.004!
        Me.Label3.Width = 0.9910002!
        '
        'CrossSectionLine1
        '
        Me.CrossSectionLine1.Bottom = 0.001180948!
        Me.CrossSectionLine1.Left = 7.435433!
        Me.CrossSectionLine1.LineWeight = 2.0!
        Me.CrossSectionLine1.Name = "CrossSectionLine1"
        Me.CrossSectionLine1.Top = 0.01023622!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 6.442!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.9867411!
        Me.Line2.X1 = 6.442!
        Me.Line2.X2 = 7.428741!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'CrossSectionLine2
        '
        Me.CrossSectionLine2.Bottom = 0.001181144!
        Me.CrossSectionLine2.Left = 6.442!
        Me.CrossSectionLine2.LineWeight = 2.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 0.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 6.442!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.3968504!
        Me.Line3.Width = 0.9969769!
        Me.Line3.X1 = 6.442!
        Me.Line3.X2 = 7.438977!
        Me.Line3.Y1 = 0.3968504!
        Me.Line3.Y2 = 0.3968504!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 6.311!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 6.311!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.0!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 0.001!
        Me.CrossSectionLine3.Left = 6.311!
        Me.CrossSectionLine3.LineWeight = 2.0!
        Me.CrossSectionLine3.Name = "CrossSectionLine3"
        Me.CrossSectionLine3.Top = 0.0!
        '
        'CrossSectionLine4
        '
        Me.CrossSectionLine4.Bottom = 0.001181144!
        Me.CrossSectionLine4.Left = 0.0!
        Me.CrossSectionLine4.LineWeight = 2.0!
        Me.CrossSectionLine4.Name = "CrossSectionLine4"
        Me.CrossSectionLine4.Top = 0.0!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.3968504!
        Me.Line5.Width = 6.311!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 6.311!
        Me.Line5.Y1 = 0.3968504!
        Me.Line5.Y2 = 0.3968504!
        '
        'CrossSectionLine5
        '
        Me.CrossSectionLine5.Bottom = 0.001181144!
        Me.CrossSectionLine5.Left = 5.153!
        Me.CrossSectionLine5.LineWeight = 1.0!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.0!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 0.001181144!
        Me.CrossSectionLine6.Left = 4.131!
        Me.CrossSectionLine6.LineWeight = 2.0!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.0!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 0.001181144!
        Me.CrossSectionLine7.Left = 3.212!
        Me.CrossSectionLine7.LineWeight = 1.0!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 0.0!
        '
        'CrossSectionLine8
        '
        Me.CrossSectionLine8.Bottom = 0.001181144!
        Me.CrossSectionLine8.Left = 2.271!
        Me.CrossSectionLine8.LineWeight = 2.0!
        Me.CrossSectionLine8.Name = "CrossSectionLine8"
        Me.CrossSectionLine8.Top = 0.0!
        '
        'CrossSectionLine9
        '
        Me.CrossSectionLine9.Bottom = 0.001181144!
        Me.CrossSectionLine9.Left = 1.392126!
        Me.CrossSectionLine9.LineWeight = 1.0!
        Me.CrossSectionLine9.Name = "CrossSectionLine9"
        Me.CrossSectionLine9.Top = 0.0!
        '
        'CrossSectionLine10
        '
        Me.CrossSectionLine10.Bottom = 0.001181144!
        Me.CrossSectionLine10.Left = 1.044095!
        Me.CrossSectionLine10.LineWeight = 1.0!
        Me.CrossSectionLine10.Name = "CrossSectionLine10"
        Me.CrossSectionLine10.Top = 0.0!
        '
        'CrossSectionLine11
        '
        Me.CrossSectionLine11.Bottom = 0.001181144!
        Me.CrossSectionLine11.Left = 0.1944882!
        Me.CrossSectionLine11.LineWeight = 2.0!
        Me.CrossSectionLine11.Name = "CrossSectionLine11"
        Me.CrossSectionLine11.Top = 0.0!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 2.275!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.196!
        Me.Line6.Width = 0.9385829!
        Me.Line6.X1 = 2.275!
        Me.Line6.X2 = 3.213583!
        Me.Line6.Y1 = 0.196!
        Me.Line6.Y2 = 0.196!
        '
        'Line7
        '
        Me.Line7.Height = 0.0004015863!
        Me.Line7.Left = 4.132!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.187!
        Me.Line7.Width = 1.021!
        Me.Line7.X1 = 4.132!
        Me.Line7.X2 = 5.153!
        Me.Line7.Y1 = 0.187!
        Me.Line7.Y2 = 0.1874016!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTotalTaishokuKin, Me.txtTotalKoroKasanKin, Me.txtTotalTaishokuKoroKin, Me.txtTotalChoiKinGyomuChu, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label30, Me.Label68, Me.Label4, Me.Label58, Me.subRptYakushokuSettei, Me.txtDisclaimer, Me.Shape4, Me.Shape5, Me.Shape6, Me.Shape7})
        Me.GroupFooter1.Height = 2.863!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtTotalTaishokuKin
        '
        Me.txtTotalTaishokuKin.DataField = "TaishokuKin"
        Me.txtTotalTaishokuKin.Height = 0.396063!
        Me.txtTotalTaishokuKin.Left = 0.0!
        Me.txtTotalTaishokuKin.MultiLine = False
        Me.txtTotalTaishokuKin.Name = "txtTotalTaishokuKin"
        Me.txtTotalTaishokuKin.OutputFormat = resources.GetString("txtTotalTaishokuKin.OutputFormat")
        Me.txtTotalTaishokuKin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtTotalTaishokuKin.Style = "color: Tomato; font-family: Meiryo UI; font-size: 12pt; font-weight: bold; text" &
    "-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtTotalTaishokuKin.SummaryGroup = "GroupHeader1"
        Me.txtTotalTaishokuKin.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.Group
        Me.txtTotalTaishokuKin.SummaryType = DataDynamics.ActiveReports.SummaryType.SubTotal
        Me.txtTotalTaishokuKin.Text = "123,456,798"
        Me.txtTotalTaishokuKin.Top = 0.3484253!
        Me.txtTotalTaishokuKin.Width = 1.262205!
        '
        'txtTotalKoroKasanKin
        '
        Me.txtTotalKoroKasanKin.DataField = "KoroKasanKin"
        Me.txtTotalKoroKasanKin.Height = 0.396063!
        Me.txtTotalKoroKasanKin.Left = 2.032!
        Me.txtTotalKoroKasanKin.MultiLine = False
        Me.txtTotalKoroKasanKin.Name = "txtTotalKoroKasanKin"
        Me.txtTotalKoroKasanKin.OutputFormat = resources.GetString("txtTotalKoroKasanKin.OutputFormat")
        Me.txtTotalKoroKasanKin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtTotalKoroKasanKin.Style = "color: Tomato; font-family: Meiryo UI; font-size: 12pt; font-weight: bold; text" &
    "-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtTotalKoroKasanKin.SummaryGroup = "GroupHeader1"
        Me.txtTotalKoroKasanKin.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.Group
        Me.txtTotalKoroKasanKin.SummaryType = DataDynamics.ActiveReports.SummaryType.SubTotal
        Me.txtTotalKoroKasanKin.Text = "123,456,798"
        Me.txtTotalKoroKasanKin.Top = 0.348!
        Me.txtTotalKoroKasanKin.Width = 1.262!
        '
        'txtTotalTaishokuKoroKin
        '
        Me.txtTotalTaishokuKoroKin.DataField = "TaishokuKoroKin"
        Me.txtTotalTaishokuKoroKin.Height = 0.396063!
        Me.txtTotalTaishokuKoroKin.Left = 4.135!
        Me.txtTotalTaishokuKoroKin.MultiLine = False
        Me.txtTotalTaishokuKoroKin.Name = "txtTotalTaishokuKoroKin"
        Me.txtTotalTaishokuKoroKin.OutputFormat = resources.GetString("txtTotalTaishokuKoroKin.OutputFormat")
        Me.txtTotalTaishokuKoroKin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtTotalTaishokuKoroKin.Style = "color: Tomato; font-family: Meiryo UI; font-size: 12pt; font-weight: bold; text" &
    "-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtTotalTaishokuKoroKin.SummaryGroup = "GroupHeader1"
        Me.txtTotalTaishokuKoroKin.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.Group
        Me.txtTotalTaishokuKoroKin.SummaryType = DataDynamics.ActiveReports.SummaryType.SubTotal
        Me.txtTotalTaishokuKoroKin.Text = "123,456,798"
        Me.txtTotalTaishokuKoroKin.Top = 0.348!
        Me.txtTotalTaishokuKoroKin.Width = 1.262!
        '
        'txtTotalChoiKinGyomuChu
        '
        Me.txtTotalChoiKinGyomuChu.DataField = "ChoiKinGyomuChu"
        Me.txtTotalChoiKinGyomuChu.Height = 0.396063!
        Me.txtTotalChoiKinGyomuChu.Left = 5.937!
        Me.txtTotalChoiKinGyomuChu.MultiLine = False
        Me.txtTotalChoiKinGyomuChu.Name = "txtTotalChoiKinGyomuChu"
        Me.txtTotalChoiKinGyomuChu.OutputFormat = resources.GetString("txtTotalChoiKinGyomuChu.OutputFormat")
        Me.txtTotalChoiKinGyomuChu.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtTotalChoiKinGyomuChu.Style = "font-family: Meiryo UI; font-size: 12pt; font-weight: bold; text-align: right; " &
    "vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtTotalChoiKinGyomuChu.SummaryGroup = "GroupHeader1"
        Me.txtTotalChoiKinGyomuChu.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.Group
        Me.txtTotalChoiKinGyomuChu.SummaryType = DataDynamics.ActiveReports.SummaryType.SubTotal
        Me.txtTotalChoiKinGyomuChu.Text = "123,456,789"
        Me.txtTotalChoiKinGyomuChu.Top = 0.348!
        Me.txtTotalChoiKinGyomuChu.Width = 1.179!
        '
        'Label21
        '
        Me.Label21.Height = 0.1979167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.94!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "弔慰金（業務中）（合計）"
        Me.Label21.Top = 0.1499685!
        Me.Label21.Width = 1.436!
        '
        'Label22
        '
        Me.Label22.Height = 0.376!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 7.105748!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label22.Text = "千円"
        Me.Label22.Top = 0.3684726!
        Me.Label22.Width = 0.303!
        '
        'Label23
        '
        Me.Label23.Height = 0.1979167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.134!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label23.Text = "退職金＋功労加算金（合計）"
        Me.Label23.Top = 0.15!
        Me.Label23.Width = 1.564!
        '
        'Label24
        '
        Me.Label24.Height = 0.376!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.42937!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label24.Text = "千円"
        Me.Label24.Top = 0.3684726!
        Me.Label24.Width = 0.303!
        '
        'Label25
        '
        Me.Label25.Height = 0.1979167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.0!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label25.Text = "退職金（合計）"
        Me.Label25.Top = 0.1503937!
        Me.Label25.Width = 1.292913!
        '
        'Label26
        '
        Me.Label26.Height = 0.3755906!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.292913!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label26.Text = "千円"
        Me.Label26.Top = 0.3688978!
        Me.Label26.Width = 0.3030871!
        '
        'Label27
        '
        Me.Label27.Height = 0.1979167!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 2.032992!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label27.Text = "功労加算金（合計）"
        Me.Label27.Top = 0.1499685!
        Me.Label27.Width = 1.292914!
        '
        'Label28
        '
        Me.Label28.Height = 0.376!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.325905!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label28.Text = "千円"
        Me.Label28.Top = 0.3684726!
        Me.Label28.Width = 0.303!
        '
        'Label30
        '
        Me.Label30.Height = 0.1979167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
        Me.Label30.Text = "※上記の表は功績倍率・功労加算率を以下のとおりと仮定して計算しています。"
        Me.Label30.Top = 1.012457!
        Me.Label30.Width = 5.636615!
        '
        'Label68
        '
        Me.Label68.Height = 0.1562997!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.0!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-size: 8.25pt; text-align: left; vertical-align: top"
        Me.Label68.Text = "以下ディスクレーマーエリア（テキストは後日提供）"
        Me.Label68.Top = 1.906945!
        Me.Label68.Visible = False
        Me.Label68.Width = 2.354725!
        '
        'Label4
        '
        Me.Label4.Height = 0.3755907!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.739!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label4.Text = "＋"
        Me.Label4.Top = 0.3690001!
        Me.Label4.Width = 0.2129922!
        '
        'Label58
        '
        Me.Label58.Height = 0.3755907!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 3.842!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label58.Text = "＝"
        Me.Label58.Top = 0.3690001!
        Me.Label58.Width = 0.2129922!
        '
        'subRptYakushokuSettei
        '
        Me.subRptYakushokuSettei.CloseBorder = False
        Me.subRptYakushokuSettei.Height = 0.6!
        Me.subRptYakushokuSettei.Left = 0.0!
        Me.subRptYakushokuSettei.Name = "subRptYakushokuSettei"
        Me.subRptYakushokuSettei.Report = Nothing
        Me.subRptYakushokuSettei.ReportName = "subRptYakushokuSettei"
        Me.subRptYakushokuSettei.Top = 1.221!
        Me.subRptYakushokuSettei.Width = 7.376!
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 0.699!
        Me.txtDisclaimer.Left = 0.0!
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Style = "font-size: 8.25pt"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目"
        Me.txtDisclaimer.Top = 2.063!
        Me.txtDisclaimer.Width = 7.376!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.396063!
        Me.Shape4.Left = 0.0!
        Me.Shape4.LineWeight = 3.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 0.3484253!
        Me.Shape4.Width = 1.292913!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.396063!
        Me.Shape5.Left = 2.032992!
        Me.Shape5.LineWeight = 3.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 0.3480001!
        Me.Shape5.Width = 1.292913!
        '
        'Shape6
        '
        Me.Shape6.Height = 0.396063!
        Me.Shape6.Left = 4.136457!
        Me.Shape6.LineWeight = 3.0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 0.3480001!
        Me.Shape6.Width = 1.292913!
        '
        'Shape7
        '
        Me.Shape7.Height = 0.396063!
        Me.Shape7.Left = 5.94!
        Me.Shape7.LineWeight = 2.0!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 9.999999!
        Me.Shape7.Top = 0.3480001!
        Me.Shape7.Width = 1.178741!
        '
        'lblIdFooter
        '
        Me.lblIdFooter.Height = 0.1968504!
        Me.lblIdFooter.HyperLink = Nothing
        Me.lblIdFooter.Left = 5.347!
        Me.lblIdFooter.Name = "lblIdFooter"
        Me.lblIdFooter.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.lblIdFooter.Text = "NN-S20/02601"
        Me.lblIdFooter.Top = 3.118!
        Me.lblIdFooter.Width = 1.924!
        '
        'rptTaishokuKouseki
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
        Me.PageSettings.Margins.Bottom = 0.39!
        Me.PageSettings.Margins.Left = 0.47!
        Me.PageSettings.Margins.Right = 0.12!
        Me.PageSettings.Margins.Top = 0.3908662!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.448031!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-size" &
            ": 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastYakushokuNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaininKikan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakushokuNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastHoshuTsukigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLastHoshuTsukigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaishokuKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoroKasanKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTaishokuKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKoroKasanKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaishokuKoroKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTaishokuKoroKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChoiKinGyomuChu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoiKinGyomuChu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTaishokuKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKoroKasanKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTaishokuKoroKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChoiKinGyomuChu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
