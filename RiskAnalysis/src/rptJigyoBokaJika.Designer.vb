<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptJigyoBokaJika
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport は、レポート定義をクリーンアップするために、dispose をオーバーライドします。

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'レポート デザイナで必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    ' メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    ' Active Reports デザイナを使用して変更できます。
    '*****************************************************************************
    '  機能：ActiveReport デザイナでの変更を可能とするために、このメソッド内
    '        を変更しないでください。コード エディタを使用して変更は行わないで
    '        ください。
    '*****************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptJigyoBokaJika))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.Label31 = New DataDynamics.ActiveReports.Label()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.subRptSisan = New DataDynamics.ActiveReports.SubReport()
        Me.subRptHusai = New DataDynamics.ActiveReports.SubReport()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.Label32 = New DataDynamics.ActiveReports.Label()
        Me.Label72 = New DataDynamics.ActiveReports.Label()
        Me.Label73 = New DataDynamics.ActiveReports.Label()
        Me.txtKazeiHoshogaku = New DataDynamics.ActiveReports.TextBox()
        Me.txtFukumiSoneki = New DataDynamics.ActiveReports.TextBox()
        Me.Line2 = New DataDynamics.ActiveReports.Line()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.txtHojinZei = New DataDynamics.ActiveReports.TextBox()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.lblTani1 = New DataDynamics.ActiveReports.Label()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.subRep = New DataDynamics.ActiveReports.SubReport()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        Me.lblIdFooter = New DataDynamics.ActiveReports.Label()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHoshogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukumiSoneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTani1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtDisclaimer, Me.Shape1, Me.Label31, Me.lblSakuseibi, Me.Label2, Me.Line1, Me.Label1, Me.subRptSisan, Me.subRptHusai, Me.Label30, Me.Label32, Me.Label72, Me.Label73, Me.txtKazeiHoshogaku, Me.txtFukumiSoneki, Me.Line2, Me.Line3, Me.Label3, Me.txtHojinZei, Me.Label4, Me.lblTani1})
        Me.PageHeader.Height = 6.671!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 1.26!
        Me.txtDisclaimer.Left = 0.0!
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 1, 0, 0)
        Me.txtDisclaimer.Style = "font-size: 8.25pt; text-align: left; vertical-align: top; ddo-char-set: 1"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー２行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディ" & _
            "スクレーマー３行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー４行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー５行目"
        Me.txtDisclaimer.Top = 4.792!
        Me.txtDisclaimer.Width = 7.086618!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.7070944!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 4.053!
        Me.Shape1.Width = 7.437796!
        '
        'Label31
        '
        Me.Label31.Height = 0.3430005!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "background-color: Gray; color: White; font-size: 9.75pt; font-weight: bold; text-" & _
            "align: center; vertical-align: middle"
        Me.Label31.Text = ""
        Me.Label31.Top = 4.417!
        Me.Label31.Width = 5.598!
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.1459154!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.408!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = ""
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.104!
        Me.lblSakuseibi.Width = 0.9889998!
        '
        'Label2
        '
        Me.Label2.Height = 0.146063!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.909418!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: right"
        Me.Label2.Text = "出力日："
        Me.Label2.Top = 0.104063!
        Me.Label2.Width = 0.4985271!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.27!
        Me.Line1.Width = 7.468896!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 7.468896!
        Me.Line1.Y1 = 0.27!
        Me.Line1.Y2 = 0.27!
        '
        'Label1
        '
        Me.Label1.Height = 0.238!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Meiryo UI; font-size: 14.25pt; font-weight: bold"
        Me.Label1.Text = "【事業継続保障対策シミュレーション】簿価時価方式による算出"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 5.562!
        '
        'subRptSisan
        '
        Me.subRptSisan.CloseBorder = False
        Me.subRptSisan.Height = 3.244!
        Me.subRptSisan.Left = 0.01!
        Me.subRptSisan.Name = "subRptSisan"
        Me.subRptSisan.Report = Nothing
        Me.subRptSisan.ReportName = "subRptSisan"
        Me.subRptSisan.Top = 0.53!
        Me.subRptSisan.Width = 3.568!
        '
        'subRptHusai
        '
        Me.subRptHusai.CloseBorder = False
        Me.subRptHusai.Height = 3.243906!
        Me.subRptHusai.Left = 3.897!
        Me.subRptHusai.Name = "subRptHusai"
        Me.subRptHusai.Report = Nothing
        Me.subRptHusai.ReportName = "subRptHusai"
        Me.subRptHusai.Top = 0.53!
        Me.subRptHusai.Width = 3.572001!
        '
        'Label30
        '
        Me.Label30.Height = 0.3430712!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: Gray; color: White; font-size: 9.75pt; font-weight: bold; text-" & _
            "align: center; vertical-align: middle"
        Me.Label30.Text = "含み損益"
        Me.Label30.Top = 4.064!
        Me.Label30.Width = 5.598!
        '
        'Label32
        '
        Me.Label32.Height = 0.1920005!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 1.687!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: White; font-size: 9pt; font-weight: bold; text-align: center; vertical-ali" & _
            "gn: middle"
        Me.Label32.Text = "法人税課税を考慮した合計必要保障額"
        Me.Label32.Top = 4.407094!
        Me.Label32.Width = 2.4!
        '
        'Label72
        '
        Me.Label72.Height = 0.1940944!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 7.144001!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = "千円"
        Me.Label72.Top = 4.151094!
        Me.Label72.Width = 0.2789998!
        '
        'Label73
        '
        Me.Label73.Height = 0.1940944!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 7.144001!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = "千円"
        Me.Label73.Top = 4.501094!
        Me.Label73.Width = 0.2789998!
        '
        'txtKazeiHoshogaku
        '
        Me.txtKazeiHoshogaku.DataField = "HitsuyoHoshoGaku"
        Me.txtKazeiHoshogaku.Height = 0.2909452!
        Me.txtKazeiHoshogaku.Left = 5.635!
        Me.txtKazeiHoshogaku.Name = "txtKazeiHoshogaku"
        Me.txtKazeiHoshogaku.OutputFormat = resources.GetString("txtKazeiHoshogaku.OutputFormat")
        Me.txtKazeiHoshogaku.Style = "color: Tomato; font-family: Meiryo UI; font-size: 14.25pt; font-weight: bold; te" & _
            "xt-align: right; vertical-align: middle"
        Me.txtKazeiHoshogaku.Text = "123,456,789"
        Me.txtKazeiHoshogaku.Top = 4.438!
        Me.txtKazeiHoshogaku.Width = 1.475!
        '
        'txtFukumiSoneki
        '
        Me.txtFukumiSoneki.DataField = "FukumiSoneki"
        Me.txtFukumiSoneki.Height = 0.301181!
        Me.txtFukumiSoneki.Left = 5.635!
        Me.txtFukumiSoneki.Name = "txtFukumiSoneki"
        Me.txtFukumiSoneki.OutputFormat = resources.GetString("txtFukumiSoneki.OutputFormat")
        Me.txtFukumiSoneki.Style = "color: Red; font-family: Meiryo UI; font-size: 14.25pt; font-weight: bold; text-" & _
            "align: right; vertical-align: middle"
        Me.txtFukumiSoneki.Text = "-123,456,789"
        Me.txtFukumiSoneki.Top = 4.085!
        Me.txtFukumiSoneki.Width = 1.475!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 4.407094!
        Me.Line2.Width = 7.437796!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.437796!
        Me.Line2.Y1 = 4.407094!
        Me.Line2.Y2 = 4.407094!
        '
        'Line3
        '
        Me.Line3.Height = 0.6950727!
        Me.Line3.Left = 5.598!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 4.064!
        Me.Line3.Width = 0.0004959106!
        Me.Line3.X1 = 5.598!
        Me.Line3.X2 = 5.598496!
        Me.Line3.Y1 = 4.064!
        Me.Line3.Y2 = 4.759073!
        '
        'Label3
        '
        Me.Label3.Height = 0.182!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.664!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: White; font-size: 9pt; font-weight: bold; text-align: right; vertical-align" & _
            ": bottom"
        Me.Label3.Text = "（含み損×"
        Me.Label3.Top = 4.588!
        Me.Label3.Width = 1.04!
        '
        'txtHojinZei
        '
        Me.txtHojinZei.DataField = "HoujinKoryoGaku"
        Me.txtHojinZei.Height = 0.1809995!
        Me.txtHojinZei.Left = 2.709!
        Me.txtHojinZei.Name = "txtHojinZei"
        Me.txtHojinZei.OutputFormat = resources.GetString("txtHojinZei.OutputFormat")
        Me.txtHojinZei.Style = "color: White; font-family: Meiryo UI; font-size: 9pt; font-weight: bold; text-alig" & _
            "n: center; vertical-align: bottom"
        Me.txtHojinZei.Text = "XXXX"
        Me.txtHojinZei.Top = 4.578!
        Me.txtHojinZei.Width = 0.555!
        '
        'Label4
        '
        Me.Label4.Height = 0.1819998!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.269!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: White; font-size: 9pt; font-weight: bold; text-align: left; vertical-align" & _
            ": bottom"
        Me.Label4.Text = "倍）"
        Me.Label4.Top = 4.589!
        Me.Label4.Width = 0.8099999!
        '
        'lblTani1
        '
        Me.lblTani1.Height = 0.1968504!
        Me.lblTani1.HyperLink = Nothing
        Me.lblTani1.Left = 6.668!
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Style = "vertical-align: bottom"
        Me.lblTani1.Text = "(単位：千円)"
        Me.lblTani1.Top = 0.33!
        Me.lblTani1.Width = 0.7390005!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Height = 0.0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.subRep, Me.txtPage, Me.txtChui, Me.lblIdFooter})
        Me.PageFooter.Height = 3.312!
        Me.PageFooter.Name = "PageFooter"
        '
        'subRep
        '
        Me.subRep.CloseBorder = False
        Me.subRep.Height = 2.902!
        Me.subRep.Left = 0.0!
        Me.subRep.Name = "subRep"
        Me.subRep.Report = Nothing
        Me.subRep.ReportName = "subRep"
        Me.subRep.Top = 0.0!
        Me.subRep.Visible = False
        Me.subRep.Width = 7.448035!
        '
        'txtPage
        '
        Me.txtPage.Height = 0.197!
        Me.txtPage.Left = 3.346!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 2.912!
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
        Me.txtChui.Top = 2.918!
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
        Me.lblIdFooter.Top = 3.115!
        Me.lblIdFooter.Width = 1.924!
        '
        'rptJigyoBokaJika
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
        Me.PrintWidth = 7.469001!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-si" & _
                    "ze: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHoshogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukumiSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTani1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIdFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents subRep As DataDynamics.ActiveReports.SubReport
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents subRptSisan As DataDynamics.ActiveReports.SubReport
    Private WithEvents subRptHusai As DataDynamics.ActiveReports.SubReport
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents Label73 As DataDynamics.ActiveReports.Label
    Private WithEvents txtKazeiHoshogaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtFukumiSoneki As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents txtHojinZei As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblTani1 As DataDynamics.ActiveReports.Label
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblIdFooter As DataDynamics.ActiveReports.Label
End Class
