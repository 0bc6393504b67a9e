<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptKamokuSub
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
        
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptKamokuSub))
		Me.Detail = New DataDynamics.ActiveReports.Detail
		Me.txtKingaku2 = New DataDynamics.ActiveReports.TextBox
		Me.txtKingaku1 = New DataDynamics.ActiveReports.TextBox
		Me.txtKmkNm = New DataDynamics.ActiveReports.TextBox
		Me.linDtl1 = New DataDynamics.ActiveReports.Line
		Me.linDtl2 = New DataDynamics.ActiveReports.Line
		Me.txtKmkCd = New DataDynamics.ActiveReports.TextBox
		Me.ReportHeader1 = New DataDynamics.ActiveReports.ReportHeader
		Me.txtTitle = New DataDynamics.ActiveReports.TextBox
		Me.txtBoka = New DataDynamics.ActiveReports.TextBox
		Me.txtJika = New DataDynamics.ActiveReports.TextBox
		Me.Line3 = New DataDynamics.ActiveReports.Line
		Me.Line4 = New DataDynamics.ActiveReports.Line
		Me.CrossSectionLine1 = New DataDynamics.ActiveReports.CrossSectionLine
		Me.CrossSectionLine2 = New DataDynamics.ActiveReports.CrossSectionLine
		Me.CrossSectionLine3 = New DataDynamics.ActiveReports.CrossSectionLine
		Me.CrossSectionLine4 = New DataDynamics.ActiveReports.CrossSectionLine
		Me.ReportFooter1 = New DataDynamics.ActiveReports.ReportFooter
		Me.Line5 = New DataDynamics.ActiveReports.Line
		CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKmkNm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtKmkCd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBoka, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtJika, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKingaku2, Me.txtKingaku1, Me.txtKmkNm, Me.linDtl1, Me.linDtl2, Me.txtKmkCd})
		Me.Detail.Height = 0.22!
		Me.Detail.Name = "Detail"
		'
		'txtKingaku2
		'
		Me.txtKingaku2.DataField = "jika"
		Me.txtKingaku2.Height = 0.22!
		Me.txtKingaku2.Left = 2.366!
		Me.txtKingaku2.MultiLine = False
		Me.txtKingaku2.Name = "txtKingaku2"
		Me.txtKingaku2.OutputFormat = resources.GetString("txtKingaku2.OutputFormat")
		Me.txtKingaku2.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtKingaku2.Style = "font-family: Meiryo UI; font-size: 11.25pt; text-align: right; vertical-align: mi" & _
			"ddle; white-space: nowrap; ddo-char-set: 128"
		Me.txtKingaku2.Text = "123,456,789"
		Me.txtKingaku2.Top = 0.0!
		Me.txtKingaku2.Width = 1.187!
		'
		'txtKingaku1
		'
		Me.txtKingaku1.DataField = "boka"
		Me.txtKingaku1.Height = 0.22!
		Me.txtKingaku1.Left = 1.185!
		Me.txtKingaku1.MultiLine = False
		Me.txtKingaku1.Name = "txtKingaku1"
		Me.txtKingaku1.OutputFormat = resources.GetString("txtKingaku1.OutputFormat")
		Me.txtKingaku1.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
		Me.txtKingaku1.Style = "font-family: Meiryo UI; font-size: 11.25pt; text-align: right; vertical-align: mi" & _
			"ddle; white-space: nowrap; ddo-char-set: 128"
		Me.txtKingaku1.Text = "123,456,789"
		Me.txtKingaku1.Top = 0.0!
		Me.txtKingaku1.Width = 1.177!
		'
		'txtKmkNm
		'
		Me.txtKmkNm.DataField = "kmknm"
		Me.txtKmkNm.Height = 0.22!
		Me.txtKmkNm.Left = 0.01!
		Me.txtKmkNm.MultiLine = False
		Me.txtKmkNm.Name = "txtKmkNm"
		Me.txtKmkNm.Style = "font-family: Meiryo UI; font-size: 8.25pt; text-align: left; vertical-align: midd" & _
			"le; white-space: nowrap"
		Me.txtKmkNm.Text = "○○○○○○○○○●"
		Me.txtKmkNm.Top = 0.0!
		Me.txtKmkNm.Width = 1.182!
		'
		'linDtl1
		'
		Me.linDtl1.Height = 0!
		Me.linDtl1.Left = 0.01!
		Me.linDtl1.LineWeight = 1.0!
		Me.linDtl1.Name = "linDtl1"
		Me.linDtl1.Top = 0.0!
		Me.linDtl1.Visible = False
		Me.linDtl1.Width = 3.533307!
		Me.linDtl1.X1 = 0.01!
		Me.linDtl1.X2 = 3.543307!
		Me.linDtl1.Y1 = 0.0!
		Me.linDtl1.Y2 = 0.0!
		'
		'linDtl2
		'
		Me.linDtl2.Height = 0!
		Me.linDtl2.Left = 0.01!
		Me.linDtl2.LineWeight = 1.0!
		Me.linDtl2.Name = "linDtl2"
		Me.linDtl2.Top = 0.22!
		Me.linDtl2.Visible = False
		Me.linDtl2.Width = 3.544!
		Me.linDtl2.X1 = 0.01!
		Me.linDtl2.X2 = 3.554!
		Me.linDtl2.Y1 = 0.22!
		Me.linDtl2.Y2 = 0.22!
		'
		'txtKmkCd
		'
		Me.txtKmkCd.DataField = "KmkCd"
		Me.txtKmkCd.Height = 0.1455!
		Me.txtKmkCd.Left = 0.0!
		Me.txtKmkCd.Name = "txtKmkCd"
		Me.txtKmkCd.Style = "background-color: Red"
		Me.txtKmkCd.Text = Nothing
		Me.txtKmkCd.Top = 0.0!
		Me.txtKmkCd.Visible = False
		Me.txtKmkCd.Width = 0.5413334!
		'
		'ReportHeader1
		'
		Me.ReportHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTitle, Me.txtBoka, Me.txtJika, Me.Line3, Me.Line4, Me.CrossSectionLine1, Me.CrossSectionLine2, Me.CrossSectionLine3, Me.CrossSectionLine4})
		Me.ReportHeader1.Height = 0.21!
		Me.ReportHeader1.Name = "ReportHeader1"
		'
		'txtTitle
		'
		Me.txtTitle.Height = 0.21!
		Me.txtTitle.Left = 0.014!
		Me.txtTitle.MultiLine = False
		Me.txtTitle.Name = "txtTitle"
		Me.txtTitle.Style = "background-color: DarkBlue; color: White; text-align: left; vertical-align: mid" & _
			"dle"
		Me.txtTitle.Text = "資産の部"
		Me.txtTitle.Top = 0.0!
		Me.txtTitle.Width = 1.181!
		'
		'txtBoka
		'
		Me.txtBoka.Height = 0.21!
		Me.txtBoka.Left = 1.195!
		Me.txtBoka.MultiLine = False
		Me.txtBoka.Name = "txtBoka"
		Me.txtBoka.Style = "background-color: DarkBlue; color: White; text-align: center; vertical-align: mid" & _
			"dle"
		Me.txtBoka.Text = "簿価"
		Me.txtBoka.Top = 0.0!
		Me.txtBoka.Width = 1.181102!
		'
		'txtJika
		'
		Me.txtJika.Height = 0.21!
		Me.txtJika.Left = 2.362205!
		Me.txtJika.MultiLine = False
		Me.txtJika.Name = "txtJika"
		Me.txtJika.Style = "background-color: DarkBlue; color: White; text-align: center; vertical-align: mid" & _
			"dle"
		Me.txtJika.Text = "時価"
		Me.txtJika.Top = 0.0!
		Me.txtJika.Width = 1.185039!
		'
		'Line3
		'
		Me.Line3.Height = 0!
		Me.Line3.Left = 0.01!
		Me.Line3.LineWeight = 1.0!
		Me.Line3.Name = "Line3"
		Me.Line3.Top = 0.0!
		Me.Line3.Width = 3.537244!
		Me.Line3.X1 = 0.01!
		Me.Line3.X2 = 3.547244!
		Me.Line3.Y1 = 0.0!
		Me.Line3.Y2 = 0.0!
		'
		'Line4
		'
		Me.Line4.Height = 0!
		Me.Line4.Left = 0.01!
		Me.Line4.LineWeight = 1.0!
		Me.Line4.Name = "Line4"
		Me.Line4.Top = 0.21!
		Me.Line4.Width = 3.544!
		Me.Line4.X1 = 0.01!
		Me.Line4.X2 = 3.554!
		Me.Line4.Y1 = 0.21!
		Me.Line4.Y2 = 0.21!
		'
		'CrossSectionLine1
		'
		Me.CrossSectionLine1.Bottom = 0.0!
		Me.CrossSectionLine1.Left = 2.362!
		Me.CrossSectionLine1.LineWeight = 0.5!
		Me.CrossSectionLine1.Name = "CrossSectionLine1"
		Me.CrossSectionLine1.Top = 0.0!
		'
		'CrossSectionLine2
		'
		Me.CrossSectionLine2.Bottom = 0.0!
		Me.CrossSectionLine2.Left = 1.192!
		Me.CrossSectionLine2.LineWeight = 1.0!
		Me.CrossSectionLine2.Name = "CrossSectionLine2"
		Me.CrossSectionLine2.Top = 0.0!
		'
		'CrossSectionLine3
		'
		Me.CrossSectionLine3.Bottom = 0.0!
		Me.CrossSectionLine3.Left = 3.552!
		Me.CrossSectionLine3.LineWeight = 1.0!
		Me.CrossSectionLine3.Name = "CrossSectionLine3"
		Me.CrossSectionLine3.Top = 0.0!
		'
		'CrossSectionLine4
		'
		Me.CrossSectionLine4.Bottom = 0.0!
		Me.CrossSectionLine4.Left = 0.01!
		Me.CrossSectionLine4.LineWeight = 1.0!
		Me.CrossSectionLine4.Name = "CrossSectionLine4"
		Me.CrossSectionLine4.Top = 0.0!
		'
		'ReportFooter1
		'
		Me.ReportFooter1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line5})
		Me.ReportFooter1.Height = 0.0!
		Me.ReportFooter1.Name = "ReportFooter1"
		'
		'Line5
		'
		Me.Line5.Height = 0!
		Me.Line5.Left = 0!
		Me.Line5.LineWeight = 0.5!
		Me.Line5.Name = "Line5"
		Me.Line5.Top = 0.0!
		Me.Line5.Visible = False
		Me.Line5.Width = 3.554!
		Me.Line5.X1 = 0.0!
		Me.Line5.X2 = 3.554!
		Me.Line5.Y1 = 0.0!
		Me.Line5.Y2 = 0.0!
		'
		'rptKamokuSub
		'
		Me.MasterReport = False
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 3.561598!
		Me.Sections.Add(Me.ReportHeader1)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.ReportFooter1)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; co" &
			"lor: Black; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ddo-char-set: 186", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ddo-char-set: 186", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 186", "Heading3", "Normal"))
		CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKmkNm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKmkCd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBoka, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtJika, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents linDtl1 As DataDynamics.ActiveReports.Line
    Private WithEvents txtKingaku2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKmkNm As DataDynamics.ActiveReports.TextBox
    Private WithEvents linDtl2 As DataDynamics.ActiveReports.Line
    Private WithEvents ReportHeader1 As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents txtTitle As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtBoka As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtJika As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents ReportFooter1 As DataDynamics.ActiveReports.ReportFooter
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents CrossSectionLine1 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine2 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine3 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents CrossSectionLine4 As DataDynamics.ActiveReports.CrossSectionLine
    Private WithEvents txtKmkCd As DataDynamics.ActiveReports.TextBox
End Class
