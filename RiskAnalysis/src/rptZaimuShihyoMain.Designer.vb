<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimuShihyoMain
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReport はコンポーネント テンプレートをサポートしています。コンポーネントの編集には、コンポーネント デザイナーを使用
    'してください。コード エディターを使用して編集しないでください。
    'ActiveReport は ActiveReport.vb ファイルを使用してロードされます。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport


    ' メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    ' ActiveReports デザイナを使用して変更可能です。
    ' コード エディターを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuShihyoMain))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.lblTitle = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.lblGyoushu = New DataDynamics.ActiveReports.Label()
        Me.txtJugyoinChuBunruiKbn = New DataDynamics.ActiveReports.TextBox()
        Me.txtGyoushuNm = New DataDynamics.ActiveReports.TextBox()
        Me.txtChuBunruiNm = New DataDynamics.ActiveReports.TextBox()
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport()
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGyoushu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJugyoinChuBunruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGyoushuNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChuBunruiNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.Line1, Me.Label2, Me.lblSakuseibi, Me.lblGyoushu, Me.txtJugyoinChuBunruiKbn, Me.txtGyoushuNm, Me.txtChuBunruiNm, Me.txtPageNo})
        Me.PageHeader.Height = 0.285!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = CType(0!, Single)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 14.25pt; font-weight: bold; vertical-align: middle"
        Me.lblTitle.Text = "財務指標①"
        Me.lblTitle.Top = CType(0!, Single)
        Me.lblTitle.Width = 1.187!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = CType(0!, Single)
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = CType(0.271!, Single)
        Me.Line1.Width = 7.972441!
        Me.Line1.X1 = 7.972441!
        Me.Line1.X2 = 0!
        Me.Line1.Y1 = 0.271!
        Me.Line1.Y2 = 0.271!
        '
        'Label2
        '
        Me.Label2.Height = 0.157!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = CType(6.086!, Single)
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.Label2.Text = "出力日："
        Me.Label2.Top = CType(0.102!, Single)
        Me.Label2.Width = 0.5129999!
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.157!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = CType(6.6!, Single)
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "font-size: 8.25pt; vertical-align: bottom"
        Me.lblSakuseibi.Text = ""
        Me.lblSakuseibi.Top = CType(0.102!, Single)
        Me.lblSakuseibi.Width = 0.984!
        '
        'lblGyoushu
        '
        Me.lblGyoushu.Height = 0.25!
        Me.lblGyoushu.HyperLink = Nothing
        Me.lblGyoushu.Left = CType(1.246!, Single)
        Me.lblGyoushu.Name = "lblGyoushu"
        Me.lblGyoushu.Style = "font-size: 14.25pt; font-weight: bold; vertical-align: middle; white-space: nowra" & _
            "p; ddo-char-set: 1"
        Me.lblGyoushu.Text = ""
        Me.lblGyoushu.Top = CType(0!, Single)
        Me.lblGyoushu.Width = 4.812!
        '
        'txtJugyoinChuBunruiKbn
        '
        Me.txtJugyoinChuBunruiKbn.DataField = "JugyoinChuBunruiKbn"
        Me.txtJugyoinChuBunruiKbn.Height = 0.2188977!
        Me.txtJugyoinChuBunruiKbn.Left = CType(3.729!, Single)
        Me.txtJugyoinChuBunruiKbn.Name = "txtJugyoinChuBunruiKbn"
        Me.txtJugyoinChuBunruiKbn.Style = "background-color: Red"
        Me.txtJugyoinChuBunruiKbn.Text = Nothing
        Me.txtJugyoinChuBunruiKbn.Top = CType(0.03999996!, Single)
        Me.txtJugyoinChuBunruiKbn.Visible = False
        Me.txtJugyoinChuBunruiKbn.Width = CType(0.2610003!, Single)
        '
        'txtGyoushuNm
        '
        Me.txtGyoushuNm.DataField = "GyoushuNm"
        Me.txtGyoushuNm.Height = 0.2188977!
        Me.txtGyoushuNm.Left = CType(4.057!, Single)
        Me.txtGyoushuNm.Name = "txtGyoushuNm"
        Me.txtGyoushuNm.Style = "background-color: Red"
        Me.txtGyoushuNm.Text = Nothing
        Me.txtGyoushuNm.Top = CType(0.031!, Single)
        Me.txtGyoushuNm.Visible = False
        Me.txtGyoushuNm.Width = CType(0.2500001!, Single)
        '
        'txtChuBunruiNm
        '
        Me.txtChuBunruiNm.DataField = "ChuBunruiNm"
        Me.txtChuBunruiNm.Height = 0.2188977!
        Me.txtChuBunruiNm.Left = CType(4.385!, Single)
        Me.txtChuBunruiNm.Name = "txtChuBunruiNm"
        Me.txtChuBunruiNm.Style = "background-color: Red"
        Me.txtChuBunruiNm.Text = Nothing
        Me.txtChuBunruiNm.Top = CType(0.0309999!, Single)
        Me.txtChuBunruiNm.Visible = False
        Me.txtChuBunruiNm.Width = CType(0.2610003!, Single)
        '
        'txtPageNo
        '
        Me.txtPageNo.Height = 0.1979167!
        Me.txtPageNo.Left = CType(7.391!, Single)
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "background-color: #C0C0FF"
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = CType(0.031!, Single)
        Me.txtPageNo.Visible = False
        Me.txtPageNo.Width = CType(0.3599997!, Single)
        '
        'Detail
        '
        Me.Detail.ColumnCount = 2
        Me.Detail.ColumnDirection = DataDynamics.ActiveReports.ColumnDirection.AcrossDown
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport1, Me.TextBox1})
        Me.Detail.Height = 2.981!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'SubReport1
        '
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 2.947!
        Me.SubReport1.Left = CType(0!, Single)
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = CType(3.72529E-09!, Single)
        Me.SubReport1.Width = CType(3.885!, Single)
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ZaimuShihyoKbn"
        Me.TextBox1.Height = 0.2188977!
        Me.TextBox1.Left = CType(0!, Single)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Red"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = CType(2.301969!, Single)
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = CType(0.7188977!, Single)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtDisclaimer, Me.txtPage, Me.txtChui, Me.lblIdFooter})
        Me.PageFooter.Height = 1.294!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 0.895!
        Me.txtDisclaimer.Left = CType(0!, Single)
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 1, 0, 0)
        Me.txtDisclaimer.Style = "font-size: 8.25pt; text-align: left; vertical-align: top; ddo-char-set: 1"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー２行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー３行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー４行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー５行目"
        Me.txtDisclaimer.Top = CType(0!, Single)
        Me.txtDisclaimer.Width = CType(7.086618!, Single)
        '
        'txtPage
        '
        Me.txtPage.Height = 0.1968504!
        Me.txtPage.Left = CType(3.466!, Single)
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = CType(0.9!, Single)
        Me.txtPage.Width = CType(0.5905511!, Single)
        '
        'txtChui
        '
        Me.txtChui.Height = 0.1968504!
        Me.txtChui.Left = CType(5.467!, Single)
        Me.txtChui.MultiLine = False
        Me.txtChui.Name = "txtChui"
        Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
        Me.txtChui.Top = CType(0.895!, Single)
        Me.txtChui.Width = CType(1.923551!, Single)
        '
        'lblIdFooter
        '
        Me.lblIdFooter.Height = 0.1968504!
        Me.lblIdFooter.HyperLink = Nothing
        Me.lblIdFooter.Left = CType(5.467!, Single)
        Me.lblIdFooter.Name = "lblIdFooter"
        Me.lblIdFooter.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.lblIdFooter.Text = "NN-S20/02601"
        Me.lblIdFooter.Top = CType(1.092!, Single)
        Me.lblIdFooter.Width = CType(1.924!, Single)
        '
        'rptZaimuShihyoMain
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
        Me.PageSettings.Margins.Bottom = CType(0.39!, Single)
        Me.PageSettings.Margins.Left = CType(0.35!, Single)
        Me.PageSettings.Margins.Right = CType(0!, Single)
        Me.PageSettings.Margins.Top = CType(0.39!, Single)
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.802552!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: " & _
                    "Black; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGyoushu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinChuBunruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyoushuNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChuBunruiNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblGyoushu As DataDynamics.ActiveReports.Label
    Private WithEvents txtJugyoinChuBunruiKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtGyoushuNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChuBunruiNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label
End Class
