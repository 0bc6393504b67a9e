''' <summary>
''' A subreport (MasterReport is False) that prints one balance-sheet section per BSKbn group. The
''' group header sets the section title, its colour and five period headings, and reads those
''' headings from the table passed in through DispKiData. That property must be set before the
''' report runs. Each detail row prints an item name and five amounts, shades summary rows according
''' to hidden code fields, and reformats the amounts with FmtKg. A zero-height footer is grown at
''' run time to leave a gap after each section.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptZaimusyohyou1Sub
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント コンストラクタのリストをクリーンアップするために、
    'dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '変更するには、Windows フォーム デザイナを使用してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimusyohyou1Sub))
        Me.Detail = New DataDynamics.ActiveReports.Detail()
        Me.txtKingaku_5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKingaku_4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKingaku_3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKingaku_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKingaku_1 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKmkNml = New DataDynamics.ActiveReports.TextBox()
        Me.linDtl1 = New DataDynamics.ActiveReports.Line()
        Me.linDtl2 = New DataDynamics.ActiveReports.Line()
        Me.txtYouyakuKmkCd = New DataDynamics.ActiveReports.TextBox()
        Me.txtYouyakuKasanKmkKbnCd = New DataDynamics.ActiveReports.TextBox()
        Me.BSKbn_GH = New DataDynamics.ActiveReports.GroupHeader()
        Me.txtTitle = New DataDynamics.ActiveReports.TextBox()
        Me.txtKi_5 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKi_4 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKi_3 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKi_2 = New DataDynamics.ActiveReports.TextBox()
        Me.txtKi_1 = New DataDynamics.ActiveReports.TextBox()
        Me.Line3 = New DataDynamics.ActiveReports.Line()
        Me.Line4 = New DataDynamics.ActiveReports.Line()
        Me.CrossSectionLine1 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine2 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine3 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine4 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine5 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine6 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.CrossSectionLine7 = New DataDynamics.ActiveReports.CrossSectionLine()
        Me.txtBSKbn = New DataDynamics.ActiveReports.TextBox()
        Me.BSKbn_GF = New DataDynamics.ActiveReports.GroupFooter()
        CType(Me.txtKingaku_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKmkNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYouyakuKmkCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYouyakuKasanKmkKbnCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBSKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKingaku_5, Me.txtKingaku_4, Me.txtKingaku_3, Me.txtKingaku_2, Me.txtKingaku_1, Me.txtKmkNml, Me.linDtl1, Me.linDtl2, Me.txtYouyakuKmkCd, Me.txtYouyakuKasanKmkKbnCd})
        Me.Detail.Height = 0.22!
        Me.Detail.Name = "Detail"
        '
        'txtKingaku_5
        '
        Me.txtKingaku_5.DataField = "Kingaku_5"
        Me.txtKingaku_5.Height = 0.22!
        Me.txtKingaku_5.Left = 1.662!
        Me.txtKingaku_5.MultiLine = False
        Me.txtKingaku_5.Name = "txtKingaku_5"
        Me.txtKingaku_5.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku_5.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKingaku_5.Text = "-123,456,789"
        Me.txtKingaku_5.Top = 0.0!
        Me.txtKingaku_5.Width = 1.050192!
        '
        'txtKingaku_4
        '
        Me.txtKingaku_4.DataField = "Kingaku_4"
        Me.txtKingaku_4.Height = 0.22!
        Me.txtKingaku_4.Left = 2.712192!
        Me.txtKingaku_4.MultiLine = False
        Me.txtKingaku_4.Name = "txtKingaku_4"
        Me.txtKingaku_4.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku_4.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKingaku_4.Text = "-123,456,789"
        Me.txtKingaku_4.Top = 0.0!
        Me.txtKingaku_4.Width = 1.050192!
        '
        'txtKingaku_3
        '
        Me.txtKingaku_3.DataField = "Kingaku_3"
        Me.txtKingaku_3.Height = 0.22!
        Me.txtKingaku_3.Left = 3.762383!
        Me.txtKingaku_3.MultiLine = False
        Me.txtKingaku_3.Name = "txtKingaku_3"
        Me.txtKingaku_3.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku_3.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKingaku_3.Text = "-123,456,789"
        Me.txtKingaku_3.Top = 0.0!
        Me.txtKingaku_3.Width = 1.050192!
        '
        'txtKingaku_2
        '
        Me.txtKingaku_2.DataField = "Kingaku_2"
        Me.txtKingaku_2.Height = 0.22!
        Me.txtKingaku_2.Left = 4.812574!
        Me.txtKingaku_2.MultiLine = False
        Me.txtKingaku_2.Name = "txtKingaku_2"
        Me.txtKingaku_2.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku_2.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKingaku_2.Text = "-123,456,789"
        Me.txtKingaku_2.Top = 0.0!
        Me.txtKingaku_2.Width = 1.050192!
        '
        'txtKingaku_1
        '
        Me.txtKingaku_1.DataField = "Kingaku_1"
        Me.txtKingaku_1.Height = 0.22!
        Me.txtKingaku_1.Left = 5.862766!
        Me.txtKingaku_1.MultiLine = False
        Me.txtKingaku_1.Name = "txtKingaku_1"
        Me.txtKingaku_1.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtKingaku_1.Style = "font-family: Meiryo UI; font-size: 9.75pt; text-align: right; vertical-align: mid" & _
    "dle; white-space: nowrap; ddo-char-set: 128"
        Me.txtKingaku_1.Text = "-123,456,789"
        Me.txtKingaku_1.Top = 0.0!
        Me.txtKingaku_1.Width = 1.050192!
        '
        'txtKmkNml
        '
        Me.txtKmkNml.DataField = "KmkNml"
        Me.txtKmkNml.Height = 0.22!
        Me.txtKmkNml.Left = 0.01!
        Me.txtKmkNml.MultiLine = False
        Me.txtKmkNml.Name = "txtKmkNml"
        Me.txtKmkNml.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle; white-space: nowrap"
        Me.txtKmkNml.Text = "○○○○○○○○○●"
        Me.txtKmkNml.Top = 0.0!
        Me.txtKmkNml.Width = 1.652!
        '
        'linDtl1
        '
        Me.linDtl1.Height = 0.0!
        Me.linDtl1.Left = 0.01!
        Me.linDtl1.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.linDtl1.LineWeight = 1.0!
        Me.linDtl1.Name = "linDtl1"
        Me.linDtl1.Top = 0.0!
        Me.linDtl1.Visible = False
        Me.linDtl1.Width = 6.903!
        Me.linDtl1.X1 = 0.01!
        Me.linDtl1.X2 = 6.913!
        Me.linDtl1.Y1 = 0.0!
        Me.linDtl1.Y2 = 0.0!
        '
        'linDtl2
        '
        Me.linDtl2.Height = 0.0!
        Me.linDtl2.Left = 0.01!
        Me.linDtl2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
        Me.linDtl2.LineWeight = 1.0!
        Me.linDtl2.Name = "linDtl2"
        Me.linDtl2.Top = 0.22!
        Me.linDtl2.Visible = False
        Me.linDtl2.Width = 6.903!
        Me.linDtl2.X1 = 0.01!
        Me.linDtl2.X2 = 6.913!
        Me.linDtl2.Y1 = 0.22!
        Me.linDtl2.Y2 = 0.22!
        '
        'txtYouyakuKmkCd
        '
        Me.txtYouyakuKmkCd.DataField = "YouyakuKmkCd"
        Me.txtYouyakuKmkCd.Height = 0.2!
        Me.txtYouyakuKmkCd.Left = 0.333!
        Me.txtYouyakuKmkCd.Name = "txtYouyakuKmkCd"
        Me.txtYouyakuKmkCd.Style = "background-color: Red"
        Me.txtYouyakuKmkCd.Text = "KmkCd"
        Me.txtYouyakuKmkCd.Top = 0.0!
        Me.txtYouyakuKmkCd.Visible = False
        Me.txtYouyakuKmkCd.Width = 0.2603334!
        '
        'txtYouyakuKasanKmkKbnCd
        '
        Me.txtYouyakuKasanKmkKbnCd.DataField = "YouyakuKasanKmkKbnCd"
        Me.txtYouyakuKasanKmkKbnCd.Height = 0.2!
        Me.txtYouyakuKasanKmkKbnCd.Left = 0.729!
        Me.txtYouyakuKasanKmkKbnCd.Name = "txtYouyakuKasanKmkKbnCd"
        Me.txtYouyakuKasanKmkKbnCd.Style = "background-color: Red"
        Me.txtYouyakuKasanKmkKbnCd.Text = "YouyakuKasanKmkKbnCd"
        Me.txtYouyakuKasanKmkKbnCd.Top = 0.0!
        Me.txtYouyakuKasanKmkKbnCd.Visible = False
        Me.txtYouyakuKasanKmkKbnCd.Width = 0.2603334!
        '
        'BSKbn_GH
        '
        Me.BSKbn_GH.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTitle, Me.txtKi_5, Me.txtKi_4, Me.txtKi_3, Me.txtKi_2, Me.txtKi_1, Me.Line3, Me.Line4, Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7, Me.txtBSKbn})
        Me.BSKbn_GH.DataField = "BSKbn"
        Me.BSKbn_GH.Height = 0.23!
        Me.BSKbn_GH.Name = "BSKbn_GH"
        '
        'txtTitle
        '
        Me.txtTitle.Height = 0.22!
        Me.txtTitle.Left = 0.01!
        Me.txtTitle.MultiLine = False
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
    " vertical-align: middle"
        Me.txtTitle.Text = "資産の部"
        Me.txtTitle.Top = 0.01!
        Me.txtTitle.Width = 1.652!
        '
        'txtKi_5
        '
        Me.txtKi_5.Height = 0.22!
        Me.txtKi_5.Left = 1.662!
        Me.txtKi_5.MultiLine = False
        Me.txtKi_5.Name = "txtKi_5"
        Me.txtKi_5.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
    " vertical-align: middle"
        Me.txtKi_5.Text = "00期"
        Me.txtKi_5.Top = 0.01!
        Me.txtKi_5.Width = 1.050192!
        '
        'txtKi_4
        '
        Me.txtKi_4.Height = 0.22!
        Me.txtKi_4.Left = 2.712192!
        Me.txtKi_4.MultiLine = False
        Me.txtKi_4.Name = "txtKi_4"
        Me.txtKi_4.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
    " vertical-align: middle"
        Me.txtKi_4.Text = "00期"
        Me.txtKi_4.Top = 0.01!
        Me.txtKi_4.Width = 1.050192!
        '
        'txtKi_3
        '
        Me.txtKi_3.Height = 0.22!
        Me.txtKi_3.Left = 3.762383!
        Me.txtKi_3.MultiLine = False
        Me.txtKi_3.Name = "txtKi_3"
        Me.txtKi_3.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
    " vertical-align: middle"
        Me.txtKi_3.Text = "00期"
        Me.txtKi_3.Top = 0.01!
        Me.txtKi_3.Width = 1.050192!
        '
        'txtKi_2
        '
        Me.txtKi_2.Height = 0.22!
        Me.txtKi_2.Left = 4.812574!
        Me.txtKi_2.MultiLine = False
        Me.txtKi_2.Name = "txtKi_2"
        Me.txtKi_2.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
    " vertical-align: middle"
        Me.txtKi_2.Text = "00期"
        Me.txtKi_2.Top = 0.01!
        Me.txtKi_2.Width = 1.050192!
        '
        'txtKi_1
        '
        Me.txtKi_1.Height = 0.22!
        Me.txtKi_1.Left = 5.862766!
        Me.txtKi_1.MultiLine = False
        Me.txtKi_1.Name = "txtKi_1"
        Me.txtKi_1.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
    " vertical-align: middle"
        Me.txtKi_1.Text = "00期"
        Me.txtKi_1.Top = 0.01!
        Me.txtKi_1.Width = 1.050192!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.01!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.01!
        Me.Line3.Width = 6.903!
        Me.Line3.X1 = 0.01!
        Me.Line3.X2 = 6.913!
        Me.Line3.Y1 = 0.01!
        Me.Line3.Y2 = 0.01!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.01!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.23!
        Me.Line4.Width = 6.903!
        Me.Line4.X1 = 0.01!
        Me.Line4.X2 = 6.913!
        Me.Line4.Y1 = 0.23!
        Me.Line4.Y2 = 0.23!
        '
        'CrossSectionLine1
        '
        Me.CrossSectionLine1.Bottom = 0.0!
        Me.CrossSectionLine1.Left = 0.01000023!
        Me.CrossSectionLine1.LineWeight = 1.0!
        Me.CrossSectionLine1.Name = "CrossSectionLine1"
        Me.CrossSectionLine1.Top = 0.01!
        '
        'CrossSectionLine2
        '
        Me.CrossSectionLine2.Bottom = 9.313226E-10!
        Me.CrossSectionLine2.Left = 1.662!
        Me.CrossSectionLine2.LineWeight = 1.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 0.01!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 9.313226E-10!
        Me.CrossSectionLine3.Left = 2.712!
        Me.CrossSectionLine3.LineWeight = 1.0!
        Me.CrossSectionLine3.Name = "CrossSectionLine3"
        Me.CrossSectionLine3.Top = 0.01!
        '
        'CrossSectionLine4
        '
        Me.CrossSectionLine4.Bottom = 0.0!
        Me.CrossSectionLine4.Left = 3.762!
        Me.CrossSectionLine4.LineWeight = 1.0!
        Me.CrossSectionLine4.Name = "CrossSectionLine4"
        Me.CrossSectionLine4.Top = 0.01!
        '
        'CrossSectionLine5
        '
        Me.CrossSectionLine5.Bottom = 9.313226E-10!
        Me.CrossSectionLine5.Left = 4.813!
        Me.CrossSectionLine5.LineWeight = 1.0!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.01!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 9.313226E-10!
        Me.CrossSectionLine6.Left = 5.863!
        Me.CrossSectionLine6.LineWeight = 1.0!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.01!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 9.313226E-10!
        Me.CrossSectionLine7.Left = 6.913!
        Me.CrossSectionLine7.LineWeight = 1.0!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 0.01!
        '
        'txtBSKbn
        '
        Me.txtBSKbn.DataField = "BSKbn"
        Me.txtBSKbn.Height = 0.21!
        Me.txtBSKbn.Left = 0.07300001!
        Me.txtBSKbn.Name = "txtBSKbn"
        Me.txtBSKbn.Style = "background-color: Red"
        Me.txtBSKbn.Text = "BSKbn"
        Me.txtBSKbn.Top = 0.0!
        Me.txtBSKbn.Visible = False
        Me.txtBSKbn.Width = 0.2603334!
        '
        'BSKbn_GF
        '
        Me.BSKbn_GF.Height = 0.0!
        Me.BSKbn_GF.Name = "BSKbn_GF"
        '
        'rptZaimusyohyou1Sub
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Sections.Add(Me.BSKbn_GH)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.BSKbn_GF)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Blac" & _
            "k; font-size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.txtKingaku_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKmkNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYouyakuKmkCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYouyakuKasanKmkKbnCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBSKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Groups on the BSKbn data field, so this header and its Format handler run each time BSKbn
    ''' changes between consecutive rows. Rows must arrive ordered by BSKbn, or a section heading
    ''' repeats.
    ''' </summary>
    Private WithEvents BSKbn_GH As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents BSKbn_GF As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' Heading and amount columns share positions, with _5 leftmost at 1.662 and each column
    ''' 1.050192 wide. _1 starts at 5.862766 and ends near 6.913, where the rules and
    ''' CrossSectionLine7 stop.
    ''' </summary>
    Private WithEvents txtKi_5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKmkNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents txtTitle As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Dashed rules at the row's top (0.22-high row, Y 0) and bottom (Y 0.22). They are hidden in
    ''' the designer and shown only for summary rows.
    ''' </summary>
    Private WithEvents linDtl1 As DataDynamics.ActiveReports.Line
    Private WithEvents linDtl2 As DataDynamics.ActiveReports.Line
    Private WithEvents CrossSectionLine1 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine3 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine4 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine5 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine6 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine7 As DataDynamics.ActiveReports.CrossSectionLine
    ''' <summary>
    ''' These red hidden boxes stay data-bound while invisible, so the Format handlers can read the
    ''' bound codes from their Text without printing them.
    ''' </summary>
    Private WithEvents txtYouyakuKmkCd As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtBSKbn As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYouyakuKasanKmkKbnCd As DataDynamics.ActiveReports.TextBox

#Region " コントロール変数 "

    ''' <summary>
    ''' Only row 0 is read. An unset or empty table makes the header Format handler throw when it
    ''' indexes the table.
    ''' </summary>
    Private _dtDispKiData As dstRptZaimusyohyou.DISPKIDataTable

#End Region

#Region " プロパティ関係 "

    Public WriteOnly Property DispKiData() As dstRptZaimusyohyou.DISPKIDataTable
        Set(ByVal value As dstRptZaimusyohyou.DISPKIDataTable)
            _dtDispKiData = value
        End Set
    End Property

#End Region

#Region " レポートイベント関連 "

    '資産の部・負債の部によりタイトル等の表示を分ける。
    Private Sub BSKbn_GH_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSKbn_GH.Format
        ' Any BSKbn other than the assets code gets the liabilities and net assets heading. Both
        ' colours replace the LimeGreen set in the designer.
        If txtBSKbn.Text.Equals(basRptZaimusyohyou.pcstrRptZaimusyohyou1_BSKbn_Sisan) Then
            txtTitle.Text = "資産の部"
            ' RGB builds an OLE colour value, and FromOle turns it into a Color that BackColor
            ' accepts.
            txtTitle.BackColor = ColorTranslator.FromOle(RGB(0, 51, 102))
        Else
            txtTitle.Text = "負債・純資産の部"
            txtTitle.BackColor = ColorTranslator.FromOle(RGB(153, 51, 102))
        End If

        '入力年度が５期分
        txtKi_5.Text = _dtDispKiData(0).DispKi_5
        ' Each heading takes the same-numbered DispKi column, so period 5 sits above the leftmost
        ' amount column. Rows after the first are ignored.
        txtKi_4.Text = _dtDispKiData(0).DispKi_4
        txtKi_3.Text = _dtDispKiData(0).DispKi_3
        txtKi_2.Text = _dtDispKiData(0).DispKi_2
        txtKi_1.Text = _dtDispKiData(0).DispKi_1
        '行に合わせた色に変更
        txtKi_5.BackColor = txtTitle.BackColor
        ' Copied after the If so the period headings always match whichever section colour was
        ' just chosen.
        txtKi_4.BackColor = txtTitle.BackColor
        txtKi_3.BackColor = txtTitle.BackColor
        txtKi_2.BackColor = txtTitle.BackColor
        txtKi_1.BackColor = txtTitle.BackColor

    End Sub

    ''' <summary>
    ''' Runs once per detail row after binding, so the hidden code boxes and amount boxes already
    ''' hold that row's values when it starts.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '抽出した勘定科目が加算項目かどうか
        If txtYouyakuKasanKmkKbnCd.Text.Equals("2") Then
            ' Codes are compared as text. Only summary rows "13" and "25" get full-width shading
            ' and a solid lower rule. Other summary rows shade only the name and use a dashed
            ' rule.
            If txtYouyakuKmkCd.Text.Equals("13") Or txtYouyakuKmkCd.Text.Equals("25") Then
                ' Each branch sets every colour and line, because the same Detail controls are
                ' reused for every row. A property left unset would carry the previous row's
                ' shading or rules into the next one.
                txtKmkNml.BackColor = Color.Silver
                txtKingaku_5.BackColor = Color.Silver
                txtKingaku_4.BackColor = Color.Silver
                txtKingaku_3.BackColor = Color.Silver
                txtKingaku_2.BackColor = Color.Silver
                txtKingaku_1.BackColor = Color.Silver
                ' linDtl2 is switched to Solid here, giving totals a solid lower rule while the
                ' top rule stays dashed.
                linDtl1.Visible = True
                linDtl2.Visible = True
                linDtl2.LineStyle = DataDynamics.ActiveReports.LineStyle.Solid

            Else
                '残りの加算項目行
                txtKmkNml.BackColor = Color.Silver
                txtKingaku_5.BackColor = Color.Transparent
                txtKingaku_4.BackColor = Color.Transparent
                txtKingaku_3.BackColor = Color.Transparent
                txtKingaku_2.BackColor = Color.Transparent
                txtKingaku_1.BackColor = Color.Transparent
                linDtl1.Visible = True
                linDtl2.Visible = True
                ' Setting Dash back is required, because a preceding "13" or "25" row leaves
                ' linDtl2 Solid.
                linDtl2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash

            End If
            '明細行
        Else
            txtKmkNml.BackColor = Color.Transparent
            txtKingaku_5.BackColor = Color.Transparent
            txtKingaku_4.BackColor = Color.Transparent
            txtKingaku_3.BackColor = Color.Transparent
            txtKingaku_2.BackColor = Color.Transparent
            txtKingaku_1.BackColor = Color.Transparent
            ' LineStyle is left untouched here, since hidden lines do not print and the summary
            ' branches reset it anyway.
            linDtl1.Visible = False
            linDtl2.Visible = False
        End If

        '金額計の書式設定
        txtKingaku_5.Text = FmtKg(txtKingaku_5.Text)
        ' The formatted string replaces the bound text only for this row's printout, and the next
        ' row binds fresh values.
        txtKingaku_4.Text = FmtKg(txtKingaku_4.Text)
        txtKingaku_3.Text = FmtKg(txtKingaku_3.Text)
        txtKingaku_2.Text = FmtKg(txtKingaku_2.Text)
        txtKingaku_1.Text = FmtKg(txtKingaku_1.Text)
    End Sub

    Private Sub BSKbn_GF_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSKbn_GF.Format
        ' The footer is designed with zero height and grown here, leaving a blank gap after each
        ' section.
        BSKbn_GF.Height = 0.22
    End Sub

#End Region

#Region " メソッド "

    ''' <summary>
    ''' Parsing and formatting both follow the current culture, so the group and decimal separators
    ''' depend on the thread's locale.
    ''' </summary>
    Private Function FmtKg(ByVal vstrNum As String) As String
        Dim i As Decimal

        ' Text that does not parse as a number, such as an empty string, is returned unchanged.
        ' Otherwise the fractional part is dropped and thousands separators are added, so
        ' "-1234567" becomes "-1,234,567".
        If Decimal.TryParse(vstrNum, i) = True Then
            ' TryParse accepts thousands separators, so text that is already formatted, such as
            ' "-123,456,789", parses and comes back unchanged. A second pass over the same text is
            ' harmless.
            Return i.ToString("#,0")
        Else
            Return vstrNum

        End If
    End Function

#End Region

End Class
