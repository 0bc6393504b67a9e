<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimukyokaSimuKani
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'AR5 Clean-Up
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimukyokaSimuKani))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.lblTitle = New DataDynamics.ActiveReports.Label()
        Me.lblCaptionSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.txtKijunCaptionMin = New DataDynamics.ActiveReports.TextBox()
        Me.txtKijunCaptionAve = New DataDynamics.ActiveReports.TextBox()
        Me.txtKijunCaptionMax = New DataDynamics.ActiveReports.TextBox()
        Me.Shape5 = New DataDynamics.ActiveReports.Shape()
        Me.Shape4 = New DataDynamics.ActiveReports.Shape()
        Me.Shape3 = New DataDynamics.ActiveReports.Shape()
        Me.Shape6 = New DataDynamics.ActiveReports.Shape()
        Me.Shape2 = New DataDynamics.ActiveReports.Shape()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.txtHokenryoMax = New DataDynamics.ActiveReports.TextBox()
        Me.txtHokenryoAve = New DataDynamics.ActiveReports.TextBox()
        Me.txtHokenryoMin = New DataDynamics.ActiveReports.TextBox()
        Me.txtKijunMin = New DataDynamics.ActiveReports.TextBox()
        Me.txtKijunAve = New DataDynamics.ActiveReports.TextBox()
        Me.txtKijunMax = New DataDynamics.ActiveReports.TextBox()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.Shape7 = New DataDynamics.ActiveReports.Shape()
        Me.Shape8 = New DataDynamics.ActiveReports.Shape()
        Me.Shape9 = New DataDynamics.ActiveReports.Shape()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.txtKijunNm = New DataDynamics.ActiveReports.TextBox()
        Me.txtWariaiMax = New DataDynamics.ActiveReports.TextBox()
        Me.Label28 = New DataDynamics.ActiveReports.Label()
        Me.Label29 = New DataDynamics.ActiveReports.Label()
        Me.Label32 = New DataDynamics.ActiveReports.Label()
        Me.Label33 = New DataDynamics.ActiveReports.Label()
        Me.txtWariaiAve = New DataDynamics.ActiveReports.TextBox()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.txtWariaiMin = New DataDynamics.ActiveReports.TextBox()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.Label15 = New DataDynamics.ActiveReports.Label()
        Me.txtId = New DataDynamics.ActiveReports.TextBox()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        Me.GHZaiKyouka = New DataDynamics.ActiveReports.GroupHeader()
        Me.Line2 = New DataDynamics.ActiveReports.Line()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.GFZaiKyouka = New DataDynamics.ActiveReports.GroupFooter()
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunCaptionMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunCaptionAve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunCaptionMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHokenryoMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHokenryoAve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHokenryoMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunAve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWariaiMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWariaiAve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWariaiMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.lblCaptionSakuseibi, Me.Line1, Me.lblSakuseibi})
        Me.PageHeader.Height = 0.2916666!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 14.25pt; font-weight: bold"
        Me.lblTitle.Text = "【財務強化対策シミュレーション】簡易式による算出"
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
        Me.lblSakuseibi.Height = 0.1574803!
        Me.lblSakuseibi.HyperLink = Nothing
        Me.lblSakuseibi.Left = 6.299212!
        Me.lblSakuseibi.Name = "lblSakuseibi"
        Me.lblSakuseibi.Style = "vertical-align: bottom"
        Me.lblSakuseibi.Text = "2019年12月31日"
        Me.lblSakuseibi.Top = 0.09251972!
        Me.lblSakuseibi.Width = 0.9842521!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKijunCaptionMin, Me.txtKijunCaptionAve, Me.txtKijunCaptionMax, Me.Shape5, Me.Shape4, Me.Shape3, Me.Shape6, Me.Shape2, Me.Shape1, Me.txtHokenryoMax, Me.txtHokenryoAve, Me.txtHokenryoMin, Me.txtKijunMin, Me.txtKijunAve, Me.txtKijunMax, Me.Label13, Me.Label7, Me.Label30, Me.Shape7, Me.Shape8, Me.Shape9, Me.Line3, Me.txtKijunNm, Me.txtWariaiMax, Me.Label28, Me.Label29, Me.Label32, Me.Label33, Me.txtWariaiAve, Me.Label5, Me.Label6, Me.Label8, Me.Label9, Me.txtWariaiMin, Me.Label11, Me.Label12, Me.Label14, Me.Label15, Me.txtId})
        Me.Detail.Height = 1.677083!
        Me.Detail.Name = "Detail"
        '
        'txtKijunCaptionMin
        '
        Me.txtKijunCaptionMin.DataField = "MinShiyouNensu"
        Me.txtKijunCaptionMin.Height = 0.1574803!
        Me.txtKijunCaptionMin.Left = 1.551969!
        Me.txtKijunCaptionMin.MultiLine = False
        Me.txtKijunCaptionMin.Name = "txtKijunCaptionMin"
        Me.txtKijunCaptionMin.Style = "background-color: #FFC0FF; text-align: center; vertical-align: bottom"
        Me.txtKijunCaptionMin.Text = "過去XX期の最低"
        Me.txtKijunCaptionMin.Top = 1.112205!
        Me.txtKijunCaptionMin.Width = 1.181102!
        '
        'txtKijunCaptionAve
        '
        Me.txtKijunCaptionAve.DataField = "AveShiyouNensu"
        Me.txtKijunCaptionAve.Height = 0.1574803!
        Me.txtKijunCaptionAve.Left = 1.551969!
        Me.txtKijunCaptionAve.MultiLine = False
        Me.txtKijunCaptionAve.Name = "txtKijunCaptionAve"
        Me.txtKijunCaptionAve.Style = "background-color: #FFFFC0; text-align: center; vertical-align: bottom"
        Me.txtKijunCaptionAve.Text = "過去XX期の平均"
        Me.txtKijunCaptionAve.Top = 0.6354331!
        Me.txtKijunCaptionAve.Width = 1.181102!
        '
        'txtKijunCaptionMax
        '
        Me.txtKijunCaptionMax.DataField = "MaxShiyouNensu"
        Me.txtKijunCaptionMax.Height = 0.1574803!
        Me.txtKijunCaptionMax.Left = 1.551969!
        Me.txtKijunCaptionMax.MultiLine = False
        Me.txtKijunCaptionMax.Name = "txtKijunCaptionMax"
        Me.txtKijunCaptionMax.Style = "background-color: LightSkyBlue; text-align: center; vertical-align: bottom"
        Me.txtKijunCaptionMax.Text = "過去XX期の最高"
        Me.txtKijunCaptionMax.Top = 0.1354331!
        Me.txtKijunCaptionMax.Width = 1.181102!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.2362205!
        Me.Shape5.Left = 5.417717!
        Me.Shape5.LineWeight = 2.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 1.269685!
        Me.Shape5.Width = 1.454283!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.2362205!
        Me.Shape4.Left = 5.417717!
        Me.Shape4.LineWeight = 2.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 0.7929134!
        Me.Shape4.Width = 1.454283!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.2362205!
        Me.Shape3.Left = 5.417717!
        Me.Shape3.LineWeight = 2.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0.2929134!
        Me.Shape3.Width = 1.454283!
        '
        'Shape6
        '
        Me.Shape6.Height = 0.2362205!
        Me.Shape6.Left = 1.456!
        Me.Shape6.LineWeight = 2.0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 0.293!
        Me.Shape6.Width = 1.374!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.2362205!
        Me.Shape2.Left = 1.456!
        Me.Shape2.LineWeight = 2.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 1.27!
        Me.Shape2.Width = 1.374!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.2362205!
        Me.Shape1.Left = 1.456!
        Me.Shape1.LineWeight = 2.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.793!
        Me.Shape1.Width = 1.374!
        '
        'txtHokenryoMax
        '
        Me.txtHokenryoMax.DataField = "MaxHokenryo"
        Me.txtHokenryoMax.Height = 0.216!
        Me.txtHokenryoMax.Left = 5.428!
        Me.txtHokenryoMax.MultiLine = False
        Me.txtHokenryoMax.Name = "txtHokenryoMax"
        Me.txtHokenryoMax.OutputFormat = resources.GetString("txtHokenryoMax.OutputFormat")
        Me.txtHokenryoMax.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtHokenryoMax.Style = "color: OrangeRed; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; te" & _
            "xt-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtHokenryoMax.Text = "123,456,789"
        Me.txtHokenryoMax.Top = 0.303!
        Me.txtHokenryoMax.Width = 1.333999!
        '
        'txtHokenryoAve
        '
        Me.txtHokenryoAve.DataField = "AveHokenryo"
        Me.txtHokenryoAve.Height = 0.216!
        Me.txtHokenryoAve.Left = 5.428!
        Me.txtHokenryoAve.MultiLine = False
        Me.txtHokenryoAve.Name = "txtHokenryoAve"
        Me.txtHokenryoAve.OutputFormat = resources.GetString("txtHokenryoAve.OutputFormat")
        Me.txtHokenryoAve.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtHokenryoAve.Style = "color: OrangeRed; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; te" & _
            "xt-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtHokenryoAve.Text = "123,456,789"
        Me.txtHokenryoAve.Top = 0.803!
        Me.txtHokenryoAve.Width = 1.334!
        '
        'txtHokenryoMin
        '
        Me.txtHokenryoMin.DataField = "MinHokenryo"
        Me.txtHokenryoMin.Height = 0.216!
        Me.txtHokenryoMin.Left = 5.428!
        Me.txtHokenryoMin.MultiLine = False
        Me.txtHokenryoMin.Name = "txtHokenryoMin"
        Me.txtHokenryoMin.OutputFormat = resources.GetString("txtHokenryoMin.OutputFormat")
        Me.txtHokenryoMin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtHokenryoMin.Style = "color: OrangeRed; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; te" & _
            "xt-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtHokenryoMin.Text = "123,456,789"
        Me.txtHokenryoMin.Top = 1.28!
        Me.txtHokenryoMin.Width = 1.334!
        '
        'txtKijunMin
        '
        Me.txtKijunMin.DataField = "MinRieki"
        Me.txtKijunMin.Height = 0.216!
        Me.txtKijunMin.Left = 1.466!
        Me.txtKijunMin.MultiLine = False
        Me.txtKijunMin.Name = "txtKijunMin"
        Me.txtKijunMin.OutputFormat = resources.GetString("txtKijunMin.OutputFormat")
        Me.txtKijunMin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKijunMin.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text-" & _
            "align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKijunMin.Text = "123,456,789"
        Me.txtKijunMin.Top = 1.28!
        Me.txtKijunMin.Width = 1.254!
        '
        'txtKijunAve
        '
        Me.txtKijunAve.DataField = "AveRieki"
        Me.txtKijunAve.Height = 0.216!
        Me.txtKijunAve.Left = 1.466!
        Me.txtKijunAve.MultiLine = False
        Me.txtKijunAve.Name = "txtKijunAve"
        Me.txtKijunAve.OutputFormat = resources.GetString("txtKijunAve.OutputFormat")
        Me.txtKijunAve.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKijunAve.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text-" & _
            "align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKijunAve.Text = "123,456,789"
        Me.txtKijunAve.Top = 0.803!
        Me.txtKijunAve.Width = 1.254!
        '
        'txtKijunMax
        '
        Me.txtKijunMax.DataField = "MaxRieki"
        Me.txtKijunMax.Height = 0.216!
        Me.txtKijunMax.Left = 1.466!
        Me.txtKijunMax.MultiLine = False
        Me.txtKijunMax.Name = "txtKijunMax"
        Me.txtKijunMax.OutputFormat = resources.GetString("txtKijunMax.OutputFormat")
        Me.txtKijunMax.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKijunMax.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text-" & _
            "align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKijunMax.Text = "123,456,789"
        Me.txtKijunMax.Top = 0.303!
        Me.txtKijunMax.Width = 1.254!
        '
        'Label13
        '
        Me.Label13.Height = 0.236!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.872!
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label13.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label13.Text = "千円"
        Me.Label13.Top = 1.27!
        Me.Label13.Width = 0.357!
        '
        'Label7
        '
        Me.Label7.Height = 0.236!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.872!
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label7.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label7.Text = "千円"
        Me.Label7.Top = 0.793!
        Me.Label7.Width = 0.357!
        '
        'Label30
        '
        Me.Label30.Height = 0.236!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.872!
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label30.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label30.Text = "千円"
        Me.Label30.Top = 0.293!
        Me.Label30.Width = 0.357!
        '
        'Shape7
        '
        Me.Shape7.Height = 0.2362205!
        Me.Shape7.Left = 3.686615!
        Me.Shape7.LineWeight = 2.0!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 9.999999!
        Me.Shape7.Top = 0.2929134!
        Me.Shape7.Width = 1.023622!
        '
        'Shape8
        '
        Me.Shape8.Height = 0.2362205!
        Me.Shape8.Left = 3.686615!
        Me.Shape8.LineWeight = 2.0!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 0.7929134!
        Me.Shape8.Width = 1.023622!
        '
        'Shape9
        '
        Me.Shape9.Height = 0.2362205!
        Me.Shape9.Left = 3.686615!
        Me.Shape9.LineWeight = 2.0!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = 9.999999!
        Me.Shape9.Top = 1.269685!
        Me.Shape9.Width = 1.023622!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.666535!
        Me.Line3.Width = 7.283465!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.283465!
        Me.Line3.Y1 = 1.666535!
        Me.Line3.Y2 = 1.666535!
        '
        'txtKijunNm
        '
        Me.txtKijunNm.Height = 0.7405512!
        Me.txtKijunNm.Left = 0.03937008!
        Me.txtKijunNm.Name = "txtKijunNm"
        Me.txtKijunNm.Style = "font-size: 12pt; text-align: center; vertical-align: middle"
        Me.txtKijunNm.Text = "④" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "法人税、住民税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及び事業税"
        Me.txtKijunNm.Top = 0.4267717!
        Me.txtKijunNm.Width = 1.259843!
        '
        'txtWariaiMax
        '
        Me.txtWariaiMax.DataField = "Shoyo"
        Me.txtWariaiMax.Height = 0.216!
        Me.txtWariaiMax.Left = 3.697!
        Me.txtWariaiMax.MultiLine = False
        Me.txtWariaiMax.Name = "txtWariaiMax"
        Me.txtWariaiMax.OutputFormat = resources.GetString("txtWariaiMax.OutputFormat")
        Me.txtWariaiMax.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtWariaiMax.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text-" & _
            "align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtWariaiMax.Text = "10"
        Me.txtWariaiMax.Top = 0.303!
        Me.txtWariaiMax.Width = 1.003!
        '
        'Label28
        '
        Me.Label28.Height = 0.2362205!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 2.83!
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label28.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label28.Text = "千円"
        Me.Label28.Top = 0.293!
        Me.Label28.Width = 0.357!
        '
        'Label29
        '
        Me.Label29.Height = 0.2362205!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.710237!
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label29.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label29.Text = "％"
        Me.Label29.Top = 0.2929134!
        Me.Label29.Width = 0.2362205!
        '
        'Label32
        '
        Me.Label32.Height = 0.2362205!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.315748!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label32.Text = "×"
        Me.Label32.Top = 0.2929134!
        Me.Label32.Width = 0.2362205!
        '
        'Label33
        '
        Me.Label33.Height = 0.2362205!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.051969!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label33.Text = "＝"
        Me.Label33.Top = 0.2929134!
        Me.Label33.Width = 0.2362205!
        '
        'txtWariaiAve
        '
        Me.txtWariaiAve.DataField = "Shoyo"
        Me.txtWariaiAve.Height = 0.216!
        Me.txtWariaiAve.Left = 3.697!
        Me.txtWariaiAve.MultiLine = False
        Me.txtWariaiAve.Name = "txtWariaiAve"
        Me.txtWariaiAve.OutputFormat = resources.GetString("txtWariaiAve.OutputFormat")
        Me.txtWariaiAve.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtWariaiAve.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text-" & _
            "align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtWariaiAve.Text = "10"
        Me.txtWariaiAve.Top = 0.803!
        Me.txtWariaiAve.Width = 1.003!
        '
        'Label5
        '
        Me.Label5.Height = 0.236!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.83!
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label5.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label5.Text = "千円"
        Me.Label5.Top = 0.793!
        Me.Label5.Width = 0.357!
        '
        'Label6
        '
        Me.Label6.Height = 0.2362205!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.710237!
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label6.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label6.Text = "％"
        Me.Label6.Top = 0.7929134!
        Me.Label6.Width = 0.2362205!
        '
        'Label8
        '
        Me.Label8.Height = 0.2362205!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.315748!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "×"
        Me.Label8.Top = 0.7929134!
        Me.Label8.Width = 0.2362205!
        '
        'Label9
        '
        Me.Label9.Height = 0.2362205!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.051969!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label9.Text = "＝"
        Me.Label9.Top = 0.7929134!
        Me.Label9.Width = 0.2362205!
        '
        'txtWariaiMin
        '
        Me.txtWariaiMin.DataField = "Shoyo"
        Me.txtWariaiMin.Height = 0.216!
        Me.txtWariaiMin.Left = 3.697!
        Me.txtWariaiMin.MultiLine = False
        Me.txtWariaiMin.Name = "txtWariaiMin"
        Me.txtWariaiMin.OutputFormat = resources.GetString("txtWariaiMin.OutputFormat")
        Me.txtWariaiMin.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtWariaiMin.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 12pt; font-weight: normal; text-" & _
            "align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtWariaiMin.Text = "10"
        Me.txtWariaiMin.Top = 1.28!
        Me.txtWariaiMin.Width = 1.003!
        '
        'Label11
        '
        Me.Label11.Height = 0.236!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.83!
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label11.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label11.Text = "千円"
        Me.Label11.Top = 1.27!
        Me.Label11.Width = 0.357!
        '
        'Label12
        '
        Me.Label12.Height = 0.2362205!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.710237!
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New DataDynamics.ActiveReports.PaddingEx(3, 0, 0, 0)
        Me.Label12.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle"
        Me.Label12.Text = "％"
        Me.Label12.Top = 1.269685!
        Me.Label12.Width = 0.2362205!
        '
        'Label14
        '
        Me.Label14.Height = 0.2362205!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.315748!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label14.Text = "×"
        Me.Label14.Top = 1.269685!
        Me.Label14.Width = 0.2362205!
        '
        'Label15
        '
        Me.Label15.Height = 0.2362205!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.051969!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label15.Text = "＝"
        Me.Label15.Top = 1.269685!
        Me.Label15.Width = 0.2362205!
        '
        'txtId
        '
        Me.txtId.DataField = "RowNo"
        Me.txtId.Height = 0.2070866!
        Me.txtId.Left = 0.0!
        Me.txtId.MultiLine = False
        Me.txtId.Name = "txtId"
        Me.txtId.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtId.Style = "background-color: Red; color: Black; font-size: 14.25pt; font-weight: normal; text-" & _
            "align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.txtId.Text = "id"
        Me.txtId.Top = 0.0!
        Me.txtId.Visible = False
        Me.txtId.Width = 0.2102363!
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
        Me.txtChui.Left = 5.337!
        Me.txtChui.MultiLine = False
        Me.txtChui.Name = "txtChui"
        Me.txtChui.Style = "font-size: 8.25pt; text-align: right; vertical-align: middle"
        Me.txtChui.Text = "表紙の注意書きを必ずご確認ください"
        Me.txtChui.Top = 0.0!
        Me.txtChui.Width = 1.923551!
        '
        'GHZaiKyouka
        '
        Me.GHZaiKyouka.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line2, Me.Label1, Me.Label2, Me.Label3})
        Me.GHZaiKyouka.Height = 0.25!
        Me.GHZaiKyouka.Name = "GHZaiKyouka"
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.2397638!
        Me.Line2.Width = 7.283465!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 7.283465!
        Me.Line2.Y1 = 0.2397638!
        Me.Line2.Y2 = 0.2397638!
        '
        'Label1
        '
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.456!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; text-align: center; vertical-align: bottom"
        Me.Label1.Text = "基準値"
        Me.Label1.Top = 0.04291339!
        Me.Label1.Width = 1.374!
        '
        'Label2
        '
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.686615!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; vertical-align: bottom"
        Me.Label2.Text = "保険料に充てる割合"
        Me.Label2.Top = 0.05314961!
        Me.Label2.Width = 1.023622!
        '
        'Label3
        '
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.417717!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; text-align: center; vertical-align: bottom"
        Me.Label3.Text = "年間保険料の目安"
        Me.Label3.Top = 0.05314961!
        Me.Label3.Width = 1.454283!
        '
        'GFZaiKyouka
        '
        Me.GFZaiKyouka.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtDisclaimer})
        Me.GFZaiKyouka.Height = 1.71875!
        Me.GFZaiKyouka.Name = "GFZaiKyouka"
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 1.427!
        Me.txtDisclaimer.Left = 0.0!
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Style = "font-size: 8.25pt"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目"
        Me.txtDisclaimer.Top = 0.08000001!
        Me.txtDisclaimer.Width = 7.376!
        '
        'rptZaimukyokaSimuKani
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
        Me.PrintWidth = 7.283552!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GHZaiKyouka)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GFZaiKyouka)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font" & _
            "-family: MS UI Gothic; ddo-char-set: 128; font-size: 8pt", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCaptionSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunCaptionMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunCaptionAve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunCaptionMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenryoMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenryoAve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenryoMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunAve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWariaiMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWariaiAve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWariaiMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GHZaiKyouka As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GFZaiKyouka As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents lblCaptionSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents txtKijunNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKijunMax As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtWariaiMax As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHokenryoMax As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape6 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtKijunAve As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtWariaiAve As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHokenryoAve As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents txtKijunMin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtWariaiMin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHokenryoMin As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents txtId As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape4 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape7 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape8 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape9 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtKijunCaptionMax As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKijunCaptionAve As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKijunCaptionMin As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
End Class
