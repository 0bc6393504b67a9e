<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimuKyoukaSenryaku
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReports Designer が要求します
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub


    'ActiveReports Designer で必要です
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '注意: 以降のプロシージャは、ActiveReports Designer で必要です。
    'ActiveReports 構成を使用して変更することができます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuKyoukaSenryaku))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label
        Me.Shape19 = New DataDynamics.ActiveReports.Shape
        Me.Shape15 = New DataDynamics.ActiveReports.Shape
        Me.Shape8 = New DataDynamics.ActiveReports.Shape
        Me.Shape3 = New DataDynamics.ActiveReports.Shape
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Shape5 = New DataDynamics.ActiveReports.Shape
        Me.Shape14 = New DataDynamics.ActiveReports.Shape
        Me.Shape13 = New DataDynamics.ActiveReports.Shape
        Me.Shape10 = New DataDynamics.ActiveReports.Shape
        Me.txtCalc4_Total = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc4_1 = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc3_1 = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc3_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc3_Total = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc2_Total = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc1_Total = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc2_1 = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc1_3 = New DataDynamics.ActiveReports.TextBox
        Me.txtCalc1_1 = New DataDynamics.ActiveReports.TextBox
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Shape4 = New DataDynamics.ActiveReports.Shape
        Me.txtCalc1_2 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.lblYokinZokaBiko = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPage = New DataDynamics.ActiveReports.TextBox
        Me.txtChui = New DataDynamics.ActiveReports.TextBox
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc4_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblYokinZokaBiko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.Label2, Me.Line1, Me.lblSakuseibi, Me.Shape19, Me.Shape15, Me.Shape8, Me.Shape3, Me.Shape2, Me.Shape1, Me.Shape5, Me.Shape14, Me.Shape13, Me.Shape10, Me.txtCalc4_Total, Me.txtCalc4_1, Me.txtCalc3_1, Me.txtCalc3_2, Me.txtCalc3_Total, Me.txtCalc2_Total, Me.txtCalc1_Total, Me.txtCalc2_1, Me.txtCalc1_3, Me.txtCalc1_1, Me.Label11, Me.Label9, Me.Label5, Me.Label3, Me.Label6, Me.Label7, Me.Label8, Me.Label10, Me.Label12, Me.Label15, Me.Label17, Me.Label18, Me.Label20, Me.Label26, Me.Label27, Me.Label28, Me.Label33, Me.Label34, Me.Label37, Me.Label38, Me.Label39, Me.Label42, Me.Label43, Me.Label44, Me.Label48, Me.Label50, Me.Label51, Me.Label53, Me.Label56, Me.Label57, Me.Shape4, Me.txtCalc1_2, Me.Label1, Me.Label13, Me.lblYokinZokaBiko, Me.Label4, Me.Label14})
        Me.PageHeader.Height = 5.104167!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 14.25pt; font-weight: bold"
        Me.lblTitle.Text = "【財務強化対策シミュレーション】戦略資金の算定"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.27126!
        '
        'Label2
        '
        Me.Label2.Height = 0.146063!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.070473!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.Label2.Text = "出力日："
        Me.Label2.Top = 0.1535433!
        Me.Label2.Width = 0.4181104!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2889764!
        Me.Line1.Width = 7.468896!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.468896!
        Me.Line1.Y1 = 0.2889764!
        Me.Line1.Y2 = 0.2889764!
        '
        'lblSakuseibi
        '
        Me.lblSakuseibi.Height = 0.1459154!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.489!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.1536063!
        Me.lblSakuseibi.Width = 0.9185042!
        '
        'Shape19
        '
        Me.Shape19.Height = 0.291!
        Me.Shape19.Left = 5.848425!
        Me.Shape19.Name = "Shape19"
        Me.Shape19.RoundingRadius = 9.999999!
        Me.Shape19.Top = 4.462599!
        Me.Shape19.Width = 1.062992!
        '
        'Shape15
        '
        Me.Shape15.Height = 0.291!
        Me.Shape15.Left = 5.848425!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = 9.999999!
        Me.Shape15.Top = 3.322047!
        Me.Shape15.Width = 1.062992!
        '
        'Shape8
        '
        Me.Shape8.Height = 0.291!
        Me.Shape8.Left = 5.848425!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 2.182284!
        Me.Shape8.Width = 1.062992!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.291!
        Me.Shape3.Left = 5.848425!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 1.041339!
        Me.Shape3.Width = 1.062992!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.291!
        Me.Shape2.Left = 3.931953!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 1.040945!
        Me.Shape2.Width = 1.062992!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.2913387!
        Me.Shape1.Left = 0.1500633!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 1.041339!
        Me.Shape1.Width = 1.062992!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.291!
        Me.Shape5.Left = 0.1500638!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 2.182284!
        Me.Shape5.Width = 1.062992!
        '
        'Shape14
        '
        Me.Shape14.Height = 0.291!
        Me.Shape14.Left = 2.040615!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = 9.999999!
        Me.Shape14.Top = 3.322835!
        Me.Shape14.Width = 1.062992!
        '
        'Shape13
        '
        Me.Shape13.Height = 0.291!
        Me.Shape13.Left = 0.1501271!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = 9.999999!
        Me.Shape13.Top = 3.322346!
        Me.Shape13.Width = 1.062992!
        '
        'Shape10
        '
        Me.Shape10.Height = 0.291!
        Me.Shape10.Left = 0.1500633!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = 9.999999!
        Me.Shape10.Top = 4.462599!
        Me.Shape10.Width = 1.062992!
        '
        'txtCalc4_Total
        '
        Me.txtCalc4_Total.DataField = "Total4"
        Me.txtCalc4_Total.Height = 0.198!
        Me.txtCalc4_Total.Left = 5.848425!
        Me.txtCalc4_Total.Name = "txtCalc4_Total"
        Me.txtCalc4_Total.OutputFormat = resources.GetString("txtCalc4_Total.OutputFormat")
        Me.txtCalc4_Total.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc4_Total.Text = "123,456,789"
        Me.txtCalc4_Total.Top = 4.51378!
        Me.txtCalc4_Total.Width = 1.003937!
        '
        'txtCalc4_1
        '
        Me.txtCalc4_1.DataField = "GenkinYokinZoka"
        Me.txtCalc4_1.Height = 0.198!
        Me.txtCalc4_1.Left = 0.1500633!
        Me.txtCalc4_1.Name = "txtCalc4_1"
        Me.txtCalc4_1.OutputFormat = resources.GetString("txtCalc4_1.OutputFormat")
        Me.txtCalc4_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc4_1.Text = "123,456,789"
        Me.txtCalc4_1.Top = 4.51378!
        Me.txtCalc4_1.Width = 1.003937!
        '
        'txtCalc3_1
        '
        Me.txtCalc3_1.DataField = "EigyoCashFlow"
        Me.txtCalc3_1.Height = 0.1979167!
        Me.txtCalc3_1.Left = 0.1501271!
        Me.txtCalc3_1.Name = "txtCalc3_1"
        Me.txtCalc3_1.OutputFormat = resources.GetString("txtCalc3_1.OutputFormat")
        Me.txtCalc3_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc3_1.Text = "123,456,789"
        Me.txtCalc3_1.Top = 3.373528!
        Me.txtCalc3_1.Width = 1.003937!
        '
        'txtCalc3_2
        '
        Me.txtCalc3_2.DataField = "TosiCashFlow"
        Me.txtCalc3_2.Height = 0.198!
        Me.txtCalc3_2.Left = 2.040615!
        Me.txtCalc3_2.Name = "txtCalc3_2"
        Me.txtCalc3_2.OutputFormat = resources.GetString("txtCalc3_2.OutputFormat")
        Me.txtCalc3_2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc3_2.Text = "123,456,789"
        Me.txtCalc3_2.Top = 3.374016!
        Me.txtCalc3_2.Width = 1.003937!
        '
        'txtCalc3_Total
        '
        Me.txtCalc3_Total.DataField = "Total3"
        Me.txtCalc3_Total.Height = 0.198!
        Me.txtCalc3_Total.Left = 5.848425!
        Me.txtCalc3_Total.Name = "txtCalc3_Total"
        Me.txtCalc3_Total.OutputFormat = resources.GetString("txtCalc3_Total.OutputFormat")
        Me.txtCalc3_Total.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc3_Total.Text = "123,456,789"
        Me.txtCalc3_Total.Top = 3.37323!
        Me.txtCalc3_Total.Width = 1.003937!
        '
        'txtCalc2_Total
        '
        Me.txtCalc2_Total.DataField = "Total2"
        Me.txtCalc2_Total.Height = 0.198!
        Me.txtCalc2_Total.Left = 5.848362!
        Me.txtCalc2_Total.Name = "txtCalc2_Total"
        Me.txtCalc2_Total.OutputFormat = resources.GetString("txtCalc2_Total.OutputFormat")
        Me.txtCalc2_Total.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc2_Total.Text = "123,456,789"
        Me.txtCalc2_Total.Top = 2.233347!
        Me.txtCalc2_Total.Width = 1.003937!
        '
        'txtCalc1_Total
        '
        Me.txtCalc1_Total.DataField = "Total1"
        Me.txtCalc1_Total.Height = 0.198!
        Me.txtCalc1_Total.Left = 5.848425!
        Me.txtCalc1_Total.Name = "txtCalc1_Total"
        Me.txtCalc1_Total.OutputFormat = resources.GetString("txtCalc1_Total.OutputFormat")
        Me.txtCalc1_Total.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc1_Total.Text = "123,456,789"
        Me.txtCalc1_Total.Top = 1.09252!
        Me.txtCalc1_Total.Width = 1.003937!
        '
        'txtCalc2_1
        '
        Me.txtCalc2_1.DataField = "ZeibikiGoRieki"
        Me.txtCalc2_1.Height = 0.1979167!
        Me.txtCalc2_1.Left = 0.1500638!
        Me.txtCalc2_1.Name = "txtCalc2_1"
        Me.txtCalc2_1.OutputFormat = resources.GetString("txtCalc2_1.OutputFormat")
        Me.txtCalc2_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc2_1.Text = "123,456,789"
        Me.txtCalc2_1.Top = 2.233465!
        Me.txtCalc2_1.Width = 1.003937!
        '
        'txtCalc1_3
        '
        Me.txtCalc1_3.DataField = "GinkoHensai"
        Me.txtCalc1_3.Height = 0.198!
        Me.txtCalc1_3.Left = 3.931953!
        Me.txtCalc1_3.Name = "txtCalc1_3"
        Me.txtCalc1_3.OutputFormat = resources.GetString("txtCalc1_3.OutputFormat")
        Me.txtCalc1_3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc1_3.Text = "123,456,789"
        Me.txtCalc1_3.Top = 1.092126!
        Me.txtCalc1_3.Width = 1.003937!
        '
        'txtCalc1_1
        '
        Me.txtCalc1_1.DataField = "ZeibikiMaeRieki"
        Me.txtCalc1_1.Height = 0.1979167!
        Me.txtCalc1_1.Left = 0.1500633!
        Me.txtCalc1_1.Name = "txtCalc1_1"
        Me.txtCalc1_1.OutputFormat = resources.GetString("txtCalc1_1.OutputFormat")
        Me.txtCalc1_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc1_1.Text = "123,456,789"
        Me.txtCalc1_1.Top = 1.09252!
        Me.txtCalc1_1.Width = 1.003937!
        '
        'Label11
        '
        Me.Label11.Height = 0.1980316!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.848362!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label11.Text = ""
        Me.Label11.Top = 0.8330709!
        Me.Label11.Width = 1.062599!
        '
        'Label9
        '
        Me.Label9.Height = 0.1980316!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.796457!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label9.Text = "年間銀行返済額"
        Me.Label9.Top = 0.8326772!
        Me.Label9.Width = 1.290552!
        '
        'Label5
        '
        Me.Label5.Height = 0.1980316!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1499999!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label5.Text = "当期純利益"
        Me.Label5.Top = 0.8330709!
        Me.Label5.Width = 1.062598!
        '
        'Label3
        '
        Me.Label3.Height = 0.2362205!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.318092E-05!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: DarkBlue; color: White; font-size: 12pt; font-weight: bold; text" & _
            "-align: center; vertical-align: middle"
        Me.Label3.Text = "戦略資金①"
        Me.Label3.Top = 0.573347!
        Me.Label3.Width = 1.023622!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.235362!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label6.Text = "千円"
        Me.Label6.Top = 1.102905!
        Me.Label6.Width = 0.4330709!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.642953!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label7.Text = "－"
        Me.Label7.Top = 1.102945!
        Me.Label7.Width = 0.2362205!
        '
        'Label8
        '
        Me.Label8.Height = 0.198!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.040222!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "千円"
        Me.Label8.Top = 1.101969!
        Me.Label8.Width = 0.4330709!
        '
        'Label10
        '
        Me.Label10.Height = 0.198!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.963056!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label10.Text = "千円"
        Me.Label10.Top = 1.10315!
        Me.Label10.Width = 0.4330709!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.55282!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label12.Text = "＝"
        Me.Label12.Top = 1.102756!
        Me.Label12.Width = 0.2362205!
        '
        'Label15
        '
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.745197!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label15.Text = "＋"
        Me.Label15.Top = 1.102645!
        Me.Label15.Width = 0.2362205!
        '
        'Label17
        '
        Me.Label17.Height = 0.1980316!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label17.Text = "税引前当期純利益"
        Me.Label17.Top = 1.974016!
        Me.Label17.Width = 1.408268!
        '
        'Label18
        '
        Me.Label18.Height = 0.1979167!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0001270771!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: DarkBlue; color: White; font-size: 10pt; font-weight: bold; text" & _
            "-align: center; vertical-align: bottom"
        Me.Label18.Text = "戦略資金②"
        Me.Label18.Top = 1.724527!
        Me.Label18.Width = 0.7188979!
        '
        'Label20
        '
        Me.Label20.Height = 0.198!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.235039!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "千円"
        Me.Label20.Top = 2.243307!
        Me.Label20.Width = 0.4330709!
        '
        'Label26
        '
        Me.Label26.Height = 0.1980316!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.848362!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label26.Text = ""
        Me.Label26.Top = 1.974016!
        Me.Label26.Width = 1.062599!
        '
        'Label27
        '
        Me.Label27.Height = 0.198!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 6.963056!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label27.Text = "千円"
        Me.Label27.Top = 2.244094!
        Me.Label27.Width = 0.4330709!
        '
        'Label28
        '
        Me.Label28.Height = 0.1979167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.55282!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label28.Text = "＝"
        Me.Label28.Top = 2.243701!
        Me.Label28.Width = 0.2362205!
        '
        'Label33
        '
        Me.Label33.Height = 0.1980316!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 1.919212!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label33.Text = "投資キャッシュ・フロー"
        Me.Label33.Top = 3.114565!
        Me.Label33.Width = 1.404267!
        '
        'Label34
        '
        Me.Label34.Height = 0.1980316!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label34.Text = "営業キャッシュ・フロー"
        Me.Label34.Top = 3.114174!
        Me.Label34.Width = 1.408268!
        '
        'Label37
        '
        Me.Label37.Height = 0.198!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.235103!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label37.Text = "千円"
        Me.Label37.Top = 3.38337!
        Me.Label37.Width = 0.4330709!
        '
        'Label38
        '
        Me.Label38.Height = 0.1979167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.758606!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label38.Text = "＋"
        Me.Label38.Top = 3.383835!
        Me.Label38.Width = 0.2362205!
        '
        'Label39
        '
        Me.Label39.Height = 0.198!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.135354!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label39.Text = "千円"
        Me.Label39.Top = 3.383747!
        Me.Label39.Width = 0.4330709!
        '
        'Label42
        '
        Me.Label42.Height = 0.1980316!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 5.640158!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label42.Text = "フリーキャッシュ・フロー"
        Me.Label42.Top = 3.113899!
        Me.Label42.Width = 1.416929!
        '
        'Label43
        '
        Me.Label43.Height = 0.198!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.963055!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label43.Text = "千円"
        Me.Label43.Top = 3.383858!
        Me.Label43.Width = 0.4330709!
        '
        'Label44
        '
        Me.Label44.Height = 0.1979167!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.55282!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label44.Text = "＝"
        Me.Label44.Top = 3.383583!
        Me.Label44.Width = 0.2362205!
        '
        'Label48
        '
        Me.Label48.Height = 0.1980316!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.848362!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label48.Text = ""
        Me.Label48.Top = 4.254215!
        Me.Label48.Width = 1.062599!
        '
        'Label50
        '
        Me.Label50.Height = 0.1980316!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label50.Text = "現金及び預金の増加額"
        Me.Label50.Top = 4.254332!
        Me.Label50.Width = 1.670473!
        '
        'Label51
        '
        Me.Label51.Height = 0.2362205!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: DarkBlue; color: White; font-size: 12pt; font-weight: bold; text" & _
            "-align: center; vertical-align: middle"
        Me.Label51.Text = "戦略資金④"
        Me.Label51.Top = 3.994488!
        Me.Label51.Width = 1.023622!
        '
        'Label53
        '
        Me.Label53.Height = 0.198!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 1.235039!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label53.Text = "千円"
        Me.Label53.Top = 4.523623!
        Me.Label53.Width = 0.4330709!
        '
        'Label56
        '
        Me.Label56.Height = 0.198!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 6.962765!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label56.Text = "千円"
        Me.Label56.Top = 4.524016!
        Me.Label56.Width = 0.4330709!
        '
        'Label57
        '
        Me.Label57.Height = 0.1979167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 5.552756!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label57.Text = "＝"
        Me.Label57.Top = 4.524017!
        Me.Label57.Width = 0.2362205!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.291!
        Me.Shape4.Left = 2.023874!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 1.042289!
        Me.Shape4.Width = 1.062992!
        '
        'txtCalc1_2
        '
        Me.txtCalc1_2.DataField = "GenkaSyokyaku"
        Me.txtCalc1_2.Height = 0.198!
        Me.txtCalc1_2.Left = 2.023937!
        Me.txtCalc1_2.Name = "txtCalc1_2"
        Me.txtCalc1_2.OutputFormat = resources.GetString("txtCalc1_2.OutputFormat")
        Me.txtCalc1_2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11pt; text-align: right; vertical-align: midd" & _
            "le"
        Me.txtCalc1_2.Text = "123,456,789"
        Me.txtCalc1_2.Top = 1.092408!
        Me.txtCalc1_2.Width = 1.003937!
        '
        'Label1
        '
        Me.Label1.Height = 0.1980316!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.919086!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 11pt; text-align: center; vertical-align: bottom"
        Me.Label1.Text = "減価償却費"
        Me.Label1.Top = 0.8340207!
        Me.Label1.Width = 1.290552!
        '
        'Label13
        '
        Me.Label13.Height = 0.198!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.121575!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label13.Text = "千円"
        Me.Label13.Top = 1.103038!
        Me.Label13.Width = 0.4330709!
        '
        'lblYokinZokaBiko
        '
        Me.lblYokinZokaBiko.DataField = "GenkinYokinZokaBiko"
        Me.lblYokinZokaBiko.Height = 0.1980316!
        Me.lblYokinZokaBiko.HyperLink = Nothing
        Me.lblYokinZokaBiko.Left = 1.834252!
        Me.lblYokinZokaBiko.Name = "lblYokinZokaBiko"
        Me.lblYokinZokaBiko.Style = "font-size: 11pt; text-align: left; vertical-align: middle"
        Me.lblYokinZokaBiko.Text = "選択情報"
        Me.lblYokinZokaBiko.Top = 4.524016!
        Me.lblYokinZokaBiko.Width = 3.219686!
        '
        'Label4
        '
        Me.Label4.Height = 0.2362205!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: DarkBlue; color: White; font-size: 12pt; font-weight: bold; text" & _
            "-align: center; vertical-align: middle"
        Me.Label4.Text = "戦略資金③"
        Me.Label4.Top = 2.854331!
        Me.Label4.Width = 1.023622!
        '
        'Label14
        '
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.341935E-05!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: DarkBlue; color: White; font-size: 12pt; font-weight: bold; text" & _
            "-align: center; vertical-align: middle"
        Me.Label14.Text = "戦略資金②"
        Me.Label14.Top = 1.725198!
        Me.Label14.Width = 1.023622!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtDisclaimer})
        Me.Detail.Height = 2.0!
        Me.Detail.Name = "Detail"
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 1.427!
        Me.txtDisclaimer.Left = 0.03149607!
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Style = "font-size: 8.25pt"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目"
        Me.txtDisclaimer.Top = 0.1110236!
        Me.txtDisclaimer.Width = 7.376!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPage, Me.txtChui})
        Me.PageFooter.Height = 0.2501496!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPage
        '
        Me.txtPage.Height = 0.197!
        Me.txtPage.Left = 3.346063!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 0.03267717!
        Me.txtPage.Width = 0.591!
        '
        'txtChui
        '
        Me.txtChui.Height = 0.1968504!
        Me.txtChui.Left = 5.337008!
        Me.txtChui.MultiLine = False
        Me.txtChui.Name = "txtChui"
        Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
        Me.txtChui.Top = 0!
        Me.txtChui.Width = 1.923551!
        '
        'rptZaimuKyoukaSenryaku
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3897638!
        Me.PageSettings.Margins.Left = 0.468504!
        Me.PageSettings.Margins.Right = 0.2007874!
        Me.PageSettings.Margins.Top = 0.3897638!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.448031!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " & _
                    "color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc4_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblYokinZokaBiko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Shape19 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape15 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape8 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape14 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape13 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape10 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtCalc4_Total As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc4_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc3_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc3_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc3_Total As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc2_Total As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc1_Total As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc2_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc1_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtCalc1_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents Label43 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape4 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtCalc1_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblYokinZokaBiko As DataDynamics.ActiveReports.Label
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
End Class
