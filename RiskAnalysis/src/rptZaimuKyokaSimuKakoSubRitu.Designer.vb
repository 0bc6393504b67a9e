<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptZaimuKyokaSimuKakoSubRitu
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント コンストラクタをオーバーライドします。
    Public Sub New()
        MyBase.New()

        'この呼び出しは ActiveReport デザイナで必要です。
        InitializeComponent()
    End Sub

    'ActiveReport はコンポーネント クラスをオーバーライドします。アクティブ レポートの外部をクリーンに消去するには、 
    'コードが含まれている Dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReport のデザイナーで必要です。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    '注意: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。 
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuKyokaSimuKakoSubRitu))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtHenreiRitsu10 = New DataDynamics.ActiveReports.TextBox
        Me.lblHentouRitsu = New DataDynamics.ActiveReports.Label
        Me.txtHenreiRitsu1 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu2 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu3 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu4 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu5 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu6 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu7 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu8 = New DataDynamics.ActiveReports.TextBox
        Me.txtHenreiRitsu9 = New DataDynamics.ActiveReports.TextBox
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.RptHed = New DataDynamics.ActiveReports.ReportHeader
        Me.CrossSectionLine1 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine2 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine3 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine4 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine5 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine6 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine7 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine8 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine9 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine10 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine11 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine12 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.RptFoot = New DataDynamics.ActiveReports.ReportFooter
        Me.lblKeika6 = New DataDynamics.ActiveReports.Label
        Me.lblKeika7 = New DataDynamics.ActiveReports.Label
        Me.lblKeika8 = New DataDynamics.ActiveReports.Label
        Me.lblKeika9 = New DataDynamics.ActiveReports.Label
        Me.lblKeika10 = New DataDynamics.ActiveReports.Label
        Me.lblKeikaNensu = New DataDynamics.ActiveReports.Label
        Me.lblKeika1 = New DataDynamics.ActiveReports.Label
        Me.lblKeika2 = New DataDynamics.ActiveReports.Label
        Me.lblKeika3 = New DataDynamics.ActiveReports.Label
        Me.lblKeika4 = New DataDynamics.ActiveReports.Label
        Me.lblKeika5 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        CType(Me.txtHenreiRitsu10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHentouRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHenreiRitsu9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeikaNensu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKeika5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtHenreiRitsu10, Me.lblHentouRitsu, Me.txtHenreiRitsu1, Me.txtHenreiRitsu2, Me.txtHenreiRitsu3, Me.txtHenreiRitsu4, Me.txtHenreiRitsu5, Me.txtHenreiRitsu6, Me.txtHenreiRitsu7, Me.txtHenreiRitsu8, Me.txtHenreiRitsu9, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Line1, Me.Line2})
        Me.Detail.Height = 0.162!
        Me.Detail.Name = "Detail"
        '
        'txtHenreiRitsu10
        '
        Me.txtHenreiRitsu10.DataField = "Ritu10"
        Me.txtHenreiRitsu10.Height = 0.157!
        Me.txtHenreiRitsu10.Left = 5.118111!
        Me.txtHenreiRitsu10.MultiLine = False
        Me.txtHenreiRitsu10.Name = "txtHenreiRitsu10"
        Me.txtHenreiRitsu10.OutputFormat = resources.GetString("txtHenreiRitsu10.OutputFormat")
        Me.txtHenreiRitsu10.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu10.Text = "100"
        Me.txtHenreiRitsu10.Top = 0.0!
        Me.txtHenreiRitsu10.Width = 0.291!
        '
        'lblHentouRitsu
        '
        Me.lblHentouRitsu.Height = 0.1574803!
        Me.lblHentouRitsu.HyperLink = Nothing
        Me.lblHentouRitsu.Left = 0.0!
        Me.lblHentouRitsu.Name = "lblHentouRitsu"
        Me.lblHentouRitsu.Style = "font-size: 8pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
        Me.lblHentouRitsu.Text = "返戻率"
        Me.lblHentouRitsu.Top = 0.0!
        Me.lblHentouRitsu.Width = 0.511811!
        '
        'txtHenreiRitsu1
        '
        Me.txtHenreiRitsu1.DataField = "Ritu1"
        Me.txtHenreiRitsu1.Height = 0.1574803!
        Me.txtHenreiRitsu1.Left = 0.5116299!
        Me.txtHenreiRitsu1.MultiLine = False
        Me.txtHenreiRitsu1.Name = "txtHenreiRitsu1"
        Me.txtHenreiRitsu1.OutputFormat = resources.GetString("txtHenreiRitsu1.OutputFormat")
        Me.txtHenreiRitsu1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu1.Text = "100"
        Me.txtHenreiRitsu1.Top = 0.000377655!
        Me.txtHenreiRitsu1.Width = 0.2913701!
        '
        'txtHenreiRitsu2
        '
        Me.txtHenreiRitsu2.DataField = "Ritu2"
        Me.txtHenreiRitsu2.Height = 0.157!
        Me.txtHenreiRitsu2.Left = 1.023!
        Me.txtHenreiRitsu2.MultiLine = False
        Me.txtHenreiRitsu2.Name = "txtHenreiRitsu2"
        Me.txtHenreiRitsu2.OutputFormat = resources.GetString("txtHenreiRitsu2.OutputFormat")
        Me.txtHenreiRitsu2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu2.Text = "100"
        Me.txtHenreiRitsu2.Top = 0.0!
        Me.txtHenreiRitsu2.Width = 0.291!
        '
        'txtHenreiRitsu3
        '
        Me.txtHenreiRitsu3.DataField = "Ritu3"
        Me.txtHenreiRitsu3.Height = 0.157!
        Me.txtHenreiRitsu3.Left = 1.535433!
        Me.txtHenreiRitsu3.MultiLine = False
        Me.txtHenreiRitsu3.Name = "txtHenreiRitsu3"
        Me.txtHenreiRitsu3.OutputFormat = resources.GetString("txtHenreiRitsu3.OutputFormat")
        Me.txtHenreiRitsu3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu3.Text = "100"
        Me.txtHenreiRitsu3.Top = 0.0!
        Me.txtHenreiRitsu3.Width = 0.291!
        '
        'txtHenreiRitsu4
        '
        Me.txtHenreiRitsu4.DataField = "Ritu4"
        Me.txtHenreiRitsu4.Height = 0.157!
        Me.txtHenreiRitsu4.Left = 2.047244!
        Me.txtHenreiRitsu4.MultiLine = False
        Me.txtHenreiRitsu4.Name = "txtHenreiRitsu4"
        Me.txtHenreiRitsu4.OutputFormat = resources.GetString("txtHenreiRitsu4.OutputFormat")
        Me.txtHenreiRitsu4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu4.Text = "100"
        Me.txtHenreiRitsu4.Top = 0.0!
        Me.txtHenreiRitsu4.Width = 0.291!
        '
        'txtHenreiRitsu5
        '
        Me.txtHenreiRitsu5.DataField = "Ritu5"
        Me.txtHenreiRitsu5.Height = 0.157!
        Me.txtHenreiRitsu5.Left = 2.559055!
        Me.txtHenreiRitsu5.MultiLine = False
        Me.txtHenreiRitsu5.Name = "txtHenreiRitsu5"
        Me.txtHenreiRitsu5.OutputFormat = resources.GetString("txtHenreiRitsu5.OutputFormat")
        Me.txtHenreiRitsu5.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu5.Text = "100"
        Me.txtHenreiRitsu5.Top = 0.0!
        Me.txtHenreiRitsu5.Width = 0.291!
        '
        'txtHenreiRitsu6
        '
        Me.txtHenreiRitsu6.DataField = "Ritu6"
        Me.txtHenreiRitsu6.Height = 0.157!
        Me.txtHenreiRitsu6.Left = 3.070866!
        Me.txtHenreiRitsu6.MultiLine = False
        Me.txtHenreiRitsu6.Name = "txtHenreiRitsu6"
        Me.txtHenreiRitsu6.OutputFormat = resources.GetString("txtHenreiRitsu6.OutputFormat")
        Me.txtHenreiRitsu6.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu6.Text = "100"
        Me.txtHenreiRitsu6.Top = 0.0!
        Me.txtHenreiRitsu6.Width = 0.291!
        '
        'txtHenreiRitsu7
        '
        Me.txtHenreiRitsu7.DataField = "Ritu7"
        Me.txtHenreiRitsu7.Height = 0.157!
        Me.txtHenreiRitsu7.Left = 3.582678!
        Me.txtHenreiRitsu7.MultiLine = False
        Me.txtHenreiRitsu7.Name = "txtHenreiRitsu7"
        Me.txtHenreiRitsu7.OutputFormat = resources.GetString("txtHenreiRitsu7.OutputFormat")
        Me.txtHenreiRitsu7.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu7.Text = "100"
        Me.txtHenreiRitsu7.Top = 0.0!
        Me.txtHenreiRitsu7.Width = 0.291!
        '
        'txtHenreiRitsu8
        '
        Me.txtHenreiRitsu8.DataField = "Ritu8"
        Me.txtHenreiRitsu8.Height = 0.157!
        Me.txtHenreiRitsu8.Left = 4.094489!
        Me.txtHenreiRitsu8.MultiLine = False
        Me.txtHenreiRitsu8.Name = "txtHenreiRitsu8"
        Me.txtHenreiRitsu8.OutputFormat = resources.GetString("txtHenreiRitsu8.OutputFormat")
        Me.txtHenreiRitsu8.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu8.Text = "100"
        Me.txtHenreiRitsu8.Top = 0.0!
        Me.txtHenreiRitsu8.Width = 0.291!
        '
        'txtHenreiRitsu9
        '
        Me.txtHenreiRitsu9.DataField = "Ritu9"
        Me.txtHenreiRitsu9.Height = 0.157!
        Me.txtHenreiRitsu9.Left = 4.6063!
        Me.txtHenreiRitsu9.MultiLine = False
        Me.txtHenreiRitsu9.Name = "txtHenreiRitsu9"
        Me.txtHenreiRitsu9.OutputFormat = resources.GetString("txtHenreiRitsu9.OutputFormat")
        Me.txtHenreiRitsu9.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; text-align: right; vertical-align: bottom; " & _
            "white-space: nowrap; ddo-char-set: 128"
        Me.txtHenreiRitsu9.Text = "100"
        Me.txtHenreiRitsu9.Top = 0.0!
        Me.txtHenreiRitsu9.Width = 0.291!
        '
        'Label1
        '
        Me.Label1.Height = 0.157!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.8060001!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label1.Text = "%"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.217!
        '
        'Label2
        '
        Me.Label2.Height = 0.157!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.315!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label2.Text = "%"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.217!
        '
        'Label3
        '
        Me.Label3.Height = 0.157!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.342!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label3.Text = "%"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 0.217!
        '
        'Label4
        '
        Me.Label4.Height = 0.157!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.823!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label4.Text = "%"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.2270002!
        '
        'Label5
        '
        Me.Label5.Height = 0.157!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.366!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label5.Text = "%"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.217!
        '
        'Label6
        '
        Me.Label6.Height = 0.157!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.857!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label6.Text = "%"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.217!
        '
        'Label7
        '
        Me.Label7.Height = 0.157!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.389!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label7.Text = "%"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.217!
        '
        'Label8
        '
        Me.Label8.Height = 0.157!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.88!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label8.Text = "%"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.217!
        '
        'Label9
        '
        Me.Label9.Height = 0.157!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.41!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label9.Text = "%"
        Me.Label9.Top = 0.0!
        Me.Label9.Width = 0.217!
        '
        'Label10
        '
        Me.Label10.Height = 0.157!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.901!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ Ｐゴシック; font-size: 8.25pt; vertical-align: bottom; ddo-char-set: 1"
        Me.Label10.Text = "%"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.217!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.16!
        Me.Line1.Width = 5.625!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 5.625!
        Me.Line1.Y1 = 0.16!
        Me.Line1.Y2 = 0.16!
        '
        'RptHed
        '
        Me.RptHed.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7, Me.CrossSectionLine8, Me.CrossSectionLine9, Me.CrossSectionLine10, Me.CrossSectionLine11, Me.CrossSectionLine12, Me.lblKeika6, Me.lblKeika7, Me.lblKeika8, Me.lblKeika9, Me.lblKeika10, Me.lblKeikaNensu, Me.lblKeika1, Me.lblKeika2, Me.lblKeika3, Me.lblKeika4, Me.lblKeika5, Me.Line3})
        Me.RptHed.Height = 0.1574803!
        Me.RptHed.Name = "RptHed"
        '
        'CrossSectionLine1
        '
        Me.CrossSectionLine1.Bottom = 1.024455E-08!
        Me.CrossSectionLine1.Left = 0.0!
        Me.CrossSectionLine1.LineWeight = 1.0!
        Me.CrossSectionLine1.Name = "CrossSectionLine1"
        Me.CrossSectionLine1.Top = 1.024455E-08!
        '
        'CrossSectionLine2
        '
        Me.CrossSectionLine2.Bottom = 1.024455E-08!
        Me.CrossSectionLine2.Left = 0.5100001!
        Me.CrossSectionLine2.LineWeight = 1.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 1.024455E-08!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 1.024455E-08!
        Me.CrossSectionLine3.Left = 1.022!
        Me.CrossSectionLine3.LineWeight = 1.0!
        Me.CrossSectionLine3.Name = "CrossSectionLine3"
        Me.CrossSectionLine3.Top = 1.024455E-08!
        '
        'CrossSectionLine4
        '
        Me.CrossSectionLine4.Bottom = 0.0!
        Me.CrossSectionLine4.Left = 2.05!
        Me.CrossSectionLine4.LineWeight = 1.0!
        Me.CrossSectionLine4.Name = "CrossSectionLine4"
        Me.CrossSectionLine4.Top = 0.0!
        '
        'CrossSectionLine5
        '
        Me.CrossSectionLine5.Bottom = 0.0!
        Me.CrossSectionLine5.Left = 1.53!
        Me.CrossSectionLine5.LineWeight = 1.0!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.0!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 0.0!
        Me.CrossSectionLine6.Left = 2.562!
        Me.CrossSectionLine6.LineWeight = 1.0!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.0!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 2.04891E-08!
        Me.CrossSectionLine7.Left = 3.072!
        Me.CrossSectionLine7.LineWeight = 1.0!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 2.04891E-08!
        '
        'CrossSectionLine8
        '
        Me.CrossSectionLine8.Bottom = 1.024455E-08!
        Me.CrossSectionLine8.Left = 3.58!
        Me.CrossSectionLine8.LineWeight = 1.0!
        Me.CrossSectionLine8.Name = "CrossSectionLine8"
        Me.CrossSectionLine8.Top = 1.024455E-08!
        '
        'CrossSectionLine9
        '
        Me.CrossSectionLine9.Bottom = 0.0!
        Me.CrossSectionLine9.Left = 4.09!
        Me.CrossSectionLine9.LineWeight = 1.0!
        Me.CrossSectionLine9.Name = "CrossSectionLine9"
        Me.CrossSectionLine9.Top = 0.0!
        '
        'CrossSectionLine10
        '
        Me.CrossSectionLine10.Bottom = 0.0!
        Me.CrossSectionLine10.Left = 4.602!
        Me.CrossSectionLine10.LineWeight = 1.0!
        Me.CrossSectionLine10.Name = "CrossSectionLine10"
        Me.CrossSectionLine10.Top = 0.0!
        '
        'CrossSectionLine11
        '
        Me.CrossSectionLine11.Bottom = 0.0!
        Me.CrossSectionLine11.Left = 5.622!
        Me.CrossSectionLine11.LineWeight = 1.0!
        Me.CrossSectionLine11.Name = "CrossSectionLine11"
        Me.CrossSectionLine11.Top = 0.0!
        '
        'CrossSectionLine12
        '
        Me.CrossSectionLine12.Bottom = 0.0!
        Me.CrossSectionLine12.Left = 5.11!
        Me.CrossSectionLine12.LineWeight = 1.0!
        Me.CrossSectionLine12.Name = "CrossSectionLine12"
        Me.CrossSectionLine12.Top = 0.0!
        '
        'RptFoot
        '
        Me.RptFoot.Height = 0.0!
        Me.RptFoot.Name = "RptFoot"
        '
        'lblKeika6
        '
        Me.lblKeika6.Height = 0.1574803!
        Me.lblKeika6.HyperLink = Nothing
        Me.lblKeika6.Left = 3.070866!
        Me.lblKeika6.Name = "lblKeika6"
        Me.lblKeika6.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika6.Text = "6年目"
        Me.lblKeika6.Top = 0.0!
        Me.lblKeika6.Width = 0.511811!
        '
        'lblKeika7
        '
        Me.lblKeika7.Height = 0.1574803!
        Me.lblKeika7.HyperLink = Nothing
        Me.lblKeika7.Left = 3.582678!
        Me.lblKeika7.Name = "lblKeika7"
        Me.lblKeika7.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika7.Text = "7年目"
        Me.lblKeika7.Top = 0.0!
        Me.lblKeika7.Width = 0.511811!
        '
        'lblKeika8
        '
        Me.lblKeika8.Height = 0.1574803!
        Me.lblKeika8.HyperLink = Nothing
        Me.lblKeika8.Left = 4.094489!
        Me.lblKeika8.Name = "lblKeika8"
        Me.lblKeika8.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika8.Text = "8年目"
        Me.lblKeika8.Top = 0.0!
        Me.lblKeika8.Width = 0.511811!
        '
        'lblKeika9
        '
        Me.lblKeika9.Height = 0.1574803!
        Me.lblKeika9.HyperLink = Nothing
        Me.lblKeika9.Left = 4.6063!
        Me.lblKeika9.Name = "lblKeika9"
        Me.lblKeika9.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika9.Text = "9年目"
        Me.lblKeika9.Top = 0.0!
        Me.lblKeika9.Width = 0.511811!
        '
        'lblKeika10
        '
        Me.lblKeika10.Height = 0.1574803!
        Me.lblKeika10.HyperLink = Nothing
        Me.lblKeika10.Left = 5.118!
        Me.lblKeika10.Name = "lblKeika10"
        Me.lblKeika10.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika10.Text = "10年目"
        Me.lblKeika10.Top = 0.0!
        Me.lblKeika10.Width = 0.511811!
        '
        'lblKeikaNensu
        '
        Me.lblKeikaNensu.Height = 0.1574803!
        Me.lblKeikaNensu.HyperLink = Nothing
        Me.lblKeikaNensu.Left = 0.0!
        Me.lblKeikaNensu.Name = "lblKeikaNensu"
        Me.lblKeikaNensu.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeikaNensu.Text = "経過年数"
        Me.lblKeikaNensu.Top = 0.0!
        Me.lblKeikaNensu.Width = 0.511811!
        '
        'lblKeika1
        '
        Me.lblKeika1.Height = 0.1574803!
        Me.lblKeika1.HyperLink = Nothing
        Me.lblKeika1.Left = 0.511811!
        Me.lblKeika1.Name = "lblKeika1"
        Me.lblKeika1.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika1.Text = "1年目"
        Me.lblKeika1.Top = 0.0!
        Me.lblKeika1.Width = 0.511811!
        '
        'lblKeika2
        '
        Me.lblKeika2.Height = 0.1574803!
        Me.lblKeika2.HyperLink = Nothing
        Me.lblKeika2.Left = 1.023622!
        Me.lblKeika2.Name = "lblKeika2"
        Me.lblKeika2.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika2.Text = "2年目"
        Me.lblKeika2.Top = 0.0!
        Me.lblKeika2.Width = 0.511811!
        '
        'lblKeika3
        '
        Me.lblKeika3.Height = 0.1574803!
        Me.lblKeika3.HyperLink = Nothing
        Me.lblKeika3.Left = 1.535433!
        Me.lblKeika3.Name = "lblKeika3"
        Me.lblKeika3.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika3.Text = "3年目"
        Me.lblKeika3.Top = 0.0!
        Me.lblKeika3.Width = 0.511811!
        '
        'lblKeika4
        '
        Me.lblKeika4.Height = 0.1574803!
        Me.lblKeika4.HyperLink = Nothing
        Me.lblKeika4.Left = 2.047244!
        Me.lblKeika4.Name = "lblKeika4"
        Me.lblKeika4.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika4.Text = "4年目"
        Me.lblKeika4.Top = 0.0!
        Me.lblKeika4.Width = 0.511811!
        '
        'lblKeika5
        '
        Me.lblKeika5.Height = 0.1574803!
        Me.lblKeika5.HyperLink = Nothing
        Me.lblKeika5.Left = 2.559055!
        Me.lblKeika5.Name = "lblKeika5"
        Me.lblKeika5.Style = "background-color: Silver; font-size: 8pt; text-align: center; vertical-align: bott" & _
            "om; ddo-char-set: 1"
        Me.lblKeika5.Text = "5年目"
        Me.lblKeika5.Top = 0.0!
        Me.lblKeika5.Width = 0.511811!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 5.625!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 5.625!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 5.625!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 5.625!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'rptZaimuKyokaSimuKakoSubRitu
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.15625!
        Me.Sections.Add(Me.RptHed)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.RptFoot)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Blac" & _
                    "k; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtHenreiRitsu10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHentouRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHenreiRitsu9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeikaNensu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKeika5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtHenreiRitsu10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents lblHentouRitsu As DataDynamics.ActiveReports.Label
    Private WithEvents txtHenreiRitsu1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtHenreiRitsu9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents RptHed As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents RptFoot As DataDynamics.ActiveReports.ReportFooter
    Private WithEvents CrossSectionLine1 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine3 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine4 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine5 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine6 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine7 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine8 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine9 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine10 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine11 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine12 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents lblKeika6 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika7 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika8 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika9 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika10 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeikaNensu As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika1 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika2 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika3 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika4 As DataDynamics.ActiveReports.Label
    Private WithEvents lblKeika5 As DataDynamics.ActiveReports.Label
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
End Class
