<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimuShihyoSub
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

'注意: 以下のプロシージャは Designer で必要です。
'変更するには、Designer を使用してください。
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuShihyoSub))
    Dim defaultArea As DataDynamics.ActiveReports.Chart.ChartArea = New DataDynamics.ActiveReports.Chart.ChartArea
    Dim axis3 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis
    Dim axis4 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis
    Dim axis1 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis
    Dim axis2 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis
    Dim axis5 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis
    Dim series1 As DataDynamics.ActiveReports.Chart.Series = New DataDynamics.ActiveReports.Chart.Series
    Dim series2 As DataDynamics.ActiveReports.Chart.Series = New DataDynamics.ActiveReports.Chart.Series
    Dim header As DataDynamics.ActiveReports.Chart.Title = New DataDynamics.ActiveReports.Chart.Title
    Dim footer As DataDynamics.ActiveReports.Chart.Title = New DataDynamics.ActiveReports.Chart.Title
    Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
    Me.Detail = New DataDynamics.ActiveReports.Detail
    Me.Shape3 = New DataDynamics.ActiveReports.Shape
    Me.txtYoko1_2 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko1_1 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko2_1 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko2_2 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko3_2 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko3_1 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko4_1 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko4_2 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko5_2 = New DataDynamics.ActiveReports.TextBox
    Me.txtYoko5_1 = New DataDynamics.ActiveReports.TextBox
    Me.chart = New DataDynamics.ActiveReports.ChartControl
    Me.Shape1 = New DataDynamics.ActiveReports.Shape
    Me.Shape2 = New DataDynamics.ActiveReports.Shape
    Me.lblKeisan1 = New DataDynamics.ActiveReports.Label
    Me.lblKeisan2 = New DataDynamics.ActiveReports.Label
    Me.lbl1Ki = New DataDynamics.ActiveReports.Label
    Me.lbl2Ki = New DataDynamics.ActiveReports.Label
    Me.lbl3Ki = New DataDynamics.ActiveReports.Label
    Me.lbl4Ki = New DataDynamics.ActiveReports.Label
    Me.lbl5Ki = New DataDynamics.ActiveReports.Label
    Me.lblSiki = New DataDynamics.ActiveReports.Label
    Me.lblTitle = New DataDynamics.ActiveReports.Label
    Me.lblTani = New DataDynamics.ActiveReports.Label
    Me.lnSanshutsuTi = New DataDynamics.ActiveReports.Line
    Me.lblSanshutsuTi = New DataDynamics.ActiveReports.Label
    Me.lnGyoshuHeikin = New DataDynamics.ActiveReports.Line
    Me.lblGyoshuHeikin = New DataDynamics.ActiveReports.Label
    Me.Line3 = New DataDynamics.ActiveReports.Line
    Me.Line4 = New DataDynamics.ActiveReports.Line
    Me.Line6 = New DataDynamics.ActiveReports.Line
    Me.Line7 = New DataDynamics.ActiveReports.Line
    Me.Line5 = New DataDynamics.ActiveReports.Line
    Me.lblMaru = New DataDynamics.ActiveReports.Label
    Me.lblPer5 = New DataDynamics.ActiveReports.Label
    Me.lblPer10 = New DataDynamics.ActiveReports.Label
    Me.lblPer4 = New DataDynamics.ActiveReports.Label
    Me.lblPer9 = New DataDynamics.ActiveReports.Label
    Me.lblPer8 = New DataDynamics.ActiveReports.Label
    Me.lblPer3 = New DataDynamics.ActiveReports.Label
    Me.lblPer2 = New DataDynamics.ActiveReports.Label
    Me.lblPer7 = New DataDynamics.ActiveReports.Label
    Me.lblPer1 = New DataDynamics.ActiveReports.Label
    Me.lblPer6 = New DataDynamics.ActiveReports.Label
    Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
    CType(Me.txtYoko1_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko1_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko2_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko2_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko3_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko3_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko4_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko4_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko5_2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtYoko5_1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chart, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKeisan1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblKeisan2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lbl1Ki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lbl2Ki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lbl3Ki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lbl4Ki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lbl5Ki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSiki, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblTani, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblSanshutsuTi, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblGyoshuHeikin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblMaru, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lblPer6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'PageHeader
    '
    Me.PageHeader.Height = 0!
    Me.PageHeader.Name = "PageHeader"
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape3, Me.txtYoko1_2, Me.txtYoko1_1, Me.txtYoko2_2, Me.txtYoko3_2, Me.txtYoko3_1, Me.txtYoko4_1, Me.txtYoko4_2, Me.txtYoko5_2, Me.txtYoko5_1, Me.chart, Me.Shape1, Me.Shape2, Me.lblKeisan1, Me.lblKeisan2, Me.lbl1Ki, Me.lbl2Ki, Me.lbl3Ki, Me.lbl4Ki, Me.lbl5Ki, Me.lblSiki, Me.lblTitle, Me.lblTani, Me.lnSanshutsuTi, Me.lblSanshutsuTi, Me.lnGyoshuHeikin, Me.lblGyoshuHeikin, Me.Line3, Me.Line4, Me.Line6, Me.Line7, Me.Line5, Me.lblMaru, Me.lblPer5, Me.lblPer10, Me.lblPer4, Me.lblPer9, Me.lblPer8, Me.lblPer3, Me.lblPer7, Me.lblPer6, Me.txtYoko2_1, Me.lblPer1, Me.lblPer2})
    Me.Detail.Height = 2.946588!
    Me.Detail.Name = "Detail"
    '
    'Shape3
    '
    Me.Shape3.Height = 0.3976612!
    Me.Shape3.Left = 1.521!
    Me.Shape3.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.Shape3.Name = "Shape3"
    Me.Shape3.RoundingRadius = 9.999999!
    Me.Shape3.Top = 2.191!
    Me.Shape3.Width = 2.127!
    '
    'txtYoko1_2
    '
    Me.txtYoko1_2.DataField = "GyoushubetsuHyoujunchi_5"
    Me.txtYoko1_2.Height = 0.178!
    Me.txtYoko1_2.Left = 1.512!
    Me.txtYoko1_2.Name = "txtYoko1_2"
    Me.txtYoko1_2.OutputFormat = resources.GetString("txtYoko1_2.OutputFormat")
    Me.txtYoko1_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko1_2.Text = "999.9"
    Me.txtYoko1_2.Top = 2.4!
    Me.txtYoko1_2.Width = 0.35!
    '
    'txtYoko1_1
    '
    Me.txtYoko1_1.DataField = "Sanshutsuchi_5"
    Me.txtYoko1_1.Height = 0.178!
    Me.txtYoko1_1.Left = 1.512!
    Me.txtYoko1_1.Name = "txtYoko1_1"
    Me.txtYoko1_1.OutputFormat = resources.GetString("txtYoko1_1.OutputFormat")
    Me.txtYoko1_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko1_1.Text = "999.9"
    Me.txtYoko1_1.Top = 2.201!
    Me.txtYoko1_1.Width = 0.35!
    '
    'txtYoko2_1
    '
    Me.txtYoko2_1.DataField = "Sanshutsuchi_4"
    Me.txtYoko2_1.Height = 0.178!
    Me.txtYoko2_1.Left = 1.92!
    Me.txtYoko2_1.Name = "txtYoko2_1"
    Me.txtYoko2_1.OutputFormat = resources.GetString("txtYoko2_1.OutputFormat")
    Me.txtYoko2_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko2_1.Text = "999.9"
    Me.txtYoko2_1.Top = 2.202!
    Me.txtYoko2_1.Width = 0.35!
    '
    'txtYoko2_2
    '
    Me.txtYoko2_2.DataField = "GyoushubetsuHyoujunchi_4"
    Me.txtYoko2_2.Height = 0.178!
    Me.txtYoko2_2.Left = 1.92!
    Me.txtYoko2_2.Name = "txtYoko2_2"
    Me.txtYoko2_2.OutputFormat = resources.GetString("txtYoko2_2.OutputFormat")
    Me.txtYoko2_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko2_2.Text = "999.9"
    Me.txtYoko2_2.Top = 2.401!
    Me.txtYoko2_2.Width = 0.35!
    '
    'txtYoko3_2
    '
    Me.txtYoko3_2.DataField = "GyoushubetsuHyoujunchi_3"
    Me.txtYoko3_2.Height = 0.178!
    Me.txtYoko3_2.Left = 2.355!
    Me.txtYoko3_2.Name = "txtYoko3_2"
    Me.txtYoko3_2.OutputFormat = resources.GetString("txtYoko3_2.OutputFormat")
    Me.txtYoko3_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko3_2.Text = "999.9"
    Me.txtYoko3_2.Top = 2.401!
    Me.txtYoko3_2.Width = 0.35!
    '
    'txtYoko3_1
    '
    Me.txtYoko3_1.DataField = "Sanshutsuchi_3"
    Me.txtYoko3_1.Height = 0.178!
    Me.txtYoko3_1.Left = 2.355!
    Me.txtYoko3_1.Name = "txtYoko3_1"
    Me.txtYoko3_1.OutputFormat = resources.GetString("txtYoko3_1.OutputFormat")
    Me.txtYoko3_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko3_1.Text = "999.9"
    Me.txtYoko3_1.Top = 2.202!
    Me.txtYoko3_1.Width = 0.35!
    '
    'txtYoko4_1
    '
    Me.txtYoko4_1.DataField = "Sanshutsuchi_2"
    Me.txtYoko4_1.Height = 0.178!
    Me.txtYoko4_1.Left = 2.79!
    Me.txtYoko4_1.Name = "txtYoko4_1"
    Me.txtYoko4_1.OutputFormat = resources.GetString("txtYoko4_1.OutputFormat")
    Me.txtYoko4_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko4_1.Text = "999.9"
    Me.txtYoko4_1.Top = 2.202!
    Me.txtYoko4_1.Width = 0.35!
    '
    'txtYoko4_2
    '
    Me.txtYoko4_2.DataField = "GyoushubetsuHyoujunchi_2"
    Me.txtYoko4_2.Height = 0.178!
    Me.txtYoko4_2.Left = 2.79!
    Me.txtYoko4_2.Name = "txtYoko4_2"
    Me.txtYoko4_2.OutputFormat = resources.GetString("txtYoko4_2.OutputFormat")
    Me.txtYoko4_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko4_2.Text = "999.9"
    Me.txtYoko4_2.Top = 2.401!
    Me.txtYoko4_2.Width = 0.35!
    '
    'txtYoko5_2
    '
    Me.txtYoko5_2.DataField = "GyoushubetsuHyoujunchi_1"
    Me.txtYoko5_2.Height = 0.178!
    Me.txtYoko5_2.Left = 3.212!
    Me.txtYoko5_2.Name = "txtYoko5_2"
    Me.txtYoko5_2.OutputFormat = resources.GetString("txtYoko5_2.OutputFormat")
    Me.txtYoko5_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko5_2.Text = "999.9"
    Me.txtYoko5_2.Top = 2.401!
    Me.txtYoko5_2.Width = 0.35!
    '
    'txtYoko5_1
    '
    Me.txtYoko5_1.DataField = "Sanshutsuchi_1"
    Me.txtYoko5_1.Height = 0.178!
    Me.txtYoko5_1.Left = 3.212!
    Me.txtYoko5_1.Name = "txtYoko5_1"
    Me.txtYoko5_1.OutputFormat = resources.GetString("txtYoko5_1.OutputFormat")
    Me.txtYoko5_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middl" & _
        "e; ddo-char-set: 1"
    Me.txtYoko5_1.Text = "999.9"
    Me.txtYoko5_1.Top = 2.202!
    Me.txtYoko5_1.Width = 0.35!
    '
    'chart
    '
    Me.chart.AutoRefresh = True
    Me.chart.Backdrop = New DataDynamics.ActiveReports.Chart.BackdropItem(DataDynamics.ActiveReports.Chart.Graphics.GradientType.Vertical, System.Drawing.Color.White, System.Drawing.Color.White)
    defaultArea.AntiAliasMode = DataDynamics.ActiveReports.Chart.Graphics.AntiAliasMode.Graphics
    axis3.AxisType = DataDynamics.ActiveReports.Chart.AxisType.Categorical
    axis3.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis3.LabelsVisible = False
    axis3.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line, New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 1.0R, 5.0!, True)
    axis3.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis3.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis4.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis4.Labels.AddRange(New String() {""})
    axis4.LabelsGap = 0
    axis4.LabelsVisible = False
    axis4.Line = New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid)
    axis4.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis4.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis4.Position = 0.0R
    axis4.Scale = 0.1R
    axis4.TickOffset = 0.0R
    axis4.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis1.DisplayScale = True
    axis1.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!))
    axis1.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line, New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Black, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.DashDot), 0.0R, 5.0!, True)
    axis1.Min = 0.0R
    axis1.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis1.Position = 0.0R
    axis1.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!), -90.0!)
    axis2.DisplayScale = True
    axis2.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!))
    axis2.Line = New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid)
    axis2.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis2.Min = 0.0R
    axis2.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis2.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis5.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis5.LabelsGap = 0
    axis5.LabelsVisible = False
    axis5.Line = New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid)
    axis5.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis5.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0.0R, 0.0!, False)
    axis5.Position = 0.0R
    axis5.TickOffset = 0.0R
    axis5.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    axis5.Visible = False
    defaultArea.Axes.AddRange(New DataDynamics.ActiveReports.Chart.AxisBase() {axis3, axis4, axis1, axis2, axis5})
    defaultArea.Backdrop = New DataDynamics.ActiveReports.Chart.BackdropItem(DataDynamics.ActiveReports.Chart.Graphics.BackdropStyle.Transparent, System.Drawing.Color.White, System.Drawing.Color.White, DataDynamics.ActiveReports.Chart.Graphics.GradientType.Vertical, System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, DataDynamics.ActiveReports.Chart.Graphics.PicturePutStyle.Stretched)
    defaultArea.Border = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0, System.Drawing.Color.Black)
    defaultArea.Light = New DataDynamics.ActiveReports.Chart.Light(New DataDynamics.ActiveReports.Chart.Graphics.Point3d(10.0!, 40.0!, 20.0!), DataDynamics.ActiveReports.Chart.LightType.InfiniteDirectional, 0.3!)
    defaultArea.Name = "defaultArea"
    Me.chart.ChartAreas.AddRange(New DataDynamics.ActiveReports.Chart.ChartArea() {defaultArea})
    Me.chart.ChartBorder = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0, System.Drawing.Color.Black)
    Me.chart.ColorPalette = CType(7, DataDynamics.ActiveReports.Chart.ColorPalette)
    Me.chart.Height = 1.894488!
    Me.chart.Left = 1.157!
    Me.chart.Name = "chart"
    series1.AxisX = axis3
    series1.AxisY = axis1
    series1.ChartArea = defaultArea
    series1.Legend = Nothing
    series1.LegendText = ""
    series1.Name = "Series1"
    series1.Properties = New DataDynamics.ActiveReports.Chart.CustomProperties(New DataDynamics.ActiveReports.Chart.KeyValuePair() {New DataDynamics.ActiveReports.Chart.KeyValuePair("Line", New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Red)), New DataDynamics.ActiveReports.Chart.KeyValuePair("BarType", DataDynamics.ActiveReports.Chart.BarType.Bar)})
    series1.Type = CType(24, DataDynamics.ActiveReports.Chart.ChartType)
    series1.ValueMembersY = "Y"
    series1.ValueMemberX = "X"
    series2.AxisX = axis3
    series2.AxisY = axis1
    series2.ChartArea = defaultArea
    series2.Legend = Nothing
    series2.LegendText = ""
    series2.Name = "Series2"
    series2.Properties = New DataDynamics.ActiveReports.Chart.CustomProperties(New DataDynamics.ActiveReports.Chart.KeyValuePair() {New DataDynamics.ActiveReports.Chart.KeyValuePair("Line", New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Red, 3, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.DashDot)), New DataDynamics.ActiveReports.Chart.KeyValuePair("BorderLine", New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Black, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Dot))})
    series2.Type = CType(24, DataDynamics.ActiveReports.Chart.ChartType)
    series2.ValueMembersY = "Y2"
    series2.ValueMemberX = "X2"
    Me.chart.Series.AddRange(New DataDynamics.ActiveReports.Chart.Series() {series1, series2})
    header.Alignment = CType(8, DataDynamics.ActiveReports.Chart.Alignment)
    header.Border = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0, System.Drawing.Color.Black)
    header.DockArea = Nothing
    header.Font = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("MS UI Gothic", 9.75!))
    header.Name = "header"
    header.Text = "(XXXX)"
    header.Visible = False
    footer.Border = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.Solid), 0, System.Drawing.Color.Black)
    footer.DockArea = Nothing
    footer.Docking = DataDynamics.ActiveReports.Chart.DockType.Bottom
    footer.Font = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
    footer.Name = "footer"
    footer.Text = "Chart Footer"
    footer.Visible = False
    Me.chart.Titles.AddRange(New DataDynamics.ActiveReports.Chart.Title() {header, footer})
    Me.chart.Top = 0.276!
    Me.chart.UIOptions = DataDynamics.ActiveReports.Chart.UIOptions.ForceHitTesting
    Me.chart.Width = 2.844!
    '
    'Shape1
    '
    Me.Shape1.Height = 0.646063!
    Me.Shape1.Left = 0!
    Me.Shape1.Name = "Shape1"
    Me.Shape1.RoundingRadius = 9.999999!
    Me.Shape1.Top = 0.526378!
    Me.Shape1.Width = 1.125197!
    '
    'Shape2
    '
    Me.Shape2.Height = 0.646063!
    Me.Shape2.Left = 0!
    Me.Shape2.Name = "Shape2"
    Me.Shape2.RoundingRadius = 9.999999!
    Me.Shape2.Top = 1.350394!
    Me.Shape2.Width = 1.125197!
    '
    'lblKeisan1
    '
    Me.lblKeisan1.DataField = "Keisanchi1Nml"
    Me.lblKeisan1.Height = 0.1770505!
    Me.lblKeisan1.HyperLink = Nothing
    Me.lblKeisan1.Left = 0.074!
    Me.lblKeisan1.Name = "lblKeisan1"
    Me.lblKeisan1.Style = "font-size: 8.25pt; text-align: justify; text-justify: distribute-all-lines; vert" & _
        "ical-align: middle"
    Me.lblKeisan1.Text = "経常利益（年間）"
    Me.lblKeisan1.Top = 0.756!
    Me.lblKeisan1.Width = 0.99!
    '
    'lblKeisan2
    '
    Me.lblKeisan2.DataField = "Keisanchi2Nml"
    Me.lblKeisan2.Height = 0.1770505!
    Me.lblKeisan2.HyperLink = Nothing
    Me.lblKeisan2.Left = 0.074!
    Me.lblKeisan2.Name = "lblKeisan2"
    Me.lblKeisan2.Style = "font-size: 8.25pt; text-align: justify; text-justify: distribute-all-lines; vert" & _
        "ical-align: middle"
    Me.lblKeisan2.Text = "総資本（年平均）"
    Me.lblKeisan2.Top = 1.579!
    Me.lblKeisan2.Width = 0.989!
    '
    'lbl1Ki
    '
    Me.lbl1Ki.DataField = "KiSuu_5"
    Me.lbl1Ki.Height = 0.1576471!
    Me.lbl1Ki.HyperLink = Nothing
    Me.lbl1Ki.Left = 1.532!
    Me.lbl1Ki.Name = "lbl1Ki"
    Me.lbl1Ki.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
    Me.lbl1Ki.Text = "第1期"
    Me.lbl1Ki.Top = 2.015!
    Me.lbl1Ki.Width = 0.42!
    '
    'lbl2Ki
    '
    Me.lbl2Ki.DataField = "KiSuu_4"
    Me.lbl2Ki.Height = 0.1576461!
    Me.lbl2Ki.HyperLink = Nothing
    Me.lbl2Ki.Left = 1.957!
    Me.lbl2Ki.Name = "lbl2Ki"
    Me.lbl2Ki.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
    Me.lbl2Ki.Text = "第2期"
    Me.lbl2Ki.Top = 2.015!
    Me.lbl2Ki.Width = 0.4040395!
    '
    'lbl3Ki
    '
    Me.lbl3Ki.DataField = "KiSuu_3"
    Me.lbl3Ki.Height = 0.1576461!
    Me.lbl3Ki.HyperLink = Nothing
    Me.lbl3Ki.Left = 2.372!
    Me.lbl3Ki.Name = "lbl3Ki"
    Me.lbl3Ki.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
    Me.lbl3Ki.Text = "第3期"
    Me.lbl3Ki.Top = 2.015!
    Me.lbl3Ki.Width = 0.4139998!
    '
    'lbl4Ki
    '
    Me.lbl4Ki.DataField = "KiSuu_2"
    Me.lbl4Ki.Height = 0.1576461!
    Me.lbl4Ki.HyperLink = Nothing
    Me.lbl4Ki.Left = 2.797!
    Me.lbl4Ki.Name = "lbl4Ki"
    Me.lbl4Ki.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
    Me.lbl4Ki.Text = "第4期"
    Me.lbl4Ki.Top = 2.015!
    Me.lbl4Ki.Width = 0.4130394!
    '
    'lbl5Ki
    '
    Me.lbl5Ki.DataField = "KiSuu_1"
    Me.lbl5Ki.Height = 0.1579999!
    Me.lbl5Ki.HyperLink = Nothing
    Me.lbl5Ki.Left = 3.232!
    Me.lbl5Ki.Name = "lbl5Ki"
    Me.lbl5Ki.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
    Me.lbl5Ki.Text = "第5期"
    Me.lbl5Ki.Top = 2.015!
    Me.lbl5Ki.Width = 0.404!
    '
    'lblSiki
    '
    Me.lblSiki.DataField = "Siki"
    Me.lblSiki.Height = 0.1248031!
    Me.lblSiki.HyperLink = Nothing
    Me.lblSiki.Left = 0.05393701!
    Me.lblSiki.Name = "lblSiki"
    Me.lblSiki.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
    Me.lblSiki.Text = "÷"
    Me.lblSiki.Top = 1.205118!
    Me.lblSiki.Width = 1.010236!
    '
    'lblTitle
    '
    Me.lblTitle.DataField = "ZaimuShihyouNml"
    Me.lblTitle.Height = 0.25!
    Me.lblTitle.HyperLink = Nothing
    Me.lblTitle.Left = 0.33!
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Style = "font-size: 12pt; font-weight: bold; vertical-align: middle"
    Me.lblTitle.Text = "タイトル"
    Me.lblTitle.Top = 0!
    Me.lblTitle.Width = 3.885!
    '
    'lblTani
    '
    Me.lblTani.DataField = "Tani"
    Me.lblTani.Height = 0.1456679!
    Me.lblTani.HyperLink = Nothing
    Me.lblTani.Left = 1.351!
    Me.lblTani.Name = "lblTani"
    Me.lblTani.Style = "font-family: Meiryo UI; font-size: 6.75pt; text-align: left; vertical-align: midd" & _
        "le"
    Me.lblTani.Text = "(％)"
    Me.lblTani.Top = 0.424!
    Me.lblTani.Width = 0.4260001!
    '
    'lnSanshutsuTi
    '
    Me.lnSanshutsuTi.Height = 0!
    Me.lnSanshutsuTi.Left = 1.350788!
    Me.lnSanshutsuTi.LineWeight = 3.0!
    Me.lnSanshutsuTi.Name = "lnSanshutsuTi"
    Me.lnSanshutsuTi.Top = 2.292126!
    Me.lnSanshutsuTi.Width = 0.160236!
    Me.lnSanshutsuTi.X1 = 1.350788!
    Me.lnSanshutsuTi.X2 = 1.511024!
    Me.lnSanshutsuTi.Y1 = 2.292126!
    Me.lnSanshutsuTi.Y2 = 2.292126!
    '
    'lblSanshutsuTi
    '
    Me.lblSanshutsuTi.DataField = "SanshutsuchiNml"
    Me.lblSanshutsuTi.Height = 0.1879999!
    Me.lblSanshutsuTi.HyperLink = Nothing
    Me.lblSanshutsuTi.Left = 0!
    Me.lblSanshutsuTi.Name = "lblSanshutsuTi"
    Me.lblSanshutsuTi.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: midd" & _
        "le"
    Me.lblSanshutsuTi.Text = "A社"
    Me.lblSanshutsuTi.Top = 2.191!
    Me.lblSanshutsuTi.Width = 1.302755!
    '
    'lnGyoshuHeikin
    '
    Me.lnGyoshuHeikin.Height = 0!
    Me.lnGyoshuHeikin.Left = 1.351!
    Me.lnGyoshuHeikin.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.lnGyoshuHeikin.LineWeight = 3.0!
    Me.lnGyoshuHeikin.Name = "lnGyoshuHeikin"
    Me.lnGyoshuHeikin.Top = 2.478!
    Me.lnGyoshuHeikin.Width = 0.160236!
    Me.lnGyoshuHeikin.X1 = 1.351!
    Me.lnGyoshuHeikin.X2 = 1.511236!
    Me.lnGyoshuHeikin.Y1 = 2.478!
    Me.lnGyoshuHeikin.Y2 = 2.478!
    '
    'lblGyoshuHeikin
    '
    Me.lblGyoshuHeikin.DataField = "GyoushubetsuHyoujunchiNml"
    Me.lblGyoshuHeikin.Height = 0.1880002!
    Me.lblGyoshuHeikin.HyperLink = Nothing
    Me.lblGyoshuHeikin.Left = 0!
    Me.lblGyoshuHeikin.Name = "lblGyoshuHeikin"
    Me.lblGyoshuHeikin.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: midd" & _
        "le"
    Me.lblGyoshuHeikin.Text = "業界平均（卸売業）"
    Me.lblGyoshuHeikin.Top = 2.381!
    Me.lblGyoshuHeikin.Width = 1.302897!
    '
    'Line3
    '
    Me.Line3.Height = 0!
    Me.Line3.Left = 1.531!
    Me.Line3.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.Line3.LineWeight = 1.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 2.39!
    Me.Line3.Width = 2.117!
    Me.Line3.X1 = 1.531!
    Me.Line3.X2 = 3.648!
    Me.Line3.Y1 = 2.39!
    Me.Line3.Y2 = 2.39!
    '
    'Line4
    '
    Me.Line4.Height = 0.388!
    Me.Line4.Left = 1.946!
    Me.Line4.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.Line4.LineWeight = 1.0!
    Me.Line4.Name = "Line4"
    Me.Line4.Top = 2.193!
    Me.Line4.Width = 0!
    Me.Line4.X1 = 1.946!
    Me.Line4.X2 = 1.946!
    Me.Line4.Y1 = 2.193!
    Me.Line4.Y2 = 2.581!
    '
    'Line6
    '
    Me.Line6.Height = 0.388!
    Me.Line6.Left = 2.796!
    Me.Line6.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.Line6.LineWeight = 1.0!
    Me.Line6.Name = "Line6"
    Me.Line6.Top = 2.193!
    Me.Line6.Width = 0!
    Me.Line6.X1 = 2.796!
    Me.Line6.X2 = 2.796!
    Me.Line6.Y1 = 2.193!
    Me.Line6.Y2 = 2.581!
    '
    'Line7
    '
    Me.Line7.Height = 0.388!
    Me.Line7.Left = 3.221!
    Me.Line7.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.Line7.LineWeight = 1.0!
    Me.Line7.Name = "Line7"
    Me.Line7.Top = 2.193!
    Me.Line7.Width = 0!
    Me.Line7.X1 = 3.221!
    Me.Line7.X2 = 3.221!
    Me.Line7.Y1 = 2.193!
    Me.Line7.Y2 = 2.581!
    '
    'Line5
    '
    Me.Line5.Height = 0.388!
    Me.Line5.Left = 2.361!
    Me.Line5.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
    Me.Line5.LineWeight = 1.0!
    Me.Line5.Name = "Line5"
    Me.Line5.Top = 2.193!
    Me.Line5.Width = 0!
    Me.Line5.X1 = 2.361!
    Me.Line5.X2 = 2.361!
    Me.Line5.Y1 = 2.193!
    Me.Line5.Y2 = 2.581!
    '
    'lblMaru
    '
    Me.lblMaru.Height = 0.25!
    Me.lblMaru.HyperLink = Nothing
    Me.lblMaru.Left = 0.07!
    Me.lblMaru.Name = "lblMaru"
    Me.lblMaru.Style = "font-size: 12pt; font-weight: bold; vertical-align: middle"
    Me.lblMaru.Text = "●"
    Me.lblMaru.Top = 0.002!
    Me.lblMaru.Width = 0.255!
    '
    'lblPer5
    '
    Me.lblPer5.DataField = "Tani"
    Me.lblPer5.Height = 0.178!
    Me.lblPer5.HyperLink = Nothing
    Me.lblPer5.Left = 3.538!
    Me.lblPer5.Name = "lblPer5"
    Me.lblPer5.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer5.Text = "％"
    Me.lblPer5.Top = 2.202!
    Me.lblPer5.Width = 0.1180002!
    '
    'lblPer10
    '
    Me.lblPer10.DataField = "Tani"
    Me.lblPer10.Height = 0.178!
    Me.lblPer10.HyperLink = Nothing
    Me.lblPer10.Left = 3.538!
    Me.lblPer10.Name = "lblPer10"
    Me.lblPer10.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer10.Text = "％"
    Me.lblPer10.Top = 2.401!
    Me.lblPer10.Width = 0.1180002!
    '
    'lblPer4
    '
    Me.lblPer4.DataField = "Tani"
    Me.lblPer4.Height = 0.178!
    Me.lblPer4.HyperLink = Nothing
    Me.lblPer4.Left = 3.115!
    Me.lblPer4.Name = "lblPer4"
    Me.lblPer4.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer4.Text = "％"
    Me.lblPer4.Top = 2.202!
    Me.lblPer4.Width = 0.1180002!
    '
    'lblPer9
    '
    Me.lblPer9.DataField = "Tani"
    Me.lblPer9.Height = 0.178!
    Me.lblPer9.HyperLink = Nothing
    Me.lblPer9.Left = 3.115!
    Me.lblPer9.Name = "lblPer9"
    Me.lblPer9.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer9.Text = "％"
    Me.lblPer9.Top = 2.401!
    Me.lblPer9.Width = 0.1180002!
    '
    'lblPer8
    '
    Me.lblPer8.DataField = "Tani"
    Me.lblPer8.Height = 0.178!
    Me.lblPer8.HyperLink = Nothing
    Me.lblPer8.Left = 2.685!
    Me.lblPer8.Name = "lblPer8"
    Me.lblPer8.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer8.Text = "％"
    Me.lblPer8.Top = 2.401!
    Me.lblPer8.Width = 0.1180002!
    '
    'lblPer3
    '
    Me.lblPer3.DataField = "Tani"
    Me.lblPer3.Height = 0.178!
    Me.lblPer3.HyperLink = Nothing
    Me.lblPer3.Left = 2.685!
    Me.lblPer3.Name = "lblPer3"
    Me.lblPer3.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer3.Text = "％"
    Me.lblPer3.Top = 2.202!
    Me.lblPer3.Width = 0.1180002!
    '
    'lblPer2
    '
    Me.lblPer2.DataField = "Tani"
    Me.lblPer2.Height = 0.178!
    Me.lblPer2.HyperLink = Nothing
    Me.lblPer2.Left = 2.25!
    Me.lblPer2.Name = "lblPer2"
    Me.lblPer2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer2.Text = "％"
    Me.lblPer2.Top = 2.202!
    Me.lblPer2.Width = 0.1180002!
    '
    'lblPer7
    '
    Me.lblPer7.DataField = "Tani"
    Me.lblPer7.Height = 0.178!
    Me.lblPer7.HyperLink = Nothing
    Me.lblPer7.Left = 2.25!
    Me.lblPer7.Name = "lblPer7"
    Me.lblPer7.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer7.Text = "％"
    Me.lblPer7.Top = 2.401!
    Me.lblPer7.Width = 0.1180002!
    '
    'lblPer1
    '
    Me.lblPer1.DataField = "Tani"
    Me.lblPer1.Height = 0.178!
    Me.lblPer1.HyperLink = Nothing
    Me.lblPer1.Left = 1.839!
    Me.lblPer1.Name = "lblPer1"
    Me.lblPer1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer1.Text = "％"
    Me.lblPer1.Top = 2.202!
    Me.lblPer1.Width = 0.1180002!
    '
    'lblPer6
    '
    Me.lblPer6.DataField = "Tani"
    Me.lblPer6.Height = 0.178!
    Me.lblPer6.HyperLink = Nothing
    Me.lblPer6.Left = 1.839!
    Me.lblPer6.Name = "lblPer6"
    Me.lblPer6.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: midd" & _
        "le"
    Me.lblPer6.Text = "％"
    Me.lblPer6.Top = 2.401!
    Me.lblPer6.Width = 0.1180002!
    '
    'PageFooter
    '
    Me.PageFooter.Height = 0!
    Me.PageFooter.Name = "PageFooter"
    '
    'rptZaimuShihyoSub
    '
    Me.MasterReport = False
    Me.PageSettings.Margins.Bottom = 0.0!
    Me.PageSettings.Margins.Left = 0.0!
    Me.PageSettings.Margins.Right = 0.0!
    Me.PageSettings.Margins.Top = 0.0!
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 4.739583!
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.PageFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; col" & _
                "or: Black; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
    CType(Me.txtYoko1_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko1_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko2_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko2_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko3_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko3_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko4_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko4_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko5_2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtYoko5_1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chart, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKeisan1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblKeisan2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lbl1Ki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lbl2Ki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lbl3Ki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lbl4Ki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lbl5Ki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblSiki, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblTani, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblSanshutsuTi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblGyoshuHeikin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblMaru, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lblPer6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

End Sub

    'ヘッダ
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'フッダ
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents lblKeisan1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Public WithEvents chart As DataDynamics.ActiveReports.ChartControl
    Private WithEvents lblSanshutsuTi As DataDynamics.ActiveReports.Label
    Private WithEvents lblGyoshuHeikin As DataDynamics.ActiveReports.Label
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Public WithEvents lnSanshutsuTi As DataDynamics.ActiveReports.Line
    Public WithEvents lnGyoshuHeikin As DataDynamics.ActiveReports.Line
    Private WithEvents lblMaru As DataDynamics.ActiveReports.Label
    Public WithEvents lblTani As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer5 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer10 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer4 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer9 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer8 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer3 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer2 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer7 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer1 As DataDynamics.ActiveReports.Label
    Public WithEvents lblPer6 As DataDynamics.ActiveReports.Label
    Public WithEvents lbl1Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl2Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl3Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl4Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl5Ki As DataDynamics.ActiveReports.Label
    Public WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Public WithEvents lblKeisan2 As DataDynamics.ActiveReports.Label
    Public WithEvents lblSiki As DataDynamics.ActiveReports.Label
    Public WithEvents txtYoko1_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko1_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko2_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko2_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko3_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko3_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko4_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko4_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko5_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko5_2 As DataDynamics.ActiveReports.TextBox
End Class
