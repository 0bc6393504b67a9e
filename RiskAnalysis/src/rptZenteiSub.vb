''' <summary>
''' Officer table sub-report. The layout lives in InitializeComponent and is meant to be changed
''' only through the Active Report designer.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptZenteiSub
    Inherits DataDynamics.ActiveReports.ActiveReport
    ''' <summary>
    ''' Builds every section, control and style rule; the fields below are assigned only inside
    ''' InitializeComponent, so skipping that call leaves the report with no layout.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'このメソッド呼び出しは、Active Report デザイナで必要です。
        InitializeComponent()
    End Sub
    'ActiveReport はコンポーンネント一覧をオーバーライドして、コンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Releases nothing of its own and only forwards to the base report.
        MyBase.Dispose(disposing)
    End Sub
    '注記: 以下のプロシージャは、Active Report デザイナで必要です。
    '変更するには、Active Report デザイナを使用してください。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' The height 0.1968504 in (5 mm) equals each text box height. Line16 sits on that bottom edge
    ''' to rule every row.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' PageFooter and PageHeader both have height 0, so they print nothing.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZenteiSub))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtYakuinRenBanNm = New DataDynamics.ActiveReports.TextBox
        Me.txtYakuinNml = New DataDynamics.ActiveReports.TextBox
        Me.txtYakuinKana = New DataDynamics.ActiveReports.TextBox
        Me.txtSeibetuNml = New DataDynamics.ActiveReports.TextBox
        Me.txtBirthYmd = New DataDynamics.ActiveReports.TextBox
        Me.txtNenrei = New DataDynamics.ActiveReports.TextBox
        Me.txtYakuSyokuNml = New DataDynamics.ActiveReports.TextBox
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.CrossSectionLine2 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine3 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine4 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine5 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine6 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine7 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine8 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine9 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter
        CType(Me.txtYakuinRenBanNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeibetuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuSyokuNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtYakuinRenBanNm, Me.txtYakuinNml, Me.txtYakuinKana, Me.txtSeibetuNml, Me.txtBirthYmd, Me.txtNenrei, Me.txtYakuSyokuNml, Me.Line16})
        Me.Detail.Height = 0.1968504!
        Me.Detail.Name = "Detail"
        '
        'txtYakuinRenBanNm
        '
        Me.txtYakuinRenBanNm.DataField = "YakuinRenBanNm"
        Me.txtYakuinRenBanNm.Height = 0.1968504!
        Me.txtYakuinRenBanNm.Left = 0.03937006!
        Me.txtYakuinRenBanNm.Name = "txtYakuinRenBanNm"
        Me.txtYakuinRenBanNm.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-font-vertical:" & _
            " none"
        Me.txtYakuinRenBanNm.Text = "役員00"
        Me.txtYakuinRenBanNm.Top = 0.0!
        Me.txtYakuinRenBanNm.Width = 0.472441!
        '
        'txtYakuinNml
        '
        Me.txtYakuinNml.DataField = "YakuinNml"
        Me.txtYakuinNml.Height = 0.1968504!
        Me.txtYakuinNml.Left = 0.5118111!
        Me.txtYakuinNml.MultiLine = False
        Me.txtYakuinNml.Name = "txtYakuinNml"
        Me.txtYakuinNml.Style = "font-size: 8.25pt; text-justify: auto; vertical-align: middle; ddo-font-vertical: " & _
            "none"
        Me.txtYakuinNml.Text = "○○○○○○○○○○●●●●●●●●◎"
        Me.txtYakuinNml.Top = 0.0!
        Me.txtYakuinNml.Width = 1.417323!
        '
        'txtYakuinKana
        '
        Me.txtYakuinKana.DataField = "YakuinKana"
        Me.txtYakuinKana.Height = 0.1968504!
        Me.txtYakuinKana.Left = 1.929134!
        Me.txtYakuinKana.MultiLine = False
        Me.txtYakuinKana.Name = "txtYakuinKana"
        Me.txtYakuinKana.Style = "font-size: 8.25pt; vertical-align: middle; ddo-font-vertical: none"
        Me.txtYakuinKana.Text = "XXXXXXXXX1XXXXXXXXX2"
        Me.txtYakuinKana.Top = 0.0!
        Me.txtYakuinKana.Width = 1.417323!
        '
        'txtSeibetuNml
        '
        Me.txtSeibetuNml.DataField = "SeibetuNml"
        Me.txtSeibetuNml.Height = 0.1968504!
        Me.txtSeibetuNml.Left = 3.346457!
        Me.txtSeibetuNml.MultiLine = False
        Me.txtSeibetuNml.Name = "txtSeibetuNml"
        Me.txtSeibetuNml.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-font-vertical:" & _
            " none"
        Me.txtSeibetuNml.Text = "男性"
        Me.txtSeibetuNml.Top = 0.0!
        Me.txtSeibetuNml.Width = 0.3937008!
        '
        'txtBirthYmd
        '
        Me.txtBirthYmd.DataField = "BirthYmd"
        Me.txtBirthYmd.Height = 0.1968504!
        Me.txtBirthYmd.Left = 3.740158!
        Me.txtBirthYmd.MultiLine = False
        Me.txtBirthYmd.Name = "txtBirthYmd"
        Me.txtBirthYmd.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-font-vertical:" & _
            " none"
        Me.txtBirthYmd.Text = "9999年99月99日"
        Me.txtBirthYmd.Top = 0.0!
        Me.txtBirthYmd.Width = 1.102362!
        '
        'txtNenrei
        '
        Me.txtNenrei.DataField = "Nenrei"
        Me.txtNenrei.Height = 0.1968504!
        Me.txtNenrei.Left = 4.84252!
        Me.txtNenrei.MultiLine = False
        Me.txtNenrei.Name = "txtNenrei"
        Me.txtNenrei.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-font-vertical:" & _
            " none"
        Me.txtNenrei.Text = "99歳"
        Me.txtNenrei.Top = 0.0!
        Me.txtNenrei.Width = 0.3937008!
        '
        'txtYakuSyokuNml
        '
        Me.txtYakuSyokuNml.DataField = "YakuSyokuNml"
        Me.txtYakuSyokuNml.Height = 0.1968504!
        Me.txtYakuSyokuNml.Left = 5.236221!
        Me.txtYakuSyokuNml.MultiLine = False
        Me.txtYakuSyokuNml.Name = "txtYakuSyokuNml"
        Me.txtYakuSyokuNml.Style = "font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-font-vertical:" & _
            " none"
        Me.txtYakuSyokuNml.Text = "代表取締役"
        Me.txtYakuSyokuNml.Top = 0.0!
        Me.txtYakuSyokuNml.Width = 1.181102!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.03937008!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.1968504!
        Me.Line16.Width = 6.37763!
        Me.Line16.X1 = 0.03937008!
        Me.Line16.X2 = 6.417!
        Me.Line16.Y1 = 0.1968504!
        Me.Line16.Y2 = 0.1968504!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Line15, Me.Line21, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7, Me.CrossSectionLine8, Me.CrossSectionLine9})
        Me.ReportHeader1.Height = 0.207!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label18
        '
        Me.Label18.Height = 0.1968504!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.03937008!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label18.Text = ""
        Me.Label18.Top = 0.01!
        Me.Label18.Width = 0.472441!
        '
        'Label19
        '
        Me.Label19.Height = 0.1968504!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.5118111!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label19.Text = "氏名"
        Me.Label19.Top = 0.01!
        Me.Label19.Width = 1.417323!
        '
        'Label20
        '
        Me.Label20.Height = 0.1968504!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.929134!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label20.Text = "氏名(カナ)"
        Me.Label20.Top = 0.01!
        Me.Label20.Width = 1.417323!
        '
        'Label21
        '
        Me.Label21.Height = 0.1968504!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.346457!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label21.Text = "性別"
        Me.Label21.Top = 0.01!
        Me.Label21.Width = 0.3937008!
        '
        'Label22
        '
        Me.Label22.Height = 0.1968504!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.740158!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label22.Text = "生年月日"
        Me.Label22.Top = 0.01!
        Me.Label22.Width = 1.102362!
        '
        'Label23
        '
        Me.Label23.Height = 0.1968504!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.84252!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label23.Text = "年齢"
        Me.Label23.Top = 0.01!
        Me.Label23.Width = 0.3937008!
        '
        'Label24
        '
        Me.Label24.Height = 0.1968504!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.236221!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "background-color: Silver; text-align: center; vertical-align: middle"
        Me.Label24.Text = "役職"
        Me.Label24.Top = 0.01!
        Me.Label24.Width = 1.181102!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.03937006!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.01!
        Me.Line15.Width = 6.37763!
        Me.Line15.X1 = 0.03937006!
        Me.Line15.X2 = 6.417!
        Me.Line15.Y1 = 0.01!
        Me.Line15.Y2 = 0.01!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.03937008!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0.207!
        Me.Line21.Width = 6.37763!
        Me.Line21.X1 = 0.03937008!
        Me.Line21.X2 = 6.417!
        Me.Line21.Y1 = 0.207!
        Me.Line21.Y2 = 0.207!
        '
        'CrossSectionLine2
        '
        Me.CrossSectionLine2.Bottom = 0.0!
        Me.CrossSectionLine2.Left = 6.417323!
        Me.CrossSectionLine2.LineWeight = 1.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 0.01!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 0.0!
        Me.CrossSectionLine3.Left = 5.236221!
        Me.CrossSectionLine3.LineWeight = 1.0!
        Me.CrossSectionLine3.Name = "CrossSectionLine3"
        Me.CrossSectionLine3.Top = 0.01!
        '
        'CrossSectionLine4
        '
        Me.CrossSectionLine4.Bottom = 0.0!
        Me.CrossSectionLine4.Left = 4.84252!
        Me.CrossSectionLine4.LineWeight = 1.0!
        Me.CrossSectionLine4.Name = "CrossSectionLine4"
        Me.CrossSectionLine4.Top = 0.01!
        '
        'CrossSectionLine5
        '
        Me.CrossSectionLine5.Bottom = 0.0!
        Me.CrossSectionLine5.Left = 3.740158!
        Me.CrossSectionLine5.LineWeight = 1.0!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.01!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 0.0!
        Me.CrossSectionLine6.Left = 3.346457!
        Me.CrossSectionLine6.LineWeight = 1.0!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.01!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 0.0!
        Me.CrossSectionLine7.Left = 1.929134!
        Me.CrossSectionLine7.LineWeight = 1.0!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 0.01!
        '
        'CrossSectionLine8
        '
        Me.CrossSectionLine8.Bottom = 0.0!
        Me.CrossSectionLine8.Left = 0.03937006!
        Me.CrossSectionLine8.LineWeight = 1.0!
        Me.CrossSectionLine8.Name = "CrossSectionLine8"
        Me.CrossSectionLine8.Top = 0.01!
        '
        'CrossSectionLine9
        '
        Me.CrossSectionLine9.Bottom = 0.0!
        Me.CrossSectionLine9.Left = 0.511811!
        Me.CrossSectionLine9.LineWeight = 1.0!
        Me.CrossSectionLine9.Name = "CrossSectionLine9"
        Me.CrossSectionLine9.Top = 0.01!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'rptZenteiSub
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f" & _
                    "ont-size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtYakuinRenBanNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeibetuNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuSyokuNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Each DataField names a column of the bound data, and the Text values are layout
    ''' placeholders. Each box spans the same Left and Width as its heading label. For example,
    ''' txtYakuinNml starts at 0.5118111 and is 1.417323 wide, so it ends at 1.929134, where
    ''' txtYakuinKana starts.
    ''' </summary>
    Private WithEvents txtYakuinRenBanNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYakuinNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYakuinKana As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtSeibetuNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtBirthYmd As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtNenrei As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYakuSyokuNml As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The headings sit here rather than in PageHeader, whose height is 0, so they print once per
    ''' sub-report.
    ''' </summary>
    Private WithEvents ReportHeader1 As DataDynamics.ActiveReports.ReportHeader
    ''' <summary>
    ''' Has height 0, so nothing prints after the last row.
    ''' </summary>
    Private WithEvents ReportFooter1 As DataDynamics.ActiveReports.ReportFooter
    ''' <summary>
    ''' X2 is 6.417, matching the 6.417323 right edge of the last column (5.236221 + 1.181102).
    ''' </summary>
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Labels start at Top 0.01 and are 0.1968504 high, so they end at about 0.207, which is the
    ''' header height. Label18 is blank above the serial-number column.
    ''' </summary>
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line15 at 0.01 and Line21 at 0.207 border the heading row above and below.
    ''' </summary>
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Each cross-section line's Left must equal a column edge shared by the header labels and the
    ''' detail text boxes. They draw the vertical rules down through every row, so moving a column
    ''' means moving its line too.
    ''' </summary>
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    ''' <summary>
    ''' The eight lines cover the eight edges of seven columns, from 0.03937006 to 6.417323.
    ''' </summary>
    Private WithEvents CrossSectionLine3 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine4 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine5 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine6 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine7 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine8 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine9 As DataDynamics.ActiveReports.CrossSectionLine

    ''' <summary>
    ''' Empty; the cells are filled only through their DataField bindings.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub
End Class
