<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimuKyokaSimuKakoSub
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()

        ' コンポーネント デザイナで必要です。
        InitializeComponent()
    End Sub

    'ActiveReport はコンポーネントのクリーンアップを行うために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimuKyokaSimuKakoSub))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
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
        Me.txtKmkRefKbnCd = New DataDynamics.ActiveReports.TextBox
        Me.txtZaiUniqueKmkCd = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtKi1 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi2 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi3 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi4 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi5 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi6 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi7 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi8 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi9 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi10 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line3 = New DataDynamics.ActiveReports.Line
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
        CType(Me.txtKmkRefKbnCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaiUniqueKmkCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKmkNm, Me.txtKingaku1, Me.txtKingaku2, Me.txtKingaku3, Me.txtKingaku4, Me.txtKingaku5, Me.txtKingaku6, Me.txtKingaku7, Me.txtKingaku8, Me.txtKingaku9, Me.txtKingaku10, Me.txtKmkRefKbnCd, Me.txtZaiUniqueKmkCd})
        Me.Detail.Height = 0.157!
        Me.Detail.Name = "Detail"
        '
        'txtKmkNm
        '
        Me.txtKmkNm.DataField = "KmkNm"
        Me.txtKmkNm.Height = 0.1574803!
        Me.txtKmkNm.Left = 0.003937008!
        Me.txtKmkNm.MultiLine = False
        Me.txtKmkNm.Name = "txtKmkNm"
        Me.txtKmkNm.Style = "text-align: left; vertical-align: middle; white-space: nowrap"
        Me.txtKmkNm.Text = "○○○○○○○○○●○○○○▲"
        Me.txtKmkNm.Top = 0.0!
        Me.txtKmkNm.Width = 1.692913!
        '
        'txtKingaku1
        '
        Me.txtKingaku1.DataField = "Kingaku1"
        Me.txtKingaku1.Height = 0.1574803!
        Me.txtKingaku1.Left = 1.707!
        Me.txtKingaku1.MultiLine = False
        Me.txtKingaku1.Name = "txtKingaku1"
        Me.txtKingaku1.OutputFormat = resources.GetString("txtKingaku1.OutputFormat")
        Me.txtKingaku1.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku1.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku1.Text = "12,345,678"
        Me.txtKingaku1.Top = 0.0!
        Me.txtKingaku1.Width = 0.542!
        '
        'txtKingaku2
        '
        Me.txtKingaku2.DataField = "Kingaku2"
        Me.txtKingaku2.Height = 0.158!
        Me.txtKingaku2.Left = 2.258!
        Me.txtKingaku2.MultiLine = False
        Me.txtKingaku2.Name = "txtKingaku2"
        Me.txtKingaku2.OutputFormat = resources.GetString("txtKingaku2.OutputFormat")
        Me.txtKingaku2.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku2.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku2.Text = "12,345,678"
        Me.txtKingaku2.Top = 0.0!
        Me.txtKingaku2.Width = 0.5420002!
        '
        'txtKingaku3
        '
        Me.txtKingaku3.DataField = "Kingaku3"
        Me.txtKingaku3.Height = 0.1574803!
        Me.txtKingaku3.Left = 2.81!
        Me.txtKingaku3.MultiLine = False
        Me.txtKingaku3.Name = "txtKingaku3"
        Me.txtKingaku3.OutputFormat = resources.GetString("txtKingaku3.OutputFormat")
        Me.txtKingaku3.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku3.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku3.Text = "12,345,678"
        Me.txtKingaku3.Top = 0.0!
        Me.txtKingaku3.Width = 0.5410001!
        '
        'txtKingaku4
        '
        Me.txtKingaku4.DataField = "Kingaku4"
        Me.txtKingaku4.Height = 0.1574803!
        Me.txtKingaku4.Left = 3.361!
        Me.txtKingaku4.MultiLine = False
        Me.txtKingaku4.Name = "txtKingaku4"
        Me.txtKingaku4.OutputFormat = resources.GetString("txtKingaku4.OutputFormat")
        Me.txtKingaku4.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku4.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku4.Text = "12,345,678"
        Me.txtKingaku4.Top = 0.0!
        Me.txtKingaku4.Width = 0.5510001!
        '
        'txtKingaku5
        '
        Me.txtKingaku5.DataField = "Kingaku5"
        Me.txtKingaku5.Height = 0.1574803!
        Me.txtKingaku5.Left = 3.912!
        Me.txtKingaku5.MultiLine = False
        Me.txtKingaku5.Name = "txtKingaku5"
        Me.txtKingaku5.OutputFormat = resources.GetString("txtKingaku5.OutputFormat")
        Me.txtKingaku5.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku5.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku5.Text = "12,345,678"
        Me.txtKingaku5.Top = 0.0!
        Me.txtKingaku5.Width = 0.5410001!
        '
        'txtKingaku6
        '
        Me.txtKingaku6.DataField = "kingaku6"
        Me.txtKingaku6.Height = 0.1574803!
        Me.txtKingaku6.Left = 4.463!
        Me.txtKingaku6.MultiLine = False
        Me.txtKingaku6.Name = "txtKingaku6"
        Me.txtKingaku6.OutputFormat = resources.GetString("txtKingaku6.OutputFormat")
        Me.txtKingaku6.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku6.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku6.Text = "12,345,678"
        Me.txtKingaku6.Top = 0.0!
        Me.txtKingaku6.Width = 0.5420001!
        '
        'txtKingaku7
        '
        Me.txtKingaku7.DataField = "Kingaku7"
        Me.txtKingaku7.Height = 0.1574803!
        Me.txtKingaku7.Left = 5.014!
        Me.txtKingaku7.MultiLine = False
        Me.txtKingaku7.Name = "txtKingaku7"
        Me.txtKingaku7.OutputFormat = resources.GetString("txtKingaku7.OutputFormat")
        Me.txtKingaku7.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku7.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku7.Text = "12,345,678"
        Me.txtKingaku7.Top = 0.0!
        Me.txtKingaku7.Width = 0.5420001!
        '
        'txtKingaku8
        '
        Me.txtKingaku8.DataField = "Kingaku8"
        Me.txtKingaku8.Height = 0.1574803!
        Me.txtKingaku8.Left = 5.566!
        Me.txtKingaku8.MultiLine = False
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.OutputFormat = resources.GetString("txtKingaku8.OutputFormat")
        Me.txtKingaku8.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku8.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku8.Text = "12,345,678"
        Me.txtKingaku8.Top = 0.0!
        Me.txtKingaku8.Width = 0.5420001!
        '
        'txtKingaku9
        '
        Me.txtKingaku9.DataField = "Kingaku9"
        Me.txtKingaku9.Height = 0.1574803!
        Me.txtKingaku9.Left = 6.117!
        Me.txtKingaku9.MultiLine = False
        Me.txtKingaku9.Name = "txtKingaku9"
        Me.txtKingaku9.OutputFormat = resources.GetString("txtKingaku9.OutputFormat")
        Me.txtKingaku9.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku9.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku9.Text = "12,345,678"
        Me.txtKingaku9.Top = 0.0!
        Me.txtKingaku9.Width = 0.5420005!
        '
        'txtKingaku10
        '
        Me.txtKingaku10.DataField = "Kingaku10"
        Me.txtKingaku10.Height = 0.1574803!
        Me.txtKingaku10.Left = 6.668!
        Me.txtKingaku10.MultiLine = False
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.OutputFormat = resources.GetString("txtKingaku10.OutputFormat")
        Me.txtKingaku10.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku10.Style = "font-size: 7.5pt; text-align: right; vertical-align: middle; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.txtKingaku10.Text = "12,345,678"
        Me.txtKingaku10.Top = 0.0!
        Me.txtKingaku10.Width = 0.5420005!
        '
        'txtKmkRefKbnCd
        '
        Me.txtKmkRefKbnCd.DataField = "KmkRefKbnCd"
        Me.txtKmkRefKbnCd.Height = 0.157!
        Me.txtKmkRefKbnCd.Left = 0.25!
        Me.txtKmkRefKbnCd.Name = "txtKmkRefKbnCd"
        Me.txtKmkRefKbnCd.Style = "background-color: Red"
        Me.txtKmkRefKbnCd.Text = Nothing
        Me.txtKmkRefKbnCd.Top = 0.365!
        Me.txtKmkRefKbnCd.Width = 0.4170001!
        '
        'txtZaiUniqueKmkCd
        '
        Me.txtZaiUniqueKmkCd.DataField = "ZaiUniqueKmkCd"
        Me.txtZaiUniqueKmkCd.Height = 0.157!
        Me.txtZaiUniqueKmkCd.Left = 0.9170001!
        Me.txtZaiUniqueKmkCd.MultiLine = False
        Me.txtZaiUniqueKmkCd.Name = "txtZaiUniqueKmkCd"
        Me.txtZaiUniqueKmkCd.Style = "background-color: Blue"
        Me.txtZaiUniqueKmkCd.Text = Nothing
        Me.txtZaiUniqueKmkCd.Top = 0.417!
        Me.txtZaiUniqueKmkCd.Width = 0.4170001!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTitle, Me.txtKi1, Me.txtKi2, Me.txtKi3, Me.txtKi4, Me.txtKi5, Me.txtKi6, Me.txtKi7, Me.txtKi8, Me.txtKi9, Me.txtKi10, Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7, Me.CrossSectionLine8, Me.CrossSectionLine9, Me.CrossSectionLine10, Me.CrossSectionLine11, Me.CrossSectionLine12, Me.Line1, Me.Line2})
        Me.GroupHeader1.Height = 0.1574803!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'txtTitle
        '
        Me.txtTitle.Height = 0.1574803!
        Me.txtTitle.Left = 0.003937008!
        Me.txtTitle.MultiLine = False
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: midd" & _
            "le"
        Me.txtTitle.Text = Nothing
        Me.txtTitle.Top = 0.0!
        Me.txtTitle.Width = 1.692914!
        '
        'txtKi1
        '
        Me.txtKi1.Height = 0.1574803!
        Me.txtKi1.Left = 1.696851!
        Me.txtKi1.MultiLine = False
        Me.txtKi1.Name = "txtKi1"
        Me.txtKi1.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi1.Text = "第00期"
        Me.txtKi1.Top = 0.0!
        Me.txtKi1.Width = 0.5511811!
        '
        'txtKi2
        '
        Me.txtKi2.Height = 0.1574803!
        Me.txtKi2.Left = 2.248032!
        Me.txtKi2.MultiLine = False
        Me.txtKi2.Name = "txtKi2"
        Me.txtKi2.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi2.Text = "第00期"
        Me.txtKi2.Top = 0.0!
        Me.txtKi2.Width = 0.5511811!
        '
        'txtKi3
        '
        Me.txtKi3.Height = 0.1574803!
        Me.txtKi3.Left = 2.799213!
        Me.txtKi3.MultiLine = False
        Me.txtKi3.Name = "txtKi3"
        Me.txtKi3.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi3.Text = "第00期"
        Me.txtKi3.Top = 0.0!
        Me.txtKi3.Width = 0.5511811!
        '
        'txtKi4
        '
        Me.txtKi4.Height = 0.1574803!
        Me.txtKi4.Left = 3.350394!
        Me.txtKi4.MultiLine = False
        Me.txtKi4.Name = "txtKi4"
        Me.txtKi4.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi4.Text = "第00期"
        Me.txtKi4.Top = 0.0!
        Me.txtKi4.Width = 0.5511811!
        '
        'txtKi5
        '
        Me.txtKi5.Height = 0.1574803!
        Me.txtKi5.Left = 3.901574!
        Me.txtKi5.MultiLine = False
        Me.txtKi5.Name = "txtKi5"
        Me.txtKi5.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi5.Text = "第00期"
        Me.txtKi5.Top = 0.0!
        Me.txtKi5.Width = 0.5511811!
        '
        'txtKi6
        '
        Me.txtKi6.Height = 0.1574803!
        Me.txtKi6.Left = 4.452755!
        Me.txtKi6.MultiLine = False
        Me.txtKi6.Name = "txtKi6"
        Me.txtKi6.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi6.Text = "第00期"
        Me.txtKi6.Top = 0.0!
        Me.txtKi6.Width = 0.5511811!
        '
        'txtKi7
        '
        Me.txtKi7.Height = 0.1574803!
        Me.txtKi7.Left = 5.003937!
        Me.txtKi7.MultiLine = False
        Me.txtKi7.Name = "txtKi7"
        Me.txtKi7.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi7.Text = "第00期"
        Me.txtKi7.Top = 0.0!
        Me.txtKi7.Width = 0.551181!
        '
        'txtKi8
        '
        Me.txtKi8.Height = 0.1574803!
        Me.txtKi8.Left = 5.555119!
        Me.txtKi8.MultiLine = False
        Me.txtKi8.Name = "txtKi8"
        Me.txtKi8.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi8.Text = "第00期"
        Me.txtKi8.Top = 0.0!
        Me.txtKi8.Width = 0.551181!
        '
        'txtKi9
        '
        Me.txtKi9.Height = 0.1574803!
        Me.txtKi9.Left = 6.106299!
        Me.txtKi9.MultiLine = False
        Me.txtKi9.Name = "txtKi9"
        Me.txtKi9.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi9.Text = "第00期"
        Me.txtKi9.Top = 0.0!
        Me.txtKi9.Width = 0.551181!
        '
        'txtKi10
        '
        Me.txtKi10.Height = 0.1574803!
        Me.txtKi10.Left = 6.657479!
        Me.txtKi10.MultiLine = False
        Me.txtKi10.Name = "txtKi10"
        Me.txtKi10.Style = "background-color: Maroon; color: White; text-align: center; vertical-align: middl" & _
            "e"
        Me.txtKi10.Text = "第00期"
        Me.txtKi10.Top = 0.0!
        Me.txtKi10.Width = 0.551181!
        '
        'CrossSectionLine1
        '
        Me.CrossSectionLine1.Bottom = 0.0!
        Me.CrossSectionLine1.Left = 1.696851!
        Me.CrossSectionLine1.LineWeight = 1.0!
        Me.CrossSectionLine1.Name = "CrossSectionLine1"
        Me.CrossSectionLine1.Top = 0.0!
        '
        'CrossSectionLine2
        '
        Me.CrossSectionLine2.Bottom = 0.0!
        Me.CrossSectionLine2.Left = 0.003937006!
        Me.CrossSectionLine2.LineWeight = 1.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 0.0!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 0.0!
        Me.CrossSectionLine3.Left = 2.248032!
        Me.CrossSectionLine3.LineWeight = 0.5!
        Me.CrossSectionLine3.Name = "CrossSectionLine3"
        Me.CrossSectionLine3.Top = 0.0!
        '
        'CrossSectionLine4
        '
        Me.CrossSectionLine4.Bottom = 0.0!
        Me.CrossSectionLine4.Left = 2.799213!
        Me.CrossSectionLine4.LineWeight = 0.5!
        Me.CrossSectionLine4.Name = "CrossSectionLine4"
        Me.CrossSectionLine4.Top = 0.0!
        '
        'CrossSectionLine5
        '
        Me.CrossSectionLine5.Bottom = 0.0!
        Me.CrossSectionLine5.Left = 3.350394!
        Me.CrossSectionLine5.LineWeight = 0.5!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.0!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 0.0!
        Me.CrossSectionLine6.Left = 3.901575!
        Me.CrossSectionLine6.LineWeight = 0.5!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.0!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 0.0!
        Me.CrossSectionLine7.Left = 4.452756!
        Me.CrossSectionLine7.LineWeight = 0.5!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 0.0!
        '
        'CrossSectionLine8
        '
        Me.CrossSectionLine8.Bottom = 0.0!
        Me.CrossSectionLine8.Left = 5.003937!
        Me.CrossSectionLine8.LineWeight = 0.5!
        Me.CrossSectionLine8.Name = "CrossSectionLine8"
        Me.CrossSectionLine8.Top = 0.0!
        '
        'CrossSectionLine9
        '
        Me.CrossSectionLine9.Bottom = 0.0!
        Me.CrossSectionLine9.Left = 5.555119!
        Me.CrossSectionLine9.LineWeight = 0.5!
        Me.CrossSectionLine9.Name = "CrossSectionLine9"
        Me.CrossSectionLine9.Top = 0.0!
        '
        'CrossSectionLine10
        '
        Me.CrossSectionLine10.Bottom = 0.0!
        Me.CrossSectionLine10.Left = 6.1063!
        Me.CrossSectionLine10.LineWeight = 0.5!
        Me.CrossSectionLine10.Name = "CrossSectionLine10"
        Me.CrossSectionLine10.Top = 0.0!
        '
        'CrossSectionLine11
        '
        Me.CrossSectionLine11.Bottom = 0.0!
        Me.CrossSectionLine11.Left = 6.657481!
        Me.CrossSectionLine11.LineWeight = 0.5!
        Me.CrossSectionLine11.Name = "CrossSectionLine11"
        Me.CrossSectionLine11.Top = 0.0!
        '
        'CrossSectionLine12
        '
        Me.CrossSectionLine12.Bottom = 0.0!
        Me.CrossSectionLine12.Left = 7.208662!
        Me.CrossSectionLine12.LineWeight = 1.0!
        Me.CrossSectionLine12.Name = "CrossSectionLine12"
        Me.CrossSectionLine12.Top = 0.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.003937008!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 7.204724!
        Me.Line1.X1 = 0.003937008!
        Me.Line1.X2 = 7.208661!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.003937008!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.1574803!
        Me.Line2.Width = 7.204724!
        Me.Line2.X1 = 0.003937008!
        Me.Line2.X2 = 7.208661!
        Me.Line2.Y1 = 0.1574803!
        Me.Line2.Y2 = 0.1574803!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line3})
        Me.GroupFooter1.Height = 0.003937008!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 7.204722!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 7.204722!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'rptZaimuKyokaSimuKakoSub
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.212598!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: " & _
                    "MS UI Gothic; ddo-char-set: 128; font-size: 8pt", "Normal"))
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
        CType(Me.txtKmkRefKbnCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaiUniqueKmkCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EndInit()

    End Sub
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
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
    Private WithEvents txtTitle As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi6 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi7 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi8 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi9 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi10 As DataDynamics.ActiveReports.TextBox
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
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents txtKmkRefKbnCd As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtZaiUniqueKmkCd As DataDynamics.ActiveReports.TextBox


End Class
