<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptZaimuShihyoSubType12
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'メモ: 以下のプロシージャは、ActiveReport デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuShihyoSubType12))
        Dim ChartArea1 As DataDynamics.ActiveReports.Chart.ChartArea = New DataDynamics.ActiveReports.Chart.ChartArea()
        Dim Axis1 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis()
        Dim Axis2 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis()
        Dim Axis3 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis()
        Dim Axis4 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis()
        Dim Axis5 As DataDynamics.ActiveReports.Chart.Axis = New DataDynamics.ActiveReports.Chart.Axis()
        Dim Series1 As DataDynamics.ActiveReports.Chart.Series = New DataDynamics.ActiveReports.Chart.Series()
        Dim Series2 As DataDynamics.ActiveReports.Chart.Series = New DataDynamics.ActiveReports.Chart.Series()
        Dim Title1 As DataDynamics.ActiveReports.Chart.Title = New DataDynamics.ActiveReports.Chart.Title()
        Dim Title2 As DataDynamics.ActiveReports.Chart.Title = New DataDynamics.ActiveReports.Chart.Title()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader()
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.Shape3 = New DataDynamics.ActiveReports.Shape()
        Me.txtYoko1_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko1_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko2_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko2_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko3_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko3_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko4_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko4_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko5_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtYoko5_1 = New DataDynamics.ActiveReports.TextBox()
        Me.chart = New DataDynamics.ActiveReports.ChartControl()
        Me.Shape1 = New DataDynamics.ActiveReports.Shape()
        Me.Shape2 = New DataDynamics.ActiveReports.Shape()
        Me.lblKeisan1 = New DataDynamics.ActiveReports.Label()
        Me.lblKeisan2 = New DataDynamics.ActiveReports.Label()
        Me.lbl1Ki = New DataDynamics.ActiveReports.Label()
        Me.lbl2Ki = New DataDynamics.ActiveReports.Label()
        Me.lbl3Ki = New DataDynamics.ActiveReports.Label()
        Me.lbl4Ki = New DataDynamics.ActiveReports.Label()
        Me.lbl5Ki = New DataDynamics.ActiveReports.Label()
        Me.lblSiki = New DataDynamics.ActiveReports.Label()
        Me.lblTitle = New DataDynamics.ActiveReports.Label()
        Me.lblTani = New DataDynamics.ActiveReports.Label()
        Me.lnSanshutsuTi = New DataDynamics.ActiveReports.Line()
        Me.lblSanshutsuTi = New DataDynamics.ActiveReports.Label()
        Me.lnGyoshuHeikin = New DataDynamics.ActiveReports.Line()
        Me.lblGyoshuHeikin = New DataDynamics.ActiveReports.Label()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.Line4 = New DataDynamics.ActiveReports.Line()
        Me.Line6 = New DataDynamics.ActiveReports.Line()
        Me.Line7 = New DataDynamics.ActiveReports.Line()
        Me.Line5 = New DataDynamics.ActiveReports.Line()
        Me.lblMaru = New DataDynamics.ActiveReports.Label()
        Me.lblPer5 = New DataDynamics.ActiveReports.Label()
        Me.lblPer10 = New DataDynamics.ActiveReports.Label()
        Me.lblPer4 = New DataDynamics.ActiveReports.Label()
        Me.lblPer9 = New DataDynamics.ActiveReports.Label()
        Me.lblPer8 = New DataDynamics.ActiveReports.Label()
        Me.lblPer3 = New DataDynamics.ActiveReports.Label()
        Me.lblPer2 = New DataDynamics.ActiveReports.Label()
        Me.lblPer7 = New DataDynamics.ActiveReports.Label()
        Me.lblPer1 = New DataDynamics.ActiveReports.Label()
        Me.lblPer6 = New DataDynamics.ActiveReports.Label()
        Me.lblKeisan3 = New DataDynamics.ActiveReports.Label()
        Me.lblSikiSub = New DataDynamics.ActiveReports.Label()
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter()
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
        CType(Me.lblKeisan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSikiSub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape3, Me.txtYoko1_2, Me.txtYoko1_1, Me.txtYoko2_1, Me.txtYoko2_2, Me.txtYoko3_2, Me.txtYoko3_1, Me.txtYoko4_1, Me.txtYoko4_2, Me.txtYoko5_2, Me.txtYoko5_1, Me.chart, Me.Shape1, Me.Shape2, Me.lblKeisan1, Me.lblKeisan2, Me.lbl1Ki, Me.lbl2Ki, Me.lbl3Ki, Me.lbl4Ki, Me.lbl5Ki, Me.lblSiki, Me.lblTitle, Me.lblTani, Me.lnSanshutsuTi, Me.lblSanshutsuTi, Me.lnGyoshuHeikin, Me.lblGyoshuHeikin, Me.Line3, Me.Line4, Me.Line6, Me.Line7, Me.Line5, Me.lblMaru, Me.lblPer5, Me.lblPer10, Me.lblPer4, Me.lblPer9, Me.lblPer8, Me.lblPer3, Me.lblPer2, Me.lblPer7, Me.lblPer1, Me.lblPer6, Me.lblKeisan3, Me.lblSikiSub})
        Me.Detail.Height = 2.946457!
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
        Me.txtYoko1_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko1_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko2_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko2_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko3_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko3_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko4_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko4_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko5_2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.txtYoko5_1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.txtYoko5_1.Text = "999.9"
        Me.txtYoko5_1.Top = 2.202!
        Me.txtYoko5_1.Width = 0.35!
        '
        'chart
        '
        Me.chart.AutoRefresh = True
        Me.chart.Backdrop = New DataDynamics.ActiveReports.Chart.BackdropItem(CType(1, DataDynamics.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Color.White, System.Drawing.Color.White)
        ChartArea1.AntiAliasMode = CType(2, DataDynamics.ActiveReports.Chart.Graphics.AntiAliasMode)
        Axis1.AxisType = DataDynamics.ActiveReports.Chart.AxisType.Categorical
        Axis1.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis1.LabelsVisible = False
        Axis1.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 1.0R, 5.0!, True)
        Axis1.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis1.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis2.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis2.Labels.AddRange(New String() {""})
        Axis2.LabelsGap = 0
        Axis2.LabelsVisible = False
        Axis2.Line = New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None)
        Axis2.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis2.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis2.Position = 0.0R
        Axis2.Scale = 0.1R
        Axis2.TickOffset = 0.0R
        Axis2.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis3.DisplayScale = True
        Axis3.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!))
        Axis3.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Black, CType(3, DataDynamics.ActiveReports.Chart.Graphics.LineStyle)), 0.0R, 5.0!, True)
        Axis3.Min = 0.0R
        Axis3.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis3.Position = 0.0R
        Axis3.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!), -90.0!)
        Axis4.DisplayScale = True
        Axis4.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!))
        Axis4.Line = New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None)
        Axis4.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis4.Min = 0.0R
        Axis4.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis4.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis5.LabelFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis5.LabelsGap = 0
        Axis5.LabelsVisible = False
        Axis5.Line = New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None)
        Axis5.MajorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis5.MinorTick = New DataDynamics.ActiveReports.Chart.Tick(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0.0R, 0.0!, False)
        Axis5.Position = 0.0R
        Axis5.TickOffset = 0.0R
        Axis5.TitleFont = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Axis5.Visible = False
        ChartArea1.Axes.AddRange(New DataDynamics.ActiveReports.Chart.AxisBase() {Axis1, Axis2, Axis3, Axis4, Axis5})
        ChartArea1.Backdrop = New DataDynamics.ActiveReports.Chart.BackdropItem(CType(0, DataDynamics.ActiveReports.Chart.Graphics.BackdropStyle), System.Drawing.Color.White, System.Drawing.Color.White, CType(1, DataDynamics.ActiveReports.Chart.Graphics.GradientType), System.Drawing.Drawing2D.HatchStyle.DottedGrid, Nothing, CType(0, DataDynamics.ActiveReports.Chart.Graphics.PicturePutStyle))
        ChartArea1.Border = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0, System.Drawing.Color.Black)
        ChartArea1.Light = New DataDynamics.ActiveReports.Chart.Light(New DataDynamics.ActiveReports.Chart.Graphics.Point3d(10.0!, 40.0!, 20.0!), CType(1, DataDynamics.ActiveReports.Chart.LightType), 0.3!)
        ChartArea1.Name = "defaultArea"
        Me.chart.ChartAreas.AddRange(New DataDynamics.ActiveReports.Chart.ChartArea() {ChartArea1})
        Me.chart.ChartBorder = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0, System.Drawing.Color.Black)
        Me.chart.ColorPalette = CType(7, DataDynamics.ActiveReports.Chart.ColorPalette)
        Me.chart.Height = 1.894488!
        Me.chart.Left = 1.157!
        Me.chart.Name = "chart"
        Series1.AxisX = Axis1
        Series1.AxisY = Axis3
        Series1.ChartArea = ChartArea1
        Series1.Legend = Nothing
        Series1.LegendText = ""
        Series1.Name = "Series1"
        Series1.Properties = New DataDynamics.ActiveReports.Chart.CustomProperties(New DataDynamics.ActiveReports.Chart.KeyValuePair() {New DataDynamics.ActiveReports.Chart.KeyValuePair("Line", New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Red)), New DataDynamics.ActiveReports.Chart.KeyValuePair("BarType", CType(0, DataDynamics.ActiveReports.Chart.BarType))})
        Series1.Type = CType(24, DataDynamics.ActiveReports.Chart.ChartType)
        Series1.ValueMembersY = "Y"
        Series1.ValueMemberX = "X"
        Series2.AxisX = Axis1
        Series2.AxisY = Axis3
        Series2.ChartArea = ChartArea1
        Series2.Legend = Nothing
        Series2.LegendText = ""
        Series2.Name = "Series2"
        Series2.Properties = New DataDynamics.ActiveReports.Chart.CustomProperties(New DataDynamics.ActiveReports.Chart.KeyValuePair() {New DataDynamics.ActiveReports.Chart.KeyValuePair("Line", New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Red, 3, CType(3, DataDynamics.ActiveReports.Chart.Graphics.LineStyle))), New DataDynamics.ActiveReports.Chart.KeyValuePair("BorderLine", New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Black, CType(2, DataDynamics.ActiveReports.Chart.Graphics.LineStyle)))})
        Series2.Type = CType(24, DataDynamics.ActiveReports.Chart.ChartType)
        Series2.ValueMembersY = "Y2"
        Series2.ValueMemberX = "X2"
        Me.chart.Series.AddRange(New DataDynamics.ActiveReports.Chart.Series() {Series1, Series2})
        Title1.Alignment = CType(8, DataDynamics.ActiveReports.Chart.Alignment)
        Title1.Border = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0, System.Drawing.Color.Black)
        Title1.DockArea = Nothing
        Title1.Font = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("MS UI Gothic", 9.75!))
        Title1.Name = "header"
        Title1.Text = "(XXXX)"
        Title1.Visible = False
        Title2.Border = New DataDynamics.ActiveReports.Chart.Border(New DataDynamics.ActiveReports.Chart.Graphics.Line(System.Drawing.Color.Transparent, 0, DataDynamics.ActiveReports.Chart.Graphics.LineStyle.None), 0, System.Drawing.Color.Black)
        Title2.DockArea = Nothing
        Title2.Docking = CType(1, DataDynamics.ActiveReports.Chart.DockType)
        Title2.Font = New DataDynamics.ActiveReports.Chart.FontInfo(System.Drawing.Color.Black, New System.Drawing.Font("Microsoft Sans Serif", 8.0!))
        Title2.Name = "footer"
        Title2.Text = "Chart Footer"
        Title2.Visible = False
        Me.chart.Titles.AddRange(New DataDynamics.ActiveReports.Chart.Title() {Title1, Title2})
        Me.chart.Top = 0.276!
        Me.chart.UIOptions = CType(4, DataDynamics.ActiveReports.Chart.UIOptions)
        Me.chart.Width = 2.844!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.646063!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.526378!
        Me.Shape1.Width = 1.125197!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.646063!
        Me.Shape2.Left = 0.0!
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
        Me.lblKeisan1.Left = 0.07401575!
        Me.lblKeisan1.Name = "lblKeisan1"
        Me.lblKeisan1.Style = "font-size: 8.25pt; text-align: justify; text-justify: distribute-all-lines; verti" & _
            "cal-align: middle"
        Me.lblKeisan1.Text = "計算１"
        Me.lblKeisan1.Top = 0.592126!
        Me.lblKeisan1.Width = 0.99!
        '
        'lblKeisan2
        '
        Me.lblKeisan2.DataField = "Keisanchi2Nml"
        Me.lblKeisan2.Height = 0.1770505!
        Me.lblKeisan2.HyperLink = Nothing
        Me.lblKeisan2.Left = 0.07401575!
        Me.lblKeisan2.Name = "lblKeisan2"
        Me.lblKeisan2.Style = "font-size: 8.25pt; text-align: justify; text-justify: distribute-all-lines; verti" & _
            "cal-align: middle"
        Me.lblKeisan2.Text = "計算２"
        Me.lblKeisan2.Top = 0.9543308!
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
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 3.885!
        '
        'lblTani
        '
        Me.lblTani.DataField = "Tani"
        Me.lblTani.Height = 0.1456679!
        Me.lblTani.HyperLink = Nothing
        Me.lblTani.Left = 1.351!
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Style = "font-family: Meiryo UI; font-size: 6.75pt; text-align: left; vertical-align: middl" & _
            "e"
        Me.lblTani.Text = "(％)"
        Me.lblTani.Top = 0.424!
        Me.lblTani.Width = 0.4260001!
        '
        'lnSanshutsuTi
        '
        Me.lnSanshutsuTi.Height = 0.0!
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
        Me.lblSanshutsuTi.Left = 0.0!
        Me.lblSanshutsuTi.Name = "lblSanshutsuTi"
        Me.lblSanshutsuTi.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle" & _
            ""
        Me.lblSanshutsuTi.Text = "A社"
        Me.lblSanshutsuTi.Top = 2.191!
        Me.lblSanshutsuTi.Width = 1.302755!
        '
        'lnGyoshuHeikin
        '
        Me.lnGyoshuHeikin.Height = 0.0!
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
        Me.lblGyoshuHeikin.Left = 0.0!
        Me.lblGyoshuHeikin.Name = "lblGyoshuHeikin"
        Me.lblGyoshuHeikin.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: right; vertical-align: middle"
        Me.lblGyoshuHeikin.Text = "業界平均（卸売業）"
        Me.lblGyoshuHeikin.Top = 2.381!
        Me.lblGyoshuHeikin.Width = 1.302897!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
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
        Me.Line4.Width = 0.0!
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
        Me.Line6.Width = 0.0!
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
        Me.Line7.Width = 0.0!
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
        Me.Line5.Width = 0.0!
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
        Me.lblPer5.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer10.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer4.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer9.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer8.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer3.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer2.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer7.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer1.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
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
        Me.lblPer6.Style = "font-family: Meiryo UI; font-size: 6pt; text-align: center; vertical-align: middle" & _
            ""
        Me.lblPer6.Text = "％"
        Me.lblPer6.Top = 2.401!
        Me.lblPer6.Width = 0.1180002!
        '
        'lblKeisan3
        '
        Me.lblKeisan3.DataField = "Keisanchi3Nml"
        Me.lblKeisan3.Height = 0.1770505!
        Me.lblKeisan3.HyperLink = Nothing
        Me.lblKeisan3.Left = 0.07007875!
        Me.lblKeisan3.Name = "lblKeisan3"
        Me.lblKeisan3.Style = "font-size: 8.25pt; text-align: justify; text-justify: distribute-all-lines; verti" & _
            "cal-align: middle"
        Me.lblKeisan3.Text = "計算３"
        Me.lblKeisan3.Top = 1.579134!
        Me.lblKeisan3.Width = 0.989!
        '
        'lblSikiSub
        '
        Me.lblSikiSub.DataField = ""
        Me.lblSikiSub.Height = 0.1248031!
        Me.lblSikiSub.HyperLink = Nothing
        Me.lblSikiSub.Left = 0.05393701!
        Me.lblSikiSub.Name = "lblSikiSub"
        Me.lblSikiSub.Style = "font-size: 6pt; text-align: center; vertical-align: middle"
        Me.lblSikiSub.Text = "＋"
        Me.lblSikiSub.Top = 0.8051181!
        Me.lblSikiSub.Width = 1.010236!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'rptZaimuShihyoSubType12
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 4.739764!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10p" & _
                    "t; color: Black; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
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
        CType(Me.lblKeisan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSikiSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Private WithEvents lblKeisan1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeisan2 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSiki As DataDynamics.ActiveReports.Label
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents lblSanshutsuTi As DataDynamics.ActiveReports.Label
    Private WithEvents lblGyoshuHeikin As DataDynamics.ActiveReports.Label
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line

    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents lblMaru As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeisan3 As DataDynamics.ActiveReports.Label
    Private WithEvents lblSikiSub As DataDynamics.ActiveReports.Label
    Public WithEvents chart As DataDynamics.ActiveReports.ChartControl
    Public WithEvents lbl1Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl2Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl3Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl4Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lbl5Ki As DataDynamics.ActiveReports.Label
    Public WithEvents lblTani As DataDynamics.ActiveReports.Label
    Public WithEvents lnSanshutsuTi As DataDynamics.ActiveReports.Line
    Public WithEvents lnGyoshuHeikin As DataDynamics.ActiveReports.Line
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
    Public WithEvents Detail As DataDynamics.ActiveReports.Detail
    Public WithEvents txtYoko1_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko1_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko2_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko2_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko3_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko3_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko4_1 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko4_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko5_2 As DataDynamics.ActiveReports.TextBox
    Public WithEvents txtYoko5_1 As DataDynamics.ActiveReports.TextBox
End Class
