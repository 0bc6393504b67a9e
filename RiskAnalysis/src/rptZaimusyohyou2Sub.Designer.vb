<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptZaimusyohyou2Sub
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Call MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents txtKingaku_5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKmkNml As DataDynamics.ActiveReports.TextBox
    Private WithEvents linDtl1 As DataDynamics.ActiveReports.Line
    Private WithEvents linDtl2 As DataDynamics.ActiveReports.Line
    Private WithEvents txtLastRecFlg As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtYouyakuKasanKmkKbnCd As DataDynamics.ActiveReports.TextBox
    Private WithEvents ReportHeader1 As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents ReportFooter1 As DataDynamics.ActiveReports.ReportFooter
    Private WithEvents txtTitle As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_5 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_4 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKi_1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents CrossSectionLine1 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine3 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine4 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine5 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine6 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine7 As DataDynamics.ActiveReports.CrossSectionLine
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptZaimusyohyou2Sub))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtKmkNml = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku_5 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku_4 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku_3 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku_1 = New DataDynamics.ActiveReports.TextBox
        Me.txtLastRecFlg = New DataDynamics.ActiveReports.TextBox
        Me.txtYouyakuKasanKmkKbnCd = New DataDynamics.ActiveReports.TextBox
        Me.linDtl1 = New DataDynamics.ActiveReports.Line
        Me.linDtl2 = New DataDynamics.ActiveReports.Line
        Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader
        Me.txtTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtKi_5 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi_4 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi_3 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi_2 = New DataDynamics.ActiveReports.TextBox
        Me.txtKi_1 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.CrossSectionLine1 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine2 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine3 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine4 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine5 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine6 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.CrossSectionLine7 = New DataDynamics.ActiveReports.CrossSectionLine
        Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter
        CType(Me.txtKmkNml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastRecFlg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYouyakuKasanKmkKbnCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKi_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKmkNml, Me.txtKingaku_5, Me.txtKingaku_4, Me.txtKingaku_3, Me.txtKingaku_2, Me.txtKingaku_1, Me.txtLastRecFlg, Me.txtYouyakuKasanKmkKbnCd, Me.linDtl1, Me.linDtl2})
        Me.Detail.Height = 0.22!
        Me.Detail.Name = "Detail"
        '
        'txtKmkNml
        '
        Me.txtKmkNml.DataField = "KmkNml"
        Me.txtKmkNml.Height = 0.215!
        Me.txtKmkNml.Left = 0.01!
        Me.txtKmkNml.MultiLine = False
        Me.txtKmkNml.Name = "txtKmkNml"
        Me.txtKmkNml.Style = "font-size: 9.75pt; text-align: left; vertical-align: middle; white-space: nowrap"
        Me.txtKmkNml.Text = "○○○○○○○○○●"
        Me.txtKmkNml.Top = 0.005!
        Me.txtKmkNml.Width = 1.652!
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
        'txtLastRecFlg
        '
        Me.txtLastRecFlg.DataField = "LastRecFlg"
        Me.txtLastRecFlg.Height = 0.2!
        Me.txtLastRecFlg.Left = 0.333!
        Me.txtLastRecFlg.Name = "txtLastRecFlg"
        Me.txtLastRecFlg.Style = "background-color: Red"
        Me.txtLastRecFlg.Text = "LastRecFlg"
        Me.txtLastRecFlg.Top = 0.0!
        Me.txtLastRecFlg.Visible = False
        Me.txtLastRecFlg.Width = 0.2603334!
        '
        'txtYouyakuKasanKmkKbnCd
        '
        Me.txtYouyakuKasanKmkKbnCd.DataField = "YouyakuKasanKmkKbnCd"
        Me.txtYouyakuKasanKmkKbnCd.Height = 0.2!
        Me.txtYouyakuKasanKmkKbnCd.Left = 1.0!
        Me.txtYouyakuKasanKmkKbnCd.Name = "txtYouyakuKasanKmkKbnCd"
        Me.txtYouyakuKasanKmkKbnCd.Style = "background-color: Red"
        Me.txtYouyakuKasanKmkKbnCd.Text = "YouyakuKasanKmkKbnCd"
        Me.txtYouyakuKasanKmkKbnCd.Top = 0.02!
        Me.txtYouyakuKasanKmkKbnCd.Visible = False
        Me.txtYouyakuKasanKmkKbnCd.Width = 0.2603334!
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
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTitle, Me.txtKi_5, Me.txtKi_4, Me.txtKi_3, Me.txtKi_2, Me.txtKi_1, Me.Line3, Me.Line4, Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4, Me.CrossSectionLine5, Me.CrossSectionLine6, Me.CrossSectionLine7})
        Me.ReportHeader1.Height = 0.23!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'txtTitle
        '
        Me.txtTitle.Height = 0.22!
        Me.txtTitle.Left = 0.01!
        Me.txtTitle.MultiLine = False
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "background-color: LimeGreen; color: White; font-size: 9.75pt; text-align: center;" & _
            " vertical-align: middle"
        Me.txtTitle.Text = Nothing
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
        Me.txtKi_2.Left = 4.812573!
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
        Me.CrossSectionLine2.Bottom = 9.313229E-10!
        Me.CrossSectionLine2.Left = 1.662!
        Me.CrossSectionLine2.LineWeight = 1.0!
        Me.CrossSectionLine2.Name = "CrossSectionLine2"
        Me.CrossSectionLine2.Top = 0.01!
        '
        'CrossSectionLine3
        '
        Me.CrossSectionLine3.Bottom = 9.313229E-10!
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
        Me.CrossSectionLine5.Bottom = 9.313229E-10!
        Me.CrossSectionLine5.Left = 4.813!
        Me.CrossSectionLine5.LineWeight = 1.0!
        Me.CrossSectionLine5.Name = "CrossSectionLine5"
        Me.CrossSectionLine5.Top = 0.01!
        '
        'CrossSectionLine6
        '
        Me.CrossSectionLine6.Bottom = 9.313229E-10!
        Me.CrossSectionLine6.Left = 5.863!
        Me.CrossSectionLine6.LineWeight = 1.0!
        Me.CrossSectionLine6.Name = "CrossSectionLine6"
        Me.CrossSectionLine6.Top = 0.01!
        '
        'CrossSectionLine7
        '
        Me.CrossSectionLine7.Bottom = 9.313229E-10!
        Me.CrossSectionLine7.Left = 6.913!
        Me.CrossSectionLine7.LineWeight = 1.0!
        Me.CrossSectionLine7.Name = "CrossSectionLine7"
        Me.CrossSectionLine7.Top = 0.01!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'rptZaimusyohyou2Sub
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo" & _
                    "nt-size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
        CType(Me.txtKmkNml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastRecFlg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYouyakuKasanKmkKbnCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
