<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptRiyouShomei
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '注意: 次のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.txtKomonsakiNml = New DataDynamics.ActiveReports.TextBox
        Me.lblOnchu = New DataDynamics.ActiveReports.Label
        Me.lblHonbun = New DataDynamics.ActiveReports.Label
        Me.lblCaptionJimusho = New DataDynamics.ActiveReports.Label
        Me.txtObjNmsl = New DataDynamics.ActiveReports.TextBox
        Me.lblCaptionDairiten = New DataDynamics.ActiveReports.Label
        Me.txtDairitenNmsl = New DataDynamics.ActiveReports.TextBox
        Me.lblCaptionTantosha = New DataDynamics.ActiveReports.Label
        Me.txtTantoshaName = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOnchu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHonbun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaptionJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObjNmsl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaptionDairiten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDairitenNmsl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaptionTantosha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTantoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblSakuseibi, Me.lblTitle})
        Me.PageHeader.Height = 1.2!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKomonsakiNml, Me.lblOnchu, Me.lblHonbun, Me.lblCaptionJimusho, Me.txtObjNmsl, Me.lblCaptionDairiten, Me.txtDairitenNmsl, Me.lblCaptionTantosha, Me.txtTantoshaName, Me.Line1})
        Me.Detail.Height = 4.0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.3!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.2!
        Me.lblSakuseibi.Left = 5.6!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "text-align: right"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.2!
        Me.lblSakuseibi.Width = 1.6!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4!
        Me.lblTitle.Left = 0.5!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 16pt; font-weight: bold; text-align: center"
        Me.lblTitle.Text = "利用証明書"
        Me.lblTitle.Top = 0.6!
        Me.lblTitle.Width = 6.3!
        '
        'txtKomonsakiNml
        '
        Me.txtKomonsakiNml.DataField = "KomonsakiNml"
        Me.txtKomonsakiNml.Height = 0.3!
        Me.txtKomonsakiNml.Left = 0.5!
        Me.txtKomonsakiNml.Name = "txtKomonsakiNml"
        Me.txtKomonsakiNml.Style = "font-size: 12pt"
        Me.txtKomonsakiNml.Text = ""
        Me.txtKomonsakiNml.Top = 1.4!
        Me.txtKomonsakiNml.Width = 4.5!
        '
        'lblOnchu
        '
        Me.lblOnchu.Height = 0.3!
        Me.lblOnchu.Left = 5.0!
        Me.lblOnchu.Name = "lblOnchu"
        Me.lblOnchu.Style = "font-size: 12pt"
        Me.lblOnchu.Text = "御中"
        Me.lblOnchu.Top = 1.4!
        Me.lblOnchu.Width = 0.8!
        '
        'lblHonbun
        '
        Me.lblHonbun.Height = 0.5!
        Me.lblHonbun.Left = 0.5!
        Me.lblHonbun.Name = "lblHonbun"
        Me.lblHonbun.Text = "上記のお客さまの資料は、リスク分析シミュレーションを利用して作成したものであることを証明します。"
        Me.lblHonbun.Top = 2.1!
        Me.lblHonbun.Width = 6.3!
        '
        'lblCaptionJimusho
        '
        Me.lblCaptionJimusho.Height = 0.25!
        Me.lblCaptionJimusho.Left = 3.2!
        Me.lblCaptionJimusho.Name = "lblCaptionJimusho"
        Me.lblCaptionJimusho.Text = "事務所名"
        Me.lblCaptionJimusho.Top = 3.0!
        Me.lblCaptionJimusho.Width = 1.2!
        '
        'txtObjNmsl
        '
        Me.txtObjNmsl.DataField = "ObjNmsl"
        Me.txtObjNmsl.Height = 0.25!
        Me.txtObjNmsl.Left = 4.4!
        Me.txtObjNmsl.Name = "txtObjNmsl"
        Me.txtObjNmsl.Text = ""
        Me.txtObjNmsl.Top = 3.0!
        Me.txtObjNmsl.Width = 2.4!
        '
        'lblCaptionDairiten
        '
        Me.lblCaptionDairiten.Height = 0.25!
        Me.lblCaptionDairiten.Left = 3.2!
        Me.lblCaptionDairiten.Name = "lblCaptionDairiten"
        Me.lblCaptionDairiten.Text = "代理店名"
        Me.lblCaptionDairiten.Top = 3.3!
        Me.lblCaptionDairiten.Width = 1.2!
        '
        'txtDairitenNmsl
        '
        Me.txtDairitenNmsl.DataField = "DairitenNmsl"
        Me.txtDairitenNmsl.Height = 0.25!
        Me.txtDairitenNmsl.Left = 4.4!
        Me.txtDairitenNmsl.Name = "txtDairitenNmsl"
        Me.txtDairitenNmsl.Text = ""
        Me.txtDairitenNmsl.Top = 3.3!
        Me.txtDairitenNmsl.Width = 2.4!
        '
        'lblCaptionTantosha
        '
        Me.lblCaptionTantosha.Height = 0.25!
        Me.lblCaptionTantosha.Left = 3.2!
        Me.lblCaptionTantosha.Name = "lblCaptionTantosha"
        Me.lblCaptionTantosha.Text = "募集人名"
        Me.lblCaptionTantosha.Top = 3.6!
        Me.lblCaptionTantosha.Width = 1.2!
        '
        'txtTantoshaName
        '
        Me.txtTantoshaName.Height = 0.25!
        Me.txtTantoshaName.Left = 4.4!
        Me.txtTantoshaName.Name = "txtTantoshaName"
        Me.txtTantoshaName.Text = ""
        Me.txtTantoshaName.Top = 3.6!
        Me.txtTantoshaName.Width = 2.4!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.7!
        Me.Line1.Width = 5.3!
        Me.Line1.X1 = 0.5!
        Me.Line1.X2 = 5.8!
        Me.Line1.Y1 = 1.7!
        Me.Line1.Y2 = 1.7!
        '
        'rptRiyouShomei
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.39!
        Me.PageSettings.Margins.Left = 0.47!
        Me.PageSettings.Margins.Right = 0.12!
        Me.PageSettings.Margins.Top = 0.39!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.283465!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOnchu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHonbun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaptionJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObjNmsl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaptionDairiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDairitenNmsl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaptionTantosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTantoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents txtKomonsakiNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblOnchu As DataDynamics.ActiveReports.Label
    Private WithEvents lblHonbun As DataDynamics.ActiveReports.Label
    Private WithEvents lblCaptionJimusho As DataDynamics.ActiveReports.Label
    Private WithEvents txtObjNmsl As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblCaptionDairiten As DataDynamics.ActiveReports.Label
    Private WithEvents txtDairitenNmsl As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblCaptionTantosha As DataDynamics.ActiveReports.Label
    Private WithEvents txtTantoshaName As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
End Class
