<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimuKyokaSimuKakoSubNoHed
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    Public Sub New()
        MyBase.New()
        '
        'このコード デザイン環境に必要です。
        InitializeComponent()
    End Sub
    'リソース クリーンアップを支援するために、Dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'メモ: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuKyokaSimuKakoSubNoHed))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtKmkNm = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku1 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku2 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku3 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku4 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku5 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku6 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku7 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku8 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku9 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku10 = New DataDynamics.ActiveReports.TextBox
        Me.TopLine = New DataDynamics.ActiveReports.Line
        Me.UnderLine = New DataDynamics.ActiveReports.Line
        Me.txtKmk = New DataDynamics.ActiveReports.TextBox
        Me.PrtHed = New DataDynamics.ActiveReports.ReportHeader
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
        CType(Me.txtKmkNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKmk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKmkNm, Me.txtKingaku1, Me.txtKingaku2, Me.txtKingaku3, Me.txtKingaku4, Me.txtKingaku5, Me.txtKingaku6, Me.txtKingaku7, Me.txtKingaku8, Me.txtKingaku9, Me.txtKingaku10, Me.TopLine, Me.UnderLine, Me.txtKmk})
        Me.Detail.Height = 0.163!
        Me.Detail.Name = "Detail"
        '
        'txtKmkNm
        '
        Me.txtKmkNm.DataField = "KmkNm"
        Me.txtKmkNm.Height = 0.137!
        Me.txtKmkNm.Left = 0.01!
        Me.txtKmkNm.MultiLine = False
        Me.txtKmkNm.Name = "txtKmkNm"
        Me.txtKmkNm.Style = "font-size: 8pt; text-align: left; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1"
        Me.txtKmkNm.Text = "○○○○○○○○○●○○○○▲"
        Me.txtKmkNm.Top = 0.01!
        Me.txtKmkNm.Width = 1.682!
        '
        'txtKingaku1
        '
        Me.txtKingaku1.DataField = "Kingaku1"
        Me.txtKingaku1.Height = 0.1574803!
        Me.txtKingaku1.Left = 1.693!
        Me.txtKingaku1.MultiLine = False
        Me.txtKingaku1.Name = "txtKingaku1"
        Me.txtKingaku1.OutputFormat = resources.GetString("txtKingaku1.OutputFormat")
        Me.txtKingaku1.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku1.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku1.Text = "12,345,678"
        Me.txtKingaku1.Top = 0.0!
        Me.txtKingaku1.Width = 0.551181!
        '
        'txtKingaku2
        '
        Me.txtKingaku2.DataField = "Kingaku2"
        Me.txtKingaku2.Height = 0.1574803!
        Me.txtKingaku2.Left = 2.255!
        Me.txtKingaku2.MultiLine = False
        Me.txtKingaku2.Name = "txtKingaku2"
        Me.txtKingaku2.OutputFormat = resources.GetString("txtKingaku2.OutputFormat")
        Me.txtKingaku2.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku2.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku2.Text = "12,345,678"
        Me.txtKingaku2.Top = 0.0!
        Me.txtKingaku2.Width = 0.551181!
        '
        'txtKingaku3
        '
        Me.txtKingaku3.DataField = "Kingaku3"
        Me.txtKingaku3.Height = 0.1574803!
        Me.txtKingaku3.Left = 2.806!
        Me.txtKingaku3.MultiLine = False
        Me.txtKingaku3.Name = "txtKingaku3"
        Me.txtKingaku3.OutputFormat = resources.GetString("txtKingaku3.OutputFormat")
        Me.txtKingaku3.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku3.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku3.Text = "12,345,678"
        Me.txtKingaku3.Top = 0.0!
        Me.txtKingaku3.Width = 0.551181!
        '
        'txtKingaku4
        '
        Me.txtKingaku4.DataField = "Kingaku4"
        Me.txtKingaku4.Height = 0.1574803!
        Me.txtKingaku4.Left = 3.357!
        Me.txtKingaku4.MultiLine = False
        Me.txtKingaku4.Name = "txtKingaku4"
        Me.txtKingaku4.OutputFormat = resources.GetString("txtKingaku4.OutputFormat")
        Me.txtKingaku4.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku4.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku4.Text = "12,345,678"
        Me.txtKingaku4.Top = 0.0!
        Me.txtKingaku4.Width = 0.551181!
        '
        'txtKingaku5
        '
        Me.txtKingaku5.DataField = "Kingaku5"
        Me.txtKingaku5.Height = 0.1574803!
        Me.txtKingaku5.Left = 3.908!
        Me.txtKingaku5.MultiLine = False
        Me.txtKingaku5.Name = "txtKingaku5"
        Me.txtKingaku5.OutputFormat = resources.GetString("txtKingaku5.OutputFormat")
        Me.txtKingaku5.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku5.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku5.Text = "12,345,678"
        Me.txtKingaku5.Top = 0.0!
        Me.txtKingaku5.Width = 0.551181!
        '
        'txtKingaku6
        '
        Me.txtKingaku6.DataField = "kingaku6"
        Me.txtKingaku6.Height = 0.1574803!
        Me.txtKingaku6.Left = 4.459!
        Me.txtKingaku6.MultiLine = False
        Me.txtKingaku6.Name = "txtKingaku6"
        Me.txtKingaku6.OutputFormat = resources.GetString("txtKingaku6.OutputFormat")
        Me.txtKingaku6.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku6.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku6.Text = "12,345,678"
        Me.txtKingaku6.Top = 0.0!
        Me.txtKingaku6.Width = 0.551181!
        '
        'txtKingaku7
        '
        Me.txtKingaku7.DataField = "Kingaku7"
        Me.txtKingaku7.Height = 0.1574803!
        Me.txtKingaku7.Left = 5.01!
        Me.txtKingaku7.MultiLine = False
        Me.txtKingaku7.Name = "txtKingaku7"
        Me.txtKingaku7.OutputFormat = resources.GetString("txtKingaku7.OutputFormat")
        Me.txtKingaku7.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku7.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku7.Text = "12,345,678"
        Me.txtKingaku7.Top = 0.0!
        Me.txtKingaku7.Width = 0.551181!
        '
        'txtKingaku8
        '
        Me.txtKingaku8.DataField = "Kingaku8"
        Me.txtKingaku8.Height = 0.1574803!
        Me.txtKingaku8.Left = 5.562!
        Me.txtKingaku8.MultiLine = False
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.OutputFormat = resources.GetString("txtKingaku8.OutputFormat")
        Me.txtKingaku8.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku8.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku8.Text = "12,345,678"
        Me.txtKingaku8.Top = 0.0!
        Me.txtKingaku8.Width = 0.551181!
        '
        'txtKingaku9
        '
        Me.txtKingaku9.DataField = "Kingaku9"
        Me.txtKingaku9.Height = 0.1574803!
        Me.txtKingaku9.Left = 6.113!
        Me.txtKingaku9.MultiLine = False
        Me.txtKingaku9.Name = "txtKingaku9"
        Me.txtKingaku9.OutputFormat = resources.GetString("txtKingaku9.OutputFormat")
        Me.txtKingaku9.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku9.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku9.Text = "12,345,678"
        Me.txtKingaku9.Top = 0.0!
        Me.txtKingaku9.Width = 0.551181!
        '
        'txtKingaku10
        '
        Me.txtKingaku10.DataField = "Kingaku10"
        Me.txtKingaku10.Height = 0.1574803!
        Me.txtKingaku10.Left = 6.664001!
        Me.txtKingaku10.MultiLine = False
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.OutputFormat = resources.GetString("txtKingaku10.OutputFormat")
        Me.txtKingaku10.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku10.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku10.Text = "12,345,678"
        Me.txtKingaku10.Top = 0.0!
        Me.txtKingaku10.Width = 0.551181!
        '
        'TopLine
        '
        Me.TopLine.Height = 0.0!
        Me.TopLine.Left = 0.0!
        Me.TopLine.LineWeight = 1.0!
        Me.TopLine.Name = "TopLine"
        Me.TopLine.Top = 0.0!
        Me.TopLine.Width = 7.205!
        Me.TopLine.X1 = 0.0!
        Me.TopLine.X2 = 7.205!
        Me.TopLine.Y1 = 0.0!
        Me.TopLine.Y2 = 0.0!
        '
        'UnderLine
        '
        Me.UnderLine.Height = 0.0!
        Me.UnderLine.Left = 0.0!
        Me.UnderLine.LineWeight = 1.0!
        Me.UnderLine.Name = "UnderLine"
        Me.UnderLine.Top = 0.16!
        Me.UnderLine.Width = 7.205!
        Me.UnderLine.X1 = 0.0!
        Me.UnderLine.X2 = 7.205!
        Me.UnderLine.Y1 = 0.16!
        Me.UnderLine.Y2 = 0.16!
        '
        'txtKmk
        '
        Me.txtKmk.DataField = "RowNo"
        Me.txtKmk.Height = 0.13525!
        Me.txtKmk.Left = 0.0!
        Me.txtKmk.Name = "txtKmk"
        Me.txtKmk.Style = "background-color: Red"
        Me.txtKmk.Text = Nothing
        Me.txtKmk.Top = 0.0!
        Me.txtKmk.Visible = False
        Me.txtKmk.Width = 0.1975834!
        '
        'PrtHed
        '
        Me.PrtHed.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7, Me.CrossSectionLine8, Me.CrossSectionLine9, Me.CrossSectionLine10, Me.CrossSectionLine11, Me.CrossSectionLine12})
        Me.PrtHed.Height = 0.0!
        Me.PrtHed.Name = "PrtHed"
        '
        'CrossSectionLine1
        '
        Me.CrossSectionLine1.Bottom = 0.01!
        Me.CrossSectionLine1.Left = 0.0!
        Me.CrossSectionLine1.LineWeight = 1.0!
        Me.CrossSectionLine1.Name = "CrossSectionLine1"
        Me.CrossSectionLine1.Top = 0.01!
        '
        'CrossSectionLine2
        '
        Me.CrossSectionLine2.Bottom = 0.01!
        Me.CrossSectionLine2.Left = 1.69!
        Me.CrossSectionLine2.LineWeight = 1.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 0.01!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 0.01!
        Me.CrossSectionLine3.Left = 2.24!
        Me.CrossSectionLine3.LineWeight = 1.0!
        Me.CrossSectionLine3.Name = "CrossSectionLine3"
        Me.CrossSectionLine3.Top = 0.01!
        '
        'CrossSectionLine4
        '
        Me.CrossSectionLine4.Bottom = 0.01!
        Me.CrossSectionLine4.Left = 3.34!
        Me.CrossSectionLine4.LineWeight = 1.0!
        Me.CrossSectionLine4.Name = "CrossSectionLine4"
        Me.CrossSectionLine4.Top = 0.01!
        '
        'CrossSectionLine5
        '
        Me.CrossSectionLine5.Bottom = 0.01!
        Me.CrossSectionLine5.Left = 2.79!
        Me.CrossSectionLine5.LineWeight = 1.0!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.01!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 0.01!
        Me.CrossSectionLine6.Left = 5.55!
        Me.CrossSectionLine6.LineWeight = 1.0!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.01!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 0.01!
        Me.CrossSectionLine7.Left = 5.0!
        Me.CrossSectionLine7.LineWeight = 1.0!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 0.01!
        '
        'CrossSectionLine8
        '
        Me.CrossSectionLine8.Bottom = 0.01!
        Me.CrossSectionLine8.Left = 3.9!
        Me.CrossSectionLine8.LineWeight = 1.0!
        Me.CrossSectionLine8.Name = "CrossSectionLine8"
        Me.CrossSectionLine8.Top = 0.01!
        '
        'CrossSectionLine9
        '
        Me.CrossSectionLine9.Bottom = 0.01!
        Me.CrossSectionLine9.Left = 4.45!
        Me.CrossSectionLine9.LineWeight = 1.0!
        Me.CrossSectionLine9.Name = "CrossSectionLine9"
        Me.CrossSectionLine9.Top = 0.01!
        '
        'CrossSectionLine10
        '
        Me.CrossSectionLine10.Bottom = 0.01!
        Me.CrossSectionLine10.Left = 6.1!
        Me.CrossSectionLine10.LineWeight = 1.0!
        Me.CrossSectionLine10.Name = "CrossSectionLine10"
        Me.CrossSectionLine10.Top = 0.01!
        '
        'CrossSectionLine11
        '
        Me.CrossSectionLine11.Bottom = 0.01!
        Me.CrossSectionLine11.Left = 6.66!
        Me.CrossSectionLine11.LineWeight = 1.0!
        Me.CrossSectionLine11.Name = "CrossSectionLine11"
        Me.CrossSectionLine11.Top = 0.01!
        '
        'CrossSectionLine12
        '
        Me.CrossSectionLine12.Bottom = 0.01!
        Me.CrossSectionLine12.Left = 7.210001!
        Me.CrossSectionLine12.LineWeight = 1.0!
        Me.CrossSectionLine12.Name = "CrossSectionLine12"
        Me.CrossSectionLine12.Top = 0.01!
        '
        'RptFoot
        '
        Me.RptFoot.Height = 0.0!
        Me.RptFoot.Name = "RptFoot"
        '
        'rptZaimuKyokaSimuKakoSubNoHed
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.21875!
        Me.Sections.Add(Me.PrtHed)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.RptFoot)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-siz" & _
                    "e: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtKmkNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKmk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtKmkNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents TopLine As DataDynamics.ActiveReports.Line
    Private WithEvents UnderLine As DataDynamics.ActiveReports.Line
    Private WithEvents PrtHed As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents CrossSectionLine1 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents RptFoot As DataDynamics.ActiveReports.ReportFooter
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
    Private WithEvents txtKmk As DataDynamics.ActiveReports.TextBox
End Class
