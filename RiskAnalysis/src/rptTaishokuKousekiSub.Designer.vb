<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptTaishokuKousekiSub
  Inherits DataDynamics.ActiveReports.ActiveReport
  Public Sub New()
    MyBase.New()
    '    This call is required by the ActiveReports Designer .
    InitializeComponent()
  End Sub

  'ActiveReports は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  '注: 以下のプロシージャは ActiveReports Designerで必要です
  'ActiveReports Designer を使用して変更できます。 
  ' コード エディタを使って変更しないでください。
  Private WithEvents Detail As DataDynamics.ActiveReports.Detail
  <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptTaishokuKousekiSub))
    Me.Detail = New DataDynamics.ActiveReports.Detail
    Me.txtYakuSyokuNml = New DataDynamics.ActiveReports.TextBox
    Me.txtKousekiRate = New DataDynamics.ActiveReports.TextBox
    Me.txtKoroKasanRate = New DataDynamics.ActiveReports.TextBox
    Me.Line1 = New DataDynamics.ActiveReports.Line
    Me.Line6 = New DataDynamics.ActiveReports.Line
    Me.Line7 = New DataDynamics.ActiveReports.Line
    Me.Line8 = New DataDynamics.ActiveReports.Line
    Me.Line9 = New DataDynamics.ActiveReports.Line
    Me.Line3 = New DataDynamics.ActiveReports.Line
    Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
    Me.Label29 = New DataDynamics.ActiveReports.Label
    Me.Label31 = New DataDynamics.ActiveReports.Label
    Me.Line20 = New DataDynamics.ActiveReports.Line
    Me.Line4 = New DataDynamics.ActiveReports.Line
    Me.Line5 = New DataDynamics.ActiveReports.Line
    Me.Line2 = New DataDynamics.ActiveReports.Line
    Me.Line10 = New DataDynamics.ActiveReports.Line
    Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
    CType(Me.txtYakuSyokuNml, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtKousekiRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtKoroKasanRate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnCount = 9
    Me.Detail.ColumnDirection = DataDynamics.ActiveReports.ColumnDirection.AcrossDown
    Me.Detail.ColumnSpacing = 0.0!
    Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtYakuSyokuNml, Me.txtKousekiRate, Me.txtKoroKasanRate, Me.Line1, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line3})
    Me.Detail.Height = 0.58!
    Me.Detail.Name = "Detail"
    '
    'txtYakuSyokuNml
    '
    Me.txtYakuSyokuNml.DataField = "YakuSyokuNml"
    Me.txtYakuSyokuNml.Height = 0.1874016!
    Me.txtYakuSyokuNml.Left = 0.0!
    Me.txtYakuSyokuNml.MultiLine = False
    Me.txtYakuSyokuNml.Name = "txtYakuSyokuNml"
    Me.txtYakuSyokuNml.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" & _
        " middle"
    Me.txtYakuSyokuNml.Text = "会長"
    Me.txtYakuSyokuNml.Top = 0.01!
    Me.txtYakuSyokuNml.Width = 0.7539528!
    '
    'txtKousekiRate
    '
    Me.txtKousekiRate.DataField = "KousekiRate"
    Me.txtKousekiRate.Height = 0.1874016!
    Me.txtKousekiRate.Left = 0.0!
    Me.txtKousekiRate.MultiLine = False
    Me.txtKousekiRate.Name = "txtKousekiRate"
    Me.txtKousekiRate.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
    Me.txtKousekiRate.Text = "2.31倍"
    Me.txtKousekiRate.Top = 0.197!
    Me.txtKousekiRate.Width = 0.7539528!
    '
    'txtKoroKasanRate
    '
    Me.txtKoroKasanRate.DataField = "KoroKasanRate"
    Me.txtKoroKasanRate.Height = 0.1874016!
    Me.txtKoroKasanRate.Left = 0.0!
    Me.txtKoroKasanRate.MultiLine = False
    Me.txtKoroKasanRate.Name = "txtKoroKasanRate"
    Me.txtKoroKasanRate.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle"
    Me.txtKoroKasanRate.Text = "20%"
    Me.txtKoroKasanRate.Top = 0.385!
    Me.txtKoroKasanRate.Width = 0.7539528!
    '
    'Line1
    '
    Me.Line1.Height = 0.56!
    Me.Line1.Left = 0.75!
    Me.Line1.LineWeight = 2.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.01!
    Me.Line1.Width = 0.0!
    Me.Line1.X1 = 0.75!
    Me.Line1.X2 = 0.75!
    Me.Line1.Y1 = 0.01!
    Me.Line1.Y2 = 0.57!
    '
    'Line6
    '
    Me.Line6.Height = 0.0!
    Me.Line6.Left = 0.0!
    Me.Line6.LineWeight = 2.0!
    Me.Line6.Name = "Line6"
    Me.Line6.Top = 0.01!
    Me.Line6.Width = 0.75!
    Me.Line6.X1 = 0.0!
    Me.Line6.X2 = 0.75!
    Me.Line6.Y1 = 0.01!
    Me.Line6.Y2 = 0.01!
    '
    'Line7
    '
    Me.Line7.Height = 0.0!
    Me.Line7.Left = 0.0!
    Me.Line7.LineWeight = 2.0!
    Me.Line7.Name = "Line7"
    Me.Line7.Top = 0.197!
    Me.Line7.Width = 0.75!
    Me.Line7.X1 = 0.0!
    Me.Line7.X2 = 0.75!
    Me.Line7.Y1 = 0.197!
    Me.Line7.Y2 = 0.197!
    '
    'Line8
    '
    Me.Line8.Height = 0.0!
    Me.Line8.Left = 0.0!
    Me.Line8.LineWeight = 1.0!
    Me.Line8.Name = "Line8"
    Me.Line8.Top = 0.383!
    Me.Line8.Width = 0.75!
    Me.Line8.X1 = 0.0!
    Me.Line8.X2 = 0.75!
    Me.Line8.Y1 = 0.383!
    Me.Line8.Y2 = 0.383!
    '
    'Line9
    '
    Me.Line9.Height = 0.0!
    Me.Line9.Left = 0.0!
    Me.Line9.LineWeight = 2.0!
    Me.Line9.Name = "Line9"
    Me.Line9.Top = 0.57!
    Me.Line9.Width = 0.75!
    Me.Line9.X1 = 0.0!
    Me.Line9.X2 = 0.75!
    Me.Line9.Y1 = 0.57!
    Me.Line9.Y2 = 0.57!
    '
    'Line3
    '
    Me.Line3.Height = 0.56!
    Me.Line3.Left = 0.0!
    Me.Line3.LineWeight = 1.0!
    Me.Line3.Name = "Line3"
    Me.Line3.Top = 0.01!
    Me.Line3.Width = 0.0!
    Me.Line3.X1 = 0.0!
    Me.Line3.X2 = 0.0!
    Me.Line3.Y1 = 0.01!
    Me.Line3.Y2 = 0.57!
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label29, Me.Label31, Me.Line20, Me.Line4, Me.Line5, Me.Line2, Me.Line10})
    Me.GroupHeader1.Height = 0.58!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'Label29
    '
    Me.Label29.Height = 0.187!
    Me.Label29.HyperLink = Nothing
    Me.Label29.Left = 0.01!
    Me.Label29.MultiLine = False
    Me.Label29.Name = "Label29"
    Me.Label29.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" & _
        " middle"
    Me.Label29.Text = "功績倍率"
    Me.Label29.Top = 0.197!
    Me.Label29.Width = 0.754!
    '
    'Label31
    '
    Me.Label31.Height = 0.187!
    Me.Label31.HyperLink = Nothing
    Me.Label31.Left = 0.01!
    Me.Label31.MultiLine = False
    Me.Label31.Name = "Label31"
    Me.Label31.Style = "background-color: Silver; font-size: 8.25pt; text-align: center; vertical-align:" & _
        " middle"
    Me.Label31.Text = "功労加算率"
    Me.Label31.Top = 0.385!
    Me.Label31.Width = 0.754!
    '
    'Line20
    '
    Me.Line20.Height = 0.0!
    Me.Line20.Left = 0.01!
    Me.Line20.LineWeight = 2.0!
    Me.Line20.Name = "Line20"
    Me.Line20.Top = 0.197!
    Me.Line20.Width = 0.764!
    Me.Line20.X1 = 0.01!
    Me.Line20.X2 = 0.774!
    Me.Line20.Y1 = 0.197!
    Me.Line20.Y2 = 0.197!
    '
    'Line4
    '
    Me.Line4.Height = 0.0!
    Me.Line4.Left = 0.01!
    Me.Line4.LineWeight = 1.0!
    Me.Line4.Name = "Line4"
    Me.Line4.Top = 0.383!
    Me.Line4.Width = 0.764!
    Me.Line4.X1 = 0.01!
    Me.Line4.X2 = 0.774!
    Me.Line4.Y1 = 0.383!
    Me.Line4.Y2 = 0.383!
    '
    'Line5
    '
    Me.Line5.Height = 0.0!
    Me.Line5.Left = 0.01!
    Me.Line5.LineWeight = 2.0!
    Me.Line5.Name = "Line5"
    Me.Line5.Top = 0.57!
    Me.Line5.Width = 0.764!
    Me.Line5.X1 = 0.01!
    Me.Line5.X2 = 0.774!
    Me.Line5.Y1 = 0.57!
    Me.Line5.Y2 = 0.57!
    '
    'Line2
    '
    Me.Line2.Height = 0.373!
    Me.Line2.Left = 0.01!
    Me.Line2.LineWeight = 2.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 0.197!
    Me.Line2.Width = 0.0!
    Me.Line2.X1 = 0.01!
    Me.Line2.X2 = 0.01!
    Me.Line2.Y1 = 0.197!
    Me.Line2.Y2 = 0.57!
    '
    'Line10
    '
    Me.Line10.Height = 0.56!
    Me.Line10.Left = 0.75!
    Me.Line10.LineWeight = 2.0!
    Me.Line10.Name = "Line10"
    Me.Line10.Top = 0.01!
    Me.Line10.Width = 0.0!
    Me.Line10.X1 = 0.75!
    Me.Line10.X2 = 0.75!
    Me.Line10.Y1 = 0.01!
    Me.Line10.Y2 = 0.57!
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0.0!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    'rptTaishokuKousekiSub
    '
    Me.MasterReport = False
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 6.795!
    Me.Sections.Add(Me.GroupHeader1)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.GroupFooter1)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color:" & _
            " Black; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
    CType(Me.txtYakuSyokuNml, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtKousekiRate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtKoroKasanRate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents txtKousekiRate As DataDynamics.ActiveReports.TextBox
  Private WithEvents txtKoroKasanRate As DataDynamics.ActiveReports.TextBox
  Private WithEvents Line1 As DataDynamics.ActiveReports.Line
  Private WithEvents txtYakuSyokuNml As DataDynamics.ActiveReports.TextBox
  Private WithEvents Line6 As DataDynamics.ActiveReports.Line
  Private WithEvents Line7 As DataDynamics.ActiveReports.Line
  Private WithEvents Line8 As DataDynamics.ActiveReports.Line
  Private WithEvents Line9 As DataDynamics.ActiveReports.Line
  Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
  Private WithEvents Label29 As DataDynamics.ActiveReports.Label
  Private WithEvents Label31 As DataDynamics.ActiveReports.Label
  Private WithEvents Line20 As DataDynamics.ActiveReports.Line
  Private WithEvents Line4 As DataDynamics.ActiveReports.Line
  Private WithEvents Line5 As DataDynamics.ActiveReports.Line
  Private WithEvents Line2 As DataDynamics.ActiveReports.Line
  Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
  Private WithEvents Line10 As DataDynamics.ActiveReports.Line
  Private WithEvents Line3 As DataDynamics.ActiveReports.Line
End Class
