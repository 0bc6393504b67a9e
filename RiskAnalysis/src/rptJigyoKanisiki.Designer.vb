<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptJigyoKanisiki
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptJigyoKanisiki))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.Label67 = New DataDynamics.ActiveReports.Label()
        Me.Label64 = New DataDynamics.ActiveReports.Label()
        Me.Label68 = New DataDynamics.ActiveReports.Label()
        Me.Label69 = New DataDynamics.ActiveReports.Label()
        Me.Shape22 = New DataDynamics.ActiveReports.Shape()
        Me.Shape18 = New DataDynamics.ActiveReports.Shape()
        Me.Shape17 = New DataDynamics.ActiveReports.Shape()
        Me.Shape20 = New DataDynamics.ActiveReports.Shape()
        Me.Shape19 = New DataDynamics.ActiveReports.Shape()
        Me.Shape15 = New DataDynamics.ActiveReports.Shape()
        Me.Shape8 = New DataDynamics.ActiveReports.Shape()
        Me.Shape3 = New DataDynamics.ActiveReports.Shape()
        Me.Shape4 = New DataDynamics.ActiveReports.Shape()
        Me.Shape9 = New DataDynamics.ActiveReports.Shape()
        Me.Shape16 = New DataDynamics.ActiveReports.Shape()
        Me.Shape12 = New DataDynamics.ActiveReports.Shape()
        Me.Shape7 = New DataDynamics.ActiveReports.Shape()
        Me.Shape2 = New DataDynamics.ActiveReports.Shape()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.Shape5 = New DataDynamics.ActiveReports.Shape()
        Me.Shape6 = New DataDynamics.ActiveReports.Shape()
        Me.Shape14 = New DataDynamics.ActiveReports.Shape()
        Me.Shape13 = New DataDynamics.ActiveReports.Shape()
        Me.Shape11 = New DataDynamics.ActiveReports.Shape()
        Me.Shape10 = New DataDynamics.ActiveReports.Shape()
        Me.txtCalc4_4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc4_3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc4_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc4_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc3_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc3_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc3_3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc3_4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc3_5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc2_5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc1_4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc1_3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc2_4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc2_3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc2_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc2_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc1_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtCalc1_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtMin = New DataDynamics.ActiveReports.TextBox()
        Me.txtAverage = New DataDynamics.ActiveReports.TextBox()
        Me.txtMax = New DataDynamics.ActiveReports.TextBox()
        Me.Label23 = New DataDynamics.ActiveReports.Label()
        Me.Label11 = New DataDynamics.ActiveReports.Label()
        Me.Label9 = New DataDynamics.ActiveReports.Label()
        Me.Label5 = New DataDynamics.ActiveReports.Label()
        Me.Label1 = New DataDynamics.ActiveReports.Label()
        Me.Label2 = New DataDynamics.ActiveReports.Label()
        Me.lblSakuseibi = New DataDynamics.ActiveReports.Label()
        Me.Label3 = New DataDynamics.ActiveReports.Label()
        Me.Label4 = New DataDynamics.ActiveReports.Label()
        Me.Label6 = New DataDynamics.ActiveReports.Label()
        Me.Label7 = New DataDynamics.ActiveReports.Label()
        Me.Label8 = New DataDynamics.ActiveReports.Label()
        Me.Label10 = New DataDynamics.ActiveReports.Label()
        Me.Label12 = New DataDynamics.ActiveReports.Label()
        Me.Label13 = New DataDynamics.ActiveReports.Label()
        Me.Label14 = New DataDynamics.ActiveReports.Label()
        Me.Label15 = New DataDynamics.ActiveReports.Label()
        Me.Label16 = New DataDynamics.ActiveReports.Label()
        Me.Label17 = New DataDynamics.ActiveReports.Label()
        Me.Label18 = New DataDynamics.ActiveReports.Label()
        Me.Label19 = New DataDynamics.ActiveReports.Label()
        Me.Label20 = New DataDynamics.ActiveReports.Label()
        Me.Label21 = New DataDynamics.ActiveReports.Label()
        Me.Label22 = New DataDynamics.ActiveReports.Label()
        Me.Label24 = New DataDynamics.ActiveReports.Label()
        Me.Label25 = New DataDynamics.ActiveReports.Label()
        Me.Label26 = New DataDynamics.ActiveReports.Label()
        Me.Label27 = New DataDynamics.ActiveReports.Label()
        Me.Label28 = New DataDynamics.ActiveReports.Label()
        Me.Label29 = New DataDynamics.ActiveReports.Label()
        Me.Label30 = New DataDynamics.ActiveReports.Label()
        Me.Label31 = New DataDynamics.ActiveReports.Label()
        Me.Label32 = New DataDynamics.ActiveReports.Label()
        Me.Label33 = New DataDynamics.ActiveReports.Label()
        Me.Label34 = New DataDynamics.ActiveReports.Label()
        Me.Label35 = New DataDynamics.ActiveReports.Label()
        Me.Label36 = New DataDynamics.ActiveReports.Label()
        Me.Label37 = New DataDynamics.ActiveReports.Label()
        Me.Label38 = New DataDynamics.ActiveReports.Label()
        Me.Label39 = New DataDynamics.ActiveReports.Label()
        Me.Label40 = New DataDynamics.ActiveReports.Label()
        Me.Label42 = New DataDynamics.ActiveReports.Label()
        Me.Label43 = New DataDynamics.ActiveReports.Label()
        Me.Label44 = New DataDynamics.ActiveReports.Label()
        Me.Label45 = New DataDynamics.ActiveReports.Label()
        Me.Label46 = New DataDynamics.ActiveReports.Label()
        Me.Label47 = New DataDynamics.ActiveReports.Label()
        Me.Label41 = New DataDynamics.ActiveReports.Label()
        Me.Label48 = New DataDynamics.ActiveReports.Label()
        Me.Label49 = New DataDynamics.ActiveReports.Label()
        Me.Label50 = New DataDynamics.ActiveReports.Label()
        Me.Label51 = New DataDynamics.ActiveReports.Label()
        Me.Label52 = New DataDynamics.ActiveReports.Label()
        Me.Label53 = New DataDynamics.ActiveReports.Label()
        Me.Label54 = New DataDynamics.ActiveReports.Label()
        Me.Label55 = New DataDynamics.ActiveReports.Label()
        Me.Label56 = New DataDynamics.ActiveReports.Label()
        Me.Label57 = New DataDynamics.ActiveReports.Label()
        Me.Label58 = New DataDynamics.ActiveReports.Label()
        Me.Label59 = New DataDynamics.ActiveReports.Label()
        Me.Label60 = New DataDynamics.ActiveReports.Label()
        Me.Label61 = New DataDynamics.ActiveReports.Label()
        Me.Label62 = New DataDynamics.ActiveReports.Label()
        Me.Label63 = New DataDynamics.ActiveReports.Label()
        Me.lblMaxCalc = New DataDynamics.ActiveReports.Label()
        Me.Label65 = New DataDynamics.ActiveReports.Label()
        Me.Label66 = New DataDynamics.ActiveReports.Label()
        Me.lblAveCalc = New DataDynamics.ActiveReports.Label()
        Me.Label71 = New DataDynamics.ActiveReports.Label()
        Me.Label72 = New DataDynamics.ActiveReports.Label()
        Me.lblMinCalc = New DataDynamics.ActiveReports.Label()
        Me.Line1 = New DataDynamics.ActiveReports.Line()
        Me.txtDisclaimer = New DataDynamics.ActiveReports.TextBox()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
        Me.subRep = New DataDynamics.ActiveReports.SubReport()
        Me.txtPage = New DataDynamics.ActiveReports.TextBox()
        Me.txtChui = New DataDynamics.ActiveReports.TextBox()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalc1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAveCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMinCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label67, Me.Label64, Me.Label68, Me.Label69, Me.Shape22, Me.Shape18, Me.Shape17, Me.Shape20, Me.Shape19, Me.Shape15, Me.Shape8, Me.Shape3, Me.Shape4, Me.Shape9, Me.Shape16, Me.Shape12, Me.Shape7, Me.Shape2, Me.Shape1, Me.Shape5, Me.Shape6, Me.Shape14, Me.Shape13, Me.Shape11, Me.Shape10, Me.txtCalc4_4, Me.txtCalc4_3, Me.txtCalc4_2, Me.txtCalc4_1, Me.txtCalc3_1, Me.txtCalc3_2, Me.txtCalc3_3, Me.txtCalc3_4, Me.txtCalc3_5, Me.txtCalc2_5, Me.txtCalc1_4, Me.txtCalc1_3, Me.txtCalc2_4, Me.txtCalc2_3, Me.txtCalc2_2, Me.txtCalc2_1, Me.txtCalc1_2, Me.txtCalc1_1, Me.txtMin, Me.txtAverage, Me.txtMax, Me.Label23, Me.Label11, Me.Label9, Me.Label5, Me.Label1, Me.Label2, Me.lblSakuseibi, Me.Label3, Me.Label4, Me.Label6, Me.Label7, Me.Label8, Me.Label10, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label41, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.lblMaxCalc, Me.Label65, Me.Label66, Me.lblAveCalc, Me.Label71, Me.Label72, Me.lblMinCalc, Me.Line1, Me.txtDisclaimer})
        Me.PageHeader.Height = 6.868192!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label67
        '
        Me.Label67.Height = 0.1979167!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 2.996!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label67.Text = ")"
        Me.Label67.Top = 2.705!
        Me.Label67.Width = 0.1659998!
        '
        'Label64
        '
        Me.Label64.Height = 0.1979167!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.003!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label64.Text = ")"
        Me.Label64.Top = 3.65!
        Me.Label64.Width = 0.1659998!
        '
        'Label68
        '
        Me.Label68.Height = 0.1979167!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label68.Text = "("
        Me.Label68.Top = 3.639!
        Me.Label68.Width = 0.1659998!
        '
        'Label69
        '
        Me.Label69.Height = 0.1979167!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 0!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label69.Text = "("
        Me.Label69.Top = 2.699!
        Me.Label69.Width = 0.1659998!
        '
        'Shape22
        '
        Me.Shape22.Height = 0.3854327!
        Me.Shape22.Left = 5.320473!
        Me.Shape22.LineWeight = 4.0!
        Me.Shape22.Name = "Shape22"
        Me.Shape22.RoundingRadius = 9.999999!
        Me.Shape22.Top = 4.644094!
        Me.Shape22.Width = 1.594095!
        '
        'Shape18
        '
        Me.Shape18.Height = 0.3854327!
        Me.Shape18.Left = 2.748819!
        Me.Shape18.LineWeight = 4.0!
        Me.Shape18.Name = "Shape18"
        Me.Shape18.RoundingRadius = 9.999999!
        Me.Shape18.Top = 4.644094!
        Me.Shape18.Width = 1.594095!
        '
        'Shape17
        '
        Me.Shape17.Height = 0.3854327!
        Me.Shape17.Left = 0.1771655!
        Me.Shape17.LineWeight = 4.0!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = 9.999999!
        Me.Shape17.Top = 4.644094!
        Me.Shape17.Width = 1.594095!
        '
        'Shape20
        '
        Me.Shape20.Height = 0.2913386!
        Me.Shape20.Left = 5.020473!
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = 9.999999!
        Me.Shape20.Top = 3.588189!
        Me.Shape20.Width = 0.5519685!
        '
        'Shape19
        '
        Me.Shape19.Height = 0.291!
        Me.Shape19.Left = 6.124804!
        Me.Shape19.Name = "Shape19"
        Me.Shape19.RoundingRadius = 9.999999!
        Me.Shape19.Top = 3.588189!
        Me.Shape19.Width = 0.992!
        '
        'Shape15
        '
        Me.Shape15.Height = 0.291!
        Me.Shape15.Left = 6.124805!
        Me.Shape15.Name = "Shape15"
        Me.Shape15.RoundingRadius = 9.999999!
        Me.Shape15.Top = 2.642519!
        Me.Shape15.Width = 0.992!
        '
        'Shape8
        '
        Me.Shape8.Height = 0.291!
        Me.Shape8.Left = 6.124804!
        Me.Shape8.Name = "Shape8"
        Me.Shape8.RoundingRadius = 9.999999!
        Me.Shape8.Top = 1.69685!
        Me.Shape8.Width = 0.992!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.291!
        Me.Shape3.Left = 6.124804!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0.7503937!
        Me.Shape3.Width = 0.992!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.2913386!
        Me.Shape4.Left = 1.75!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 0.7500001!
        Me.Shape4.Width = 0.5519685!
        '
        'Shape9
        '
        Me.Shape9.Height = 0.2913386!
        Me.Shape9.Left = 1.75!
        Me.Shape9.Name = "Shape9"
        Me.Shape9.RoundingRadius = 9.999999!
        Me.Shape9.Top = 1.696!
        Me.Shape9.Width = 0.5519685!
        '
        'Shape16
        '
        Me.Shape16.Height = 0.2913386!
        Me.Shape16.Left = 3.408!
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = 9.999999!
        Me.Shape16.Top = 2.643!
        Me.Shape16.Width = 0.5519685!
        '
        'Shape12
        '
        Me.Shape12.Height = 0.291!
        Me.Shape12.Left = 4.58!
        Me.Shape12.Name = "Shape12"
        Me.Shape12.RoundingRadius = 9.999999!
        Me.Shape12.Top = 2.631819!
        Me.Shape12.Width = 0.992!
        '
        'Shape7
        '
        Me.Shape7.Height = 0.2913386!
        Me.Shape7.Left = 5.01!
        Me.Shape7.Name = "Shape7"
        Me.Shape7.RoundingRadius = 9.999999!
        Me.Shape7.Top = 1.697!
        Me.Shape7.Width = 0.5519685!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.291!
        Me.Shape2.Left = 3.123!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 0.7500001!
        Me.Shape2.Width = 0.992!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.2913387!
        Me.Shape1.Left = 0.1500001!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.7503936!
        Me.Shape1.Width = 0.992!
        '
        'Shape5
        '
        Me.Shape5.Height = 0.291!
        Me.Shape5.Left = 0.1500006!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = 9.999999!
        Me.Shape5.Top = 1.69685!
        Me.Shape5.Width = 0.992!
        '
        'Shape6
        '
        Me.Shape6.Height = 0.291!
        Me.Shape6.Left = 3.123!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = 9.999999!
        Me.Shape6.Top = 1.697!
        Me.Shape6.Width = 0.992!
        '
        'Shape14
        '
        Me.Shape14.Height = 0.291!
        Me.Shape14.Left = 1.713009!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = 9.999999!
        Me.Shape14.Top = 2.643181!
        Me.Shape14.Width = 0.992!
        '
        'Shape13
        '
        Me.Shape13.Height = 0.291!
        Me.Shape13.Left = 0.150001!
        Me.Shape13.Name = "Shape13"
        Me.Shape13.RoundingRadius = 9.999999!
        Me.Shape13.Top = 2.6427!
        Me.Shape13.Width = 0.992!
        '
        'Shape11
        '
        Me.Shape11.Height = 0.291!
        Me.Shape11.Left = 1.713!
        Me.Shape11.Name = "Shape11"
        Me.Shape11.RoundingRadius = 9.999999!
        Me.Shape11.Top = 3.588!
        Me.Shape11.Width = 0.992!
        '
        'Shape10
        '
        Me.Shape10.Height = 0.291!
        Me.Shape10.Left = 0.1500001!
        Me.Shape10.Name = "Shape10"
        Me.Shape10.RoundingRadius = 9.999999!
        Me.Shape10.Top = 3.588189!
        Me.Shape10.Width = 0.992!
        '
        'txtCalc4_4
        '
        Me.txtCalc4_4.DataField = "Cal4HitsuyoHoshoGaku"
        Me.txtCalc4_4.Height = 0.198!
        Me.txtCalc4_4.Left = 6.124804!
        Me.txtCalc4_4.Name = "txtCalc4_4"
        Me.txtCalc4_4.OutputFormat = resources.GetString("txtCalc4_4.OutputFormat")
        Me.txtCalc4_4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: m" & _
    "iddle"
        Me.txtCalc4_4.Text = "123,456,789"
        Me.txtCalc4_4.Top = 3.63937!
        Me.txtCalc4_4.Width = 0.932!
        '
        'txtCalc4_3
        '
        Me.txtCalc4_3.DataField = "Cal4HoujinKoryoGaku"
        Me.txtCalc4_3.Height = 0.1979167!
        Me.txtCalc4_3.Left = 5.020473!
        Me.txtCalc4_3.Name = "txtCalc4_3"
        Me.txtCalc4_3.OutputFormat = resources.GetString("txtCalc4_3.OutputFormat")
        Me.txtCalc4_3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.txtCalc4_3.Text = "1.56"
        Me.txtCalc4_3.Top = 3.63937!
        Me.txtCalc4_3.Width = 0.5519686!
        '
        'txtCalc4_2
        '
        Me.txtCalc4_2.DataField = "Cal4RyudoShisan"
        Me.txtCalc4_2.Height = 0.198!
        Me.txtCalc4_2.Left = 1.713!
        Me.txtCalc4_2.Name = "txtCalc4_2"
        Me.txtCalc4_2.OutputFormat = resources.GetString("txtCalc4_2.OutputFormat")
        Me.txtCalc4_2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: m" & _
    "iddle"
        Me.txtCalc4_2.Text = "123,456,789"
        Me.txtCalc4_2.Top = 3.639181!
        Me.txtCalc4_2.Width = 0.932!
        '
        'txtCalc4_1
        '
        Me.txtCalc4_1.DataField = "Cal4FusaiSoGaku"
        Me.txtCalc4_1.Height = 0.198!
        Me.txtCalc4_1.Left = 0.1500001!
        Me.txtCalc4_1.Name = "txtCalc4_1"
        Me.txtCalc4_1.OutputFormat = resources.GetString("txtCalc4_1.OutputFormat")
        Me.txtCalc4_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: m" & _
    "iddle"
        Me.txtCalc4_1.Text = "123,456,789"
        Me.txtCalc4_1.Top = 3.63937!
        Me.txtCalc4_1.Width = 0.932!
        '
        'txtCalc3_1
        '
        Me.txtCalc3_1.DataField = "Cal3RyudoFusai"
        Me.txtCalc3_1.Height = 0.1979167!
        Me.txtCalc3_1.Left = 0.150001!
        Me.txtCalc3_1.Name = "txtCalc3_1"
        Me.txtCalc3_1.OutputFormat = resources.GetString("txtCalc3_1.OutputFormat")
        Me.txtCalc3_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc3_1.Text = "123,456,789"
        Me.txtCalc3_1.Top = 2.693881!
        Me.txtCalc3_1.Width = 0.9319991!
        '
        'txtCalc3_2
        '
        Me.txtCalc3_2.DataField = "Cal3KoteiFusai"
        Me.txtCalc3_2.Height = 0.198!
        Me.txtCalc3_2.Left = 1.713009!
        Me.txtCalc3_2.Name = "txtCalc3_2"
        Me.txtCalc3_2.OutputFormat = resources.GetString("txtCalc3_2.OutputFormat")
        Me.txtCalc3_2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc3_2.Text = "123,456,789"
        Me.txtCalc3_2.Top = 2.694362!
        Me.txtCalc3_2.Width = 0.932!
        '
        'txtCalc3_3
        '
        Me.txtCalc3_3.DataField = "Cal3JugyoinKyuyoSoGaku"
        Me.txtCalc3_3.Height = 0.198!
        Me.txtCalc3_3.Left = 4.58!
        Me.txtCalc3_3.Name = "txtCalc3_3"
        Me.txtCalc3_3.OutputFormat = resources.GetString("txtCalc3_3.OutputFormat")
        Me.txtCalc3_3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc3_3.Text = "123,456,789"
        Me.txtCalc3_3.Top = 2.683!
        Me.txtCalc3_3.Width = 0.932!
        '
        'txtCalc3_4
        '
        Me.txtCalc3_4.DataField = "Cal3HoujinKoryoGaku"
        Me.txtCalc3_4.Height = 0.1979167!
        Me.txtCalc3_4.Left = 3.408!
        Me.txtCalc3_4.Name = "txtCalc3_4"
        Me.txtCalc3_4.OutputFormat = resources.GetString("txtCalc3_4.OutputFormat")
        Me.txtCalc3_4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: center; vertical-align: m" & _
    "iddle"
        Me.txtCalc3_4.Text = "1.56"
        Me.txtCalc3_4.Top = 2.694181!
        Me.txtCalc3_4.Width = 0.5519686!
        '
        'txtCalc3_5
        '
        Me.txtCalc3_5.DataField = "Cal3HitsuyoHoshoGaku"
        Me.txtCalc3_5.Height = 0.198!
        Me.txtCalc3_5.Left = 6.124805!
        Me.txtCalc3_5.Name = "txtCalc3_5"
        Me.txtCalc3_5.OutputFormat = resources.GetString("txtCalc3_5.OutputFormat")
        Me.txtCalc3_5.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc3_5.Text = "123,456,789"
        Me.txtCalc3_5.Top = 2.6937!
        Me.txtCalc3_5.Width = 0.932!
        '
        'txtCalc2_5
        '
        Me.txtCalc2_5.DataField = "Cal2HitsuyoHoshoGaku"
        Me.txtCalc2_5.Height = 0.198!
        Me.txtCalc2_5.Left = 6.124804!
        Me.txtCalc2_5.Name = "txtCalc2_5"
        Me.txtCalc2_5.OutputFormat = resources.GetString("txtCalc2_5.OutputFormat")
        Me.txtCalc2_5.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc2_5.Text = "123,456,789"
        Me.txtCalc2_5.Top = 1.748031!
        Me.txtCalc2_5.Width = 0.932!
        '
        'txtCalc1_4
        '
        Me.txtCalc1_4.DataField = "Cal1HitsuyoHoshoGaku"
        Me.txtCalc1_4.Height = 0.198!
        Me.txtCalc1_4.Left = 6.124804!
        Me.txtCalc1_4.Name = "txtCalc1_4"
        Me.txtCalc1_4.OutputFormat = resources.GetString("txtCalc1_4.OutputFormat")
        Me.txtCalc1_4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc1_4.Text = "123,456,789"
        Me.txtCalc1_4.Top = 0.8015749!
        Me.txtCalc1_4.Width = 0.932!
        '
        'txtCalc1_3
        '
        Me.txtCalc1_3.DataField = "Cal1HoujinKoryoGaku"
        Me.txtCalc1_3.Height = 0.1979167!
        Me.txtCalc1_3.Left = 1.75!
        Me.txtCalc1_3.Name = "txtCalc1_3"
        Me.txtCalc1_3.OutputFormat = resources.GetString("txtCalc1_3.OutputFormat")
        Me.txtCalc1_3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: center; vertical-align: m" & _
    "iddle"
        Me.txtCalc1_3.Text = "1.56"
        Me.txtCalc1_3.Top = 0.8011813!
        Me.txtCalc1_3.Width = 0.5519686!
        '
        'txtCalc2_4
        '
        Me.txtCalc2_4.DataField = "Cal2HoujinKoryoGaku"
        Me.txtCalc2_4.Height = 0.1979167!
        Me.txtCalc2_4.Left = 1.75!
        Me.txtCalc2_4.Name = "txtCalc2_4"
        Me.txtCalc2_4.OutputFormat = resources.GetString("txtCalc2_4.OutputFormat")
        Me.txtCalc2_4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: center; vertical-align: m" & _
    "iddle"
        Me.txtCalc2_4.Text = "1.56"
        Me.txtCalc2_4.Top = 1.747181!
        Me.txtCalc2_4.Width = 0.5519686!
        '
        'txtCalc2_3
        '
        Me.txtCalc2_3.DataField = "Cal2HitsuyoTsukisu"
        Me.txtCalc2_3.Height = 0.1980315!
        Me.txtCalc2_3.Left = 5.01!
        Me.txtCalc2_3.Name = "txtCalc2_3"
        Me.txtCalc2_3.OutputFormat = resources.GetString("txtCalc2_3.OutputFormat")
        Me.txtCalc2_3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: center; vertical-align: m" & _
    "iddle"
        Me.txtCalc2_3.Text = "12"
        Me.txtCalc2_3.Top = 1.748181!
        Me.txtCalc2_3.Width = 0.5519685!
        '
        'txtCalc2_2
        '
        Me.txtCalc2_2.DataField = "Cal2UriageDaka"
        Me.txtCalc2_2.Height = 0.198!
        Me.txtCalc2_2.Left = 3.123!
        Me.txtCalc2_2.Name = "txtCalc2_2"
        Me.txtCalc2_2.OutputFormat = resources.GetString("txtCalc2_2.OutputFormat")
        Me.txtCalc2_2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc2_2.Text = "123,456,789"
        Me.txtCalc2_2.Top = 1.748181!
        Me.txtCalc2_2.Width = 0.932!
        '
        'txtCalc2_1
        '
        Me.txtCalc2_1.DataField = "Cal2FusaiSoGaku"
        Me.txtCalc2_1.Height = 0.1979167!
        Me.txtCalc2_1.Left = 0.1500006!
        Me.txtCalc2_1.Name = "txtCalc2_1"
        Me.txtCalc2_1.OutputFormat = resources.GetString("txtCalc2_1.OutputFormat")
        Me.txtCalc2_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc2_1.Text = "123,456,789"
        Me.txtCalc2_1.Top = 1.748031!
        Me.txtCalc2_1.Width = 0.9319996!
        '
        'txtCalc1_2
        '
        Me.txtCalc1_2.DataField = "Cal1JugyoinKyuyoSoGaku"
        Me.txtCalc1_2.Height = 0.198!
        Me.txtCalc1_2.Left = 3.123!
        Me.txtCalc1_2.Name = "txtCalc1_2"
        Me.txtCalc1_2.OutputFormat = resources.GetString("txtCalc1_2.OutputFormat")
        Me.txtCalc1_2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc1_2.Text = "123,456,789"
        Me.txtCalc1_2.Top = 0.8011813!
        Me.txtCalc1_2.Width = 0.932!
        '
        'txtCalc1_1
        '
        Me.txtCalc1_1.DataField = "Cal1RyudoFusai"
        Me.txtCalc1_1.Height = 0.1979167!
        Me.txtCalc1_1.Left = 0.1500001!
        Me.txtCalc1_1.Name = "txtCalc1_1"
        Me.txtCalc1_1.OutputFormat = resources.GetString("txtCalc1_1.OutputFormat")
        Me.txtCalc1_1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle"
        Me.txtCalc1_1.Text = "123,456,789"
        Me.txtCalc1_1.Top = 0.8015748!
        Me.txtCalc1_1.Width = 0.932!
        '
        'txtMin
        '
        Me.txtMin.DataField = "SaiteiHoshoGaku"
        Me.txtMin.Height = 0.3125984!
        Me.txtMin.Left = 5.32!
        Me.txtMin.Name = "txtMin"
        Me.txtMin.OutputFormat = resources.GetString("txtMin.OutputFormat")
        Me.txtMin.Style = "color: Tomato; font-family: ＭＳ Ｐゴシック; font-size: 15.75pt; font-weight: bold; text-alig" & _
    "n: right; vertical-align: middle"
        Me.txtMin.Text = "123,456,789"
        Me.txtMin.Top = 4.685!
        Me.txtMin.Width = 1.533527!
        '
        'txtAverage
        '
        Me.txtAverage.DataField = "HeikinHoshoGaku"
        Me.txtAverage.Height = 0.3125984!
        Me.txtAverage.Left = 2.749!
        Me.txtAverage.Name = "txtAverage"
        Me.txtAverage.OutputFormat = resources.GetString("txtAverage.OutputFormat")
        Me.txtAverage.Style = "color: Tomato; font-family: ＭＳ Ｐゴシック; font-size: 15.75pt; font-weight: bold; text-alig" & _
    "n: right; vertical-align: middle"
        Me.txtAverage.Text = "123,456,789"
        Me.txtAverage.Top = 4.685!
        Me.txtAverage.Width = 1.533181!
        '
        'txtMax
        '
        Me.txtMax.DataField = "SaikoHoshoGaku"
        Me.txtMax.Height = 0.3125984!
        Me.txtMax.Left = 0.177!
        Me.txtMax.Name = "txtMax"
        Me.txtMax.OutputFormat = resources.GetString("txtMax.OutputFormat")
        Me.txtMax.Style = "color: Tomato; font-family: ＭＳ Ｐゴシック; font-size: 15.75pt; font-weight: bold; text-alig" & _
    "n: right; vertical-align: middle"
        Me.txtMax.Text = "123,456,789"
        Me.txtMax.Top = 4.685!
        Me.txtMax.Width = 1.533835!
        '
        'Label23
        '
        Me.Label23.Height = 0.1980315!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 5.01!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label23.Text = "必要月数"
        Me.Label23.Top = 1.498969!
        Me.Label23.Width = 0.5519685!
        '
        'Label11
        '
        Me.Label11.Height = 0.1980316!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.124804!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label11.Text = "必要保障額"
        Me.Label11.Top = 0.5523623!
        Me.Label11.Width = 1.062599!
        '
        'Label9
        '
        Me.Label9.Height = 0.1980316!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.018276!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label9.Text = "従業員の年間給与総額"
        Me.Label9.Top = 0.5519686!
        Me.Label9.Width = 1.290552!
        '
        'Label5
        '
        Me.Label5.Height = 0.1980316!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1500001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label5.Text = "流動負債"
        Me.Label5.Top = 0.5523623!
        Me.Label5.Width = 1.062598!
        '
        'Label1
        '
        Me.Label1.Height = 0.1979167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 14.25pt; font-weight: bold"
        Me.Label1.Text = "【事業保障対策シミュレーション】簡易式による算出"
        Me.Label1.Top = 0!
        Me.Label1.Width = 5.199!
        '
        'Label2
        '
        Me.Label2.Height = 0.146063!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.070473!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = ""
        Me.Label2.Text = "出力日："
        Me.Label2.Top = 0.103937!
        Me.Label2.Width = 0.4181103!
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
        Me.Label3.Style = "background-color: DarkBlue; color: White; font-size: 9.75pt; font-weight: bold; tex" & _
    "t-align: center; vertical-align: middle"
        Me.Label3.Text = "計算式1"
        Me.Label3.Top = 0.3543308!
        Me.Label3.Width = 0.7188977!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.9169292!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 9pt; font-weight: bold; vertical-align: bottom"
        Me.Label4.Text = "（流動負債＋従業員の年間給与総額）から算出"
        Me.Label4.Top = 0.3543307!
        Me.Label4.Width = 3.415748!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.163!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label6.Text = "千円"
        Me.Label6.Top = 0.8119999!
        Me.Label6.Width = 0.269929!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.834!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label7.Text = "＋"
        Me.Label7.Top = 0.812!
        Me.Label7.Width = 0.2390001!
        '
        'Label8
        '
        Me.Label8.Height = 0.198!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.139!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "千円"
        Me.Label8.Top = 0.811!
        Me.Label8.Width = 0.27!
        '
        'Label10
        '
        Me.Label10.Height = 0.198!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.127!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label10.Text = "千円"
        Me.Label10.Top = 0.8122042!
        Me.Label10.Width = 0.27!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.916536!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label12.Text = "＝"
        Me.Label12.Top = 0.8118118!
        Me.Label12.Width = 0.1980315!
        '
        'Label13
        '
        Me.Label13.Height = 0.1979167!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 2.312192!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label13.Text = "倍"
        Me.Label13.Top = 0.8114181!
        Me.Label13.Width = 0.1980315!
        '
        'Label14
        '
        Me.Label14.Height = 0.1980316!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.687401!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label14.Text = "法人税考慮"
        Me.Label14.Top = 0.5519685!
        Me.Label14.Width = 0.6771655!
        '
        'Label15
        '
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.427559!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label15.Text = "×"
        Me.Label15.Top = 0.8114181!
        Me.Label15.Width = 0.1980315!
        '
        'Label16
        '
        Me.Label16.Height = 0.1980316!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.123!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label16.Text = "月売上高"
        Me.Label16.Top = 1.498968!
        Me.Label16.Width = 1.062599!
        '
        'Label17
        '
        Me.Label17.Height = 0.1980316!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.1500006!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label17.Text = "負債総額"
        Me.Label17.Top = 1.498818!
        Me.Label17.Width = 1.062599!
        '
        'Label18
        '
        Me.Label18.Height = 0.1979167!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.768372E-07!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: DarkBlue; color: White; font-size: 9.75pt; font-weight: bold; tex" & _
    "t-align: center; vertical-align: bottom"
        Me.Label18.Text = "計算式2"
        Me.Label18.Top = 1.300787!
        Me.Label18.Width = 0.7188979!
        '
        'Label19
        '
        Me.Label19.Height = 0.1979167!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.9169297!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 9pt; font-weight: bold; vertical-align: bottom"
        Me.Label19.Text = "（負債総額＋売上高×必要月数）から算出"
        Me.Label19.Top = 1.300787!
        Me.Label19.Width = 3.415748!
        '
        'Label20
        '
        Me.Label20.Height = 0.198!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.163!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "千円"
        Me.Label20.Top = 1.758!
        Me.Label20.Width = 0.27!
        '
        'Label21
        '
        Me.Label21.Height = 0.1979167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.834!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "＋"
        Me.Label21.Top = 1.759!
        Me.Label21.Width = 0.23937!
        '
        'Label22
        '
        Me.Label22.Height = 0.198!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.139!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label22.Text = "千円"
        Me.Label22.Top = 1.759!
        Me.Label22.Width = 0.27!
        '
        'Label24
        '
        Me.Label24.Height = 0.1979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.712!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label24.Text = "×"
        Me.Label24.Top = 1.758!
        Me.Label24.Width = 0.23937!
        '
        'Label25
        '
        Me.Label25.Height = 0.1979167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 5.572219!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label25.Text = "ヶ月"
        Me.Label25.Top = 1.758418!
        Me.Label25.Width = 0.2814962!
        '
        'Label26
        '
        Me.Label26.Height = 0.1980316!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.124804!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label26.Text = "必要保障額"
        Me.Label26.Top = 1.498819!
        Me.Label26.Width = 1.062599!
        '
        'Label27
        '
        Me.Label27.Height = 0.198!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 7.127!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label27.Text = "千円"
        Me.Label27.Top = 1.75866!
        Me.Label27.Width = 0.27!
        '
        'Label28
        '
        Me.Label28.Height = 0.1979167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 5.896536!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label28.Text = "＝"
        Me.Label28.Top = 1.758268!
        Me.Label28.Width = 0.1980315!
        '
        'Label29
        '
        Me.Label29.Height = 0.1979167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.312192!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label29.Text = "倍"
        Me.Label29.Top = 1.757418!
        Me.Label29.Width = 0.1980315!
        '
        'Label30
        '
        Me.Label30.Height = 0.1980316!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.687401!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label30.Text = "法人税考慮"
        Me.Label30.Top = 1.497968!
        Me.Label30.Width = 0.6771655!
        '
        'Label31
        '
        Me.Label31.Height = 0.1979167!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.427559!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label31.Text = "×"
        Me.Label31.Top = 1.757418!
        Me.Label31.Width = 0.1980315!
        '
        'Label32
        '
        Me.Label32.Height = 0.1980315!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.527246!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label32.Text = "従業員の年間給与総額"
        Me.Label32.Top = 2.433789!
        Me.Label32.Width = 1.202756!
        '
        'Label33
        '
        Me.Label33.Height = 0.1980316!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 1.713009!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label33.Text = "固定負債"
        Me.Label33.Top = 2.445149!
        Me.Label33.Width = 1.062599!
        '
        'Label34
        '
        Me.Label34.Height = 0.1980316!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.150001!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label34.Text = "流動負債"
        Me.Label34.Top = 2.444668!
        Me.Label34.Width = 1.062599!
        '
        'Label35
        '
        Me.Label35.Height = 0.1979167!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 9.536743E-07!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "background-color: DarkBlue; color: White; font-size: 9.75pt; font-weight: bold; tex" & _
    "t-align: center; vertical-align: bottom"
        Me.Label35.Text = "計算式3"
        Me.Label35.Top = 2.246456!
        Me.Label35.Width = 0.7188979!
        '
        'Label36
        '
        Me.Label36.Height = 0.1979167!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.9169304!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-size: 9pt; font-weight: bold; vertical-align: bottom"
        Me.Label36.Text = "（流動負債＋固定負債＋従業員の年間給与総額）から算出"
        Me.Label36.Top = 2.246456!
        Me.Label36.Width = 3.415748!
        '
        'Label37
        '
        Me.Label37.Height = 0.198!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.163001!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label37.Text = "千円"
        Me.Label37.Top = 2.70385!
        Me.Label37.Width = 0.27!
        '
        'Label38
        '
        Me.Label38.Height = 0.1979167!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.431!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label38.Text = "＋"
        Me.Label38.Top = 2.704181!
        Me.Label38.Width = 0.23937!
        '
        'Label39
        '
        Me.Label39.Height = 0.198!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 2.726!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label39.Text = "千円"
        Me.Label39.Top = 2.704181!
        Me.Label39.Width = 0.27!
        '
        'Label40
        '
        Me.Label40.Height = 0.1979167!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.287877!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label40.Text = "＋"
        Me.Label40.Top = 2.693237!
        Me.Label40.Width = 0.23937!
        '
        'Label42
        '
        Me.Label42.Height = 0.1980316!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.124805!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label42.Text = "必要保障額"
        Me.Label42.Top = 2.444489!
        Me.Label42.Width = 1.062599!
        '
        'Label43
        '
        Me.Label43.Height = 0.198!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 7.127!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label43.Text = "千円"
        Me.Label43.Top = 2.704329!
        Me.Label43.Width = 0.27!
        '
        'Label44
        '
        Me.Label44.Height = 0.1979167!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.916538!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label44.Text = "＝"
        Me.Label44.Top = 2.703937!
        Me.Label44.Width = 0.1980315!
        '
        'Label45
        '
        Me.Label45.Height = 0.1979167!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.970192!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label45.Text = "倍"
        Me.Label45.Top = 2.704418!
        Me.Label45.Width = 0.1980315!
        '
        'Label46
        '
        Me.Label46.Height = 0.1980316!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.3454!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label46.Text = "法人税考慮"
        Me.Label46.Top = 2.444968!
        Me.Label46.Width = 0.6771655!
        '
        'Label47
        '
        Me.Label47.Height = 0.1979167!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.147559!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label47.Text = "×"
        Me.Label47.Top = 2.704599!
        Me.Label47.Width = 0.1980315!
        '
        'Label41
        '
        Me.Label41.Height = 0.198!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 5.593!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label41.Text = "千円"
        Me.Label41.Top = 2.692819!
        Me.Label41.Width = 0.27!
        '
        'Label48
        '
        Me.Label48.Height = 0.1980316!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 6.124804!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label48.Text = "必要保障額"
        Me.Label48.Top = 3.390158!
        Me.Label48.Width = 1.062599!
        '
        'Label49
        '
        Me.Label49.Height = 0.1980316!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 1.713!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label49.Text = "流動資産"
        Me.Label49.Top = 3.389969!
        Me.Label49.Width = 1.062599!
        '
        'Label50
        '
        Me.Label50.Height = 0.1980316!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.1500001!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label50.Text = "負債総額"
        Me.Label50.Top = 3.390158!
        Me.Label50.Width = 1.062598!
        '
        'Label51
        '
        Me.Label51.Height = 0.1979167!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: DarkBlue; color: White; font-size: 9.75pt; font-weight: bold; tex" & _
    "t-align: center; vertical-align: middle"
        Me.Label51.Text = "計算式4"
        Me.Label51.Top = 3.192127!
        Me.Label51.Width = 0.7188979!
        '
        'Label52
        '
        Me.Label52.Height = 0.1979167!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.9169292!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-size: 9pt; font-weight: bold; vertical-align: bottom"
        Me.Label52.Text = "（負債総額－流動資産）から算出"
        Me.Label52.Top = 3.192126!
        Me.Label52.Width = 3.415748!
        '
        'Label53
        '
        Me.Label53.Height = 0.198!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 1.163!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label53.Text = "千円"
        Me.Label53.Top = 3.64934!
        Me.Label53.Width = 0.27!
        '
        'Label54
        '
        Me.Label54.Height = 0.1979167!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.431!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.Label54.Text = "－"
        Me.Label54.Top = 3.65!
        Me.Label54.Width = 0.23937!
        '
        'Label55
        '
        Me.Label55.Height = 0.198!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 2.726!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label55.Text = "千円"
        Me.Label55.Top = 3.649!
        Me.Label55.Width = 0.27!
        '
        'Label56
        '
        Me.Label56.Height = 0.198!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.127!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label56.Text = "千円"
        Me.Label56.Top = 3.65!
        Me.Label56.Width = 0.27!
        '
        'Label57
        '
        Me.Label57.Height = 0.1979167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 5.916536!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label57.Text = "＝"
        Me.Label57.Top = 3.649608!
        Me.Label57.Width = 0.1980315!
        '
        'Label58
        '
        Me.Label58.Height = 0.1979167!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 5.582677!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.Label58.Text = "倍"
        Me.Label58.Top = 3.649608!
        Me.Label58.Width = 0.1980315!
        '
        'Label59
        '
        Me.Label59.Height = 0.1980316!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 4.957874!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom"
        Me.Label59.Text = "法人税考慮"
        Me.Label59.Top = 3.390158!
        Me.Label59.Width = 0.6771655!
        '
        'Label60
        '
        Me.Label60.Height = 0.1979167!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 4.698032!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label60.Text = "×"
        Me.Label60.Top = 3.649608!
        Me.Label60.Width = 0.1980315!
        '
        'Label61
        '
        Me.Label61.Height = 0.3228351!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "background-color: Gray; color: White; font-size: 14.25pt; font-weight: bold; text-a" & _
    "lign: center; vertical-align: middle"
        Me.Label61.Text = "必要保障額"
        Me.Label61.Top = 4.059448!
        Me.Label61.Width = 7.448032!
        '
        'Label62
        '
        Me.Label62.Height = 0.2539375!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 1.77126!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-size: 12pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.Label62.Text = "千円"
        Me.Label62.Top = 4.723228!
        Me.Label62.Width = 0.42!
        '
        'Label63
        '
        Me.Label63.Height = 0.1979167!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.1771653!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: center; vertical-al" & _
    "ign: bottom"
        Me.Label63.Text = "最高"
        Me.Label63.Top = 4.446062!
        Me.Label63.Width = 1.583858!
        '
        'lblMaxCalc
        '
        Me.lblMaxCalc.Height = 0.1562998!
        Me.lblMaxCalc.HyperLink = Nothing
        Me.lblMaxCalc.Left = 0.1771653!
        Me.lblMaxCalc.Name = "lblMaxCalc"
        Me.lblMaxCalc.Style = "font-size: 8.25pt; text-align: center; vertical-align: top"
        Me.lblMaxCalc.Text = "計算式ｎを適用した金額"
        Me.lblMaxCalc.Top = 5.029527!
        Me.lblMaxCalc.Width = 1.583858!
        '
        'Label65
        '
        Me.Label65.Height = 0.2539375!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.342914!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-size: 12pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.Label65.Text = "千円"
        Me.Label65.Top = 4.723228!
        Me.Label65.Width = 0.42!
        '
        'Label66
        '
        Me.Label66.Height = 0.1979167!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.748819!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: center; vertical-al" & _
    "ign: bottom"
        Me.Label66.Text = "平均"
        Me.Label66.Top = 4.446062!
        Me.Label66.Width = 1.583858!
        '
        'lblAveCalc
        '
        Me.lblAveCalc.Height = 0.3064743!
        Me.lblAveCalc.HyperLink = Nothing
        Me.lblAveCalc.Left = 2.789!
        Me.lblAveCalc.Name = "lblAveCalc"
        Me.lblAveCalc.Style = "font-size: 8.25pt; text-align: center; vertical-align: top"
        Me.lblAveCalc.Text = "計算式ｎ～ｍを平均した金額"
        Me.lblAveCalc.Top = 5.03!
        Me.lblAveCalc.Width = 1.534!
        '
        'Label71
        '
        Me.Label71.Height = 0.2539375!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 6.914567!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-size: 12pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.Label71.Text = "千円"
        Me.Label71.Top = 4.723229!
        Me.Label71.Width = 0.42!
        '
        'Label72
        '
        Me.Label72.Height = 0.1979167!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.320473!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 11.25pt; font-weight: bold; text-align: center; vertical-al" & _
    "ign: bottom"
        Me.Label72.Text = "最低"
        Me.Label72.Top = 4.446062!
        Me.Label72.Width = 1.583858!
        '
        'lblMinCalc
        '
        Me.lblMinCalc.Height = 0.1562997!
        Me.lblMinCalc.HyperLink = Nothing
        Me.lblMinCalc.Left = 5.320473!
        Me.lblMinCalc.Name = "lblMinCalc"
        Me.lblMinCalc.Style = "font-size: 8.25pt; text-align: center; vertical-align: top"
        Me.lblMinCalc.Text = "計算式nを適用した金額"
        Me.lblMinCalc.Top = 5.029527!
        Me.lblMinCalc.Width = 1.583858!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 5.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2393701!
        Me.Line1.Width = 7.468898!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.468898!
        Me.Line1.Y1 = 0.2393701!
        Me.Line1.Y2 = 0.2393701!
        '
        'txtDisclaimer
        '
        Me.txtDisclaimer.Height = 1.26!
        Me.txtDisclaimer.Left = 0!
        Me.txtDisclaimer.LineSpacing = 5.0!
        Me.txtDisclaimer.Name = "txtDisclaimer"
        Me.txtDisclaimer.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 1, 0, 0)
        Me.txtDisclaimer.Style = "font-size: 8.25pt; text-align: left; vertical-align: top; ddo-char-set: 1"
        Me.txtDisclaimer.Text = "ディスクレーマー１行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー２行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー３行目" & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー４行目" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ディスクレーマー５行目"
        Me.txtDisclaimer.Top = 5.498!
        Me.txtDisclaimer.Width = 7.086618!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Height = 0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.subRep, Me.txtPage, Me.txtChui})
        Me.PageFooter.Height = 3.104083!
        Me.PageFooter.Name = "PageFooter"
        '
        'subRep
        '
        Me.subRep.CloseBorder = False
        Me.subRep.Height = 2.902!
        Me.subRep.Left = 0!
        Me.subRep.Name = "subRep"
        Me.subRep.Report = Nothing
        Me.subRep.ReportName = "subRep"
        Me.subRep.Top = 0!
        Me.subRep.Width = 7.448!
        '
        'txtPage
        '
        Me.txtPage.Height = 0.197!
        Me.txtPage.Left = 3.346!
        Me.txtPage.MultiLine = False
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
        Me.txtPage.Text = "XX/XX"
        Me.txtPage.Top = 2.902!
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
        Me.txtChui.Top = 2.902!
        Me.txtChui.Width = 1.923551!
        '
        'rptJigyoKanisiki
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
        Me.PrintWidth = 7.448032!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-f" & _
            "amily: MS UI Gothic; ddo-char-set: 128; font-size: 8pt", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc3_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalc1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSakuseibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMaxCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAveCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMinCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDisclaimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSakuseibi As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc1_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc1_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc1_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label12 As DataDynamics.ActiveReports.Label
    Private WithEvents Label13 As DataDynamics.ActiveReports.Label
    Private WithEvents Label14 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc1_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape4 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc2_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape7 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label15 As DataDynamics.ActiveReports.Label
    Private WithEvents Label16 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc2_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc2_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape5 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape6 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc2_5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape8 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc2_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape9 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc3_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc3_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label34 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc3_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape13 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label35 As DataDynamics.ActiveReports.Label
    Private WithEvents Label36 As DataDynamics.ActiveReports.Label
    Private WithEvents Label37 As DataDynamics.ActiveReports.Label
    Private WithEvents Label38 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape14 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label39 As DataDynamics.ActiveReports.Label
    Private WithEvents Label40 As DataDynamics.ActiveReports.Label
    Private WithEvents Label42 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc3_5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape15 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label43 As DataDynamics.ActiveReports.Label
    Private WithEvents Label44 As DataDynamics.ActiveReports.Label
    Private WithEvents Label45 As DataDynamics.ActiveReports.Label
    Private WithEvents Label46 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc3_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape16 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label47 As DataDynamics.ActiveReports.Label
    Private WithEvents Label41 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape12 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label48 As DataDynamics.ActiveReports.Label
    Private WithEvents Label49 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc4_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc4_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape10 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Shape11 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label55 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc4_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape19 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    Private WithEvents Label57 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents txtCalc4_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape20 As DataDynamics.ActiveReports.Shape
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents txtMax As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As DataDynamics.ActiveReports.Label
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    Private WithEvents lblMaxCalc As DataDynamics.ActiveReports.Label
    Private WithEvents Shape17 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtAverage As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents lblAveCalc As DataDynamics.ActiveReports.Label
    Private WithEvents Shape18 As DataDynamics.ActiveReports.Shape
    Private WithEvents txtMin As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label
    Private WithEvents lblMinCalc As DataDynamics.ActiveReports.Label
    Private WithEvents Shape22 As DataDynamics.ActiveReports.Shape
    Private WithEvents subRep As DataDynamics.ActiveReports.SubReport
    Private WithEvents txtPage As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtDisclaimer As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtChui As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents Label68 As DataDynamics.ActiveReports.Label
    Private WithEvents Label69 As DataDynamics.ActiveReports.Label
End Class
