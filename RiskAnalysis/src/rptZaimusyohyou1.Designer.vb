<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimusyohyou1
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'メモ: 以下のプロシージャはレポート デザイナで必要です。
    'レポート デザイナを使用して変更してください。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		'注意: 以下のプロシージャはレポート デザイナで必要です。
		'レポート デザイナを使用して変更できます。
		'コード エディタを使用して変更しないでください。
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimusyohyou1))
		Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
		Me.lblTitle = New DataDynamics.ActiveReports.Label()
		Me.lblCaptionSakuseibi = New DataDynamics.ActiveReports.Label()
		Me.Line1 = New DataDynamics.ActiveReports.Line()
		Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
		Me.Label36 = New DataDynamics.ActiveReports.Label()
		Me.subRptZaimu = New DataDynamics.ActiveReports.SubReport()
		Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
		Me.txtKigakuTani = New DataDynamics.ActiveReports.TextBox()
		Me.Detail = New DataDynamics.ActiveReports.Detail()
		Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
		Me.txtPage = New DataDynamics.ActiveReports.TextBox()
		Me.lblIdFooter = New DataDynamics.ActiveReports.Label()
		Me.txtChui = New DataDynamics.ActiveReports.TextBox()
		CType(Me.lblTitle,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.lblCaptionSakuseibi,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.lblSakuseibi,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label36,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtDisclaimer,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtKigakuTani,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtPage,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.lblIdFooter,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtChui,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.lblCaptionSakuseibi, Me.Line1, Me.lblSakuseibi, Me.Label36, Me.subRptZaimu, Me.txtDisclaimer, Me.txtKigakuTani})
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
		Me.lblTitle.Text = "財務諸表要旨①"
		Me.lblTitle.Top = 0!
		Me.lblTitle.Width = 1.958662!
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
		Me.lblCaptionSakuseibi.Width = 0.5138586!
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0!
		Me.Line1.LineWeight = 5.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.2602362!
		Me.Line1.Width = 7.283465!
		Me.Line1.X1 = 0!
		Me.Line1.X2 = 7.283465!
		Me.Line1.Y1 = 0.2602362!
		Me.Line1.Y2 = 0.2602362!
		'
		'lblSakuseibi
		'
		Me.lblSakuseibi.Height = 0.1574803!
		Me.lblSakuseibi.HyperLink = Nothing
		Me.lblSakuseibi.Left = 6.299212!
		Me.lblSakuseibi.Name = "lblSakuseibi"
		Me.lblSakuseibi.Style = "font-size: 8.25pt; vertical-align: bottom"
		Me.lblSakuseibi.Text = "2019年12月31日"
		Me.lblSakuseibi.Top = 0.09251972!
		Me.lblSakuseibi.Width = 0.9842521!
		'
		'Label36
		'
		Me.Label36.Height = 0.2362205!
		Me.Label36.HyperLink = Nothing
		Me.Label36.Left = 0.03937008!
		Me.Label36.Name = "Label36"
		Me.Label36.Style = "font-size: 11.25pt; font-weight: bold; vertical-align: bottom"
		Me.Label36.Text = "●貸借対照表"
		Me.Label36.Top = 0.3775591!
		Me.Label36.Width = 1.181102!
		'
		'subRptZaimu
		'
		Me.subRptZaimu.CloseBorder = False
		Me.subRptZaimu.Height = 6.3!
		Me.subRptZaimu.Left = 0.03937008!
		Me.subRptZaimu.Name = "subRptZaimu"
		Me.subRptZaimu.Report = Nothing
		Me.subRptZaimu.ReportName = "subRptZaimu"
		Me.subRptZaimu.Top = 0.6137795!
		Me.subRptZaimu.Width = 7.09863!
		'
		'txtDisclaimer
		'
		Me.txtDisclaimer.Height = 2.175!
		Me.txtDisclaimer.Left = 0.039!
		Me.txtDisclaimer.LineSpacing = 5!
		Me.txtDisclaimer.Name = "txtDisclaimer"
		Me.txtDisclaimer.Padding = New DataDynamics.ActiveReports.PaddingEx(0,1,0,0)
		Me.txtDisclaimer.Style = "font-size: 8.25pt; text-align: left; vertical-align: top; ddo-char-set: 1"
		Me.txtDisclaimer.Text = "ディスクレーマー１行目" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ディスクレーマー２行目" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ディスクレーマー３行目" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ディスクレーマー" & _ 
    "４行目" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ディスクレーマー５行目"
		Me.txtDisclaimer.Top = 7.037!
		Me.txtDisclaimer.Width = 7.086618!
		'
		'txtKigakuTani
		'
		Me.txtKigakuTani.Height = 0.1968504!
		Me.txtKigakuTani.Left = 5.768!
		Me.txtKigakuTani.MultiLine = false
		Me.txtKigakuTani.Name = "txtKigakuTani"
		Me.txtKigakuTani.Style = "font-size: 9.75pt; text-align: right; vertical-align: bottom"
		Me.txtKigakuTani.Text = "（単位：千円）"
		Me.txtKigakuTani.Top = 0.417!
		Me.txtKigakuTani.Width = 1.138!
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Height = 0!
		Me.Detail.Name = "Detail"
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPage, Me.lblIdFooter, Me.txtChui})
		Me.PageFooter.Height = 0.4!
		Me.PageFooter.Name = "PageFooter"
		'
		'txtPage
		'
		Me.txtPage.Height = 0.1968504!
		Me.txtPage.Left = 3.346457!
		Me.txtPage.MultiLine = false
		Me.txtPage.Name = "txtPage"
		Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
		Me.txtPage.Text = "XX/XX"
		Me.txtPage.Top = 0!
		Me.txtPage.Width = 0.5905511!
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
		'txtChui
		'
		Me.txtChui.Height = 0.1968504!
		Me.txtChui.Left = 5.337!
		Me.txtChui.MultiLine = false
		Me.txtChui.Name = "txtChui"
		Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
		Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
		Me.txtChui.Top = 0!
		Me.txtChui.Width = 1.923551!
		'
		'rptZaimusyohyou1
		'
		Me.MasterReport = false
		Me.PageSettings.DefaultPaperSize = false
		Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
		Me.PageSettings.Margins.Bottom = 0.3937008!
		Me.PageSettings.Margins.Left = 0.472441!
		Me.PageSettings.Margins.Right = 0.3937008!
		Me.PageSettings.Margins.Top = 0.3937008!
		Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.267716!
		Me.PrintWidth = 7.283552!
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-size: 8pt; " & _ 
            "font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
		CType(Me.lblTitle,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblCaptionSakuseibi,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblSakuseibi,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDisclaimer,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtKigakuTani,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtPage,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.lblIdFooter,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtChui,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents lblCaptionSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents subRptZaimu As DataDynamics.ActiveReports.SubReport
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKigakuTani As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
End Class
