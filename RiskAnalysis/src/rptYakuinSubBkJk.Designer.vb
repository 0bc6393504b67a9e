<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptYakuinSubBkJk
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント作成サポート用に dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub


    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    'メモ: 以下の手順は、ActiveReports デザイナで使用するために必要です。変更するには、ActiveReports デザイナを使用して行なります。コード エディタではサポートされていません。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptYakuinSubBkJk))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtName = New DataDynamics.ActiveReports.TextBox
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.txtNo = New DataDynamics.ActiveReports.TextBox
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.txtSex = New DataDynamics.ActiveReports.TextBox
        Me.txtAge = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtFutanWari = New DataDynamics.ActiveReports.TextBox
        Me.txtKingaku = New DataDynamics.ActiveReports.TextBox
        Me.LblEN = New DataDynamics.ActiveReports.Label
        Me.LblFutanWari = New DataDynamics.ActiveReports.Label
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.GHYakuin = New DataDynamics.ActiveReports.GroupHeader
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.GFYakuin = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFutanWari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblFutanWari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtName, Me.Line9, Me.Line11, Me.Line12, Me.txtNo, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.txtSex, Me.txtAge, Me.txtPosition, Me.txtFutanWari, Me.txtKingaku, Me.LblEN, Me.LblFutanWari})
        Me.Detail.Height = 0.2189482!
        Me.Detail.Name = "Detail"
        '
        'txtName
        '
        Me.txtName.DataField = "Name"
        Me.txtName.Height = 0.1980315!
        Me.txtName.Left = 0.184252!
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "font-size: 9pt; text-align: left; vertical-align: bottom; white-space: nowrap"
        Me.txtName.Text = "山田　太郎"
        Me.txtName.Top = 0.0!
        Me.txtName.Width = 1.249606!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.2114173!
        Me.Line9.Width = 7.448031!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 7.448031!
        Me.Line9.Y1 = 0.2114173!
        Me.Line9.Y2 = 0.2114173!
        '
        'Line11
        '
        Me.Line11.Height = 0.2125984!
        Me.Line11.Left = 0.004724409!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 0.004724409!
        Me.Line11.X2 = 0.004724409!
        Me.Line11.Y1 = 0.2125984!
        Me.Line11.Y2 = 0.0!
        '
        'Line12
        '
        Me.Line12.Height = 0.2125985!
        Me.Line12.Left = 7.443307!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.0!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 7.443307!
        Me.Line12.X2 = 7.443307!
        Me.Line12.Y1 = 0.2125985!
        Me.Line12.Y2 = 0.0!
        '
        'txtNo
        '
        Me.txtNo.DataField = "No"
        Me.txtNo.Height = 0.1980315!
        Me.txtNo.Left = 0.01023622!
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Style = "font-size: 9pt; text-align: right; vertical-align: bottom"
        Me.txtNo.Text = "1"
        Me.txtNo.Top = 0.0!
        Me.txtNo.Width = 0.1665354!
        '
        'Line13
        '
        Me.Line13.Height = 0.2066929!
        Me.Line13.Left = 0.1779528!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.0!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 0.1779528!
        Me.Line13.X2 = 0.1779528!
        Me.Line13.Y1 = 0.0!
        Me.Line13.Y2 = 0.2066929!
        '
        'Line14
        '
        Me.Line14.Height = 0.2066929!
        Me.Line14.Left = 1.438189!
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.0!
        Me.Line14.Width = 0.0!
        Me.Line14.X1 = 1.438189!
        Me.Line14.X2 = 1.438189!
        Me.Line14.Y1 = 0.0!
        Me.Line14.Y2 = 0.2066929!
        '
        'Line15
        '
        Me.Line15.Height = 0.2066929!
        Me.Line15.Left = 1.801969!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.0!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 1.801969!
        Me.Line15.X2 = 1.801969!
        Me.Line15.Y1 = 0.0!
        Me.Line15.Y2 = 0.2066929!
        '
        'Line16
        '
        Me.Line16.Height = 0.2066929!
        Me.Line16.Left = 2.165748!
        Me.Line16.LineWeight = 2.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 0.0!
        Me.Line16.X1 = 2.165748!
        Me.Line16.X2 = 2.165748!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.2066929!
        '
        'Line17
        '
        Me.Line17.Height = 0.2066929!
        Me.Line17.Left = 3.214961!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.0!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 3.214961!
        Me.Line17.X2 = 3.214961!
        Me.Line17.Y1 = 0.0!
        Me.Line17.Y2 = 0.2066929!
        '
        'Line18
        '
        Me.Line18.Height = 0.2066929!
        Me.Line18.Left = 3.870473!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 3.870473!
        Me.Line18.X2 = 3.870473!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.2066929!
        '
        'txtSex
        '
        Me.txtSex.DataField = "Sex"
        Me.txtSex.Height = 0.1980315!
        Me.txtSex.Left = 1.444095!
        Me.txtSex.Name = "txtSex"
        Me.txtSex.Style = "font-size: 9pt; text-align: center; vertical-align: bottom"
        Me.txtSex.Text = "男性"
        Me.txtSex.Top = 0.0!
        Me.txtSex.Width = 0.3476378!
        '
        'txtAge
        '
        Me.txtAge.DataField = "Age"
        Me.txtAge.Height = 0.1980315!
        Me.txtAge.Left = 1.807874!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Style = "font-family: Meiryo UI; font-size: 11.25pt; text-align: center; vertical-align:" & _
            " bottom"
        Me.txtAge.Text = "62"
        Me.txtAge.Top = 0.0!
        Me.txtAge.Width = 0.3476378!
        '
        'txtPosition
        '
        Me.txtPosition.DataField = "Position"
        Me.txtPosition.Height = 0.1980315!
        Me.txtPosition.Left = 2.175984!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Style = "font-size: 9pt; text-align: center; vertical-align: bottom; white-space: nowrap" & _
            ""
        Me.txtPosition.Text = "代表取締役社長"
        Me.txtPosition.Top = 0.0!
        Me.txtPosition.Width = 1.02874!
        '
        'txtFutanWari
        '
        Me.txtFutanWari.DataField = "FutanWari"
        Me.txtFutanWari.Height = 0.1980315!
        Me.txtFutanWari.Left = 3.227166!
        Me.txtFutanWari.Name = "txtFutanWari"
        Me.txtFutanWari.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 0, 1, 0)
        Me.txtFutanWari.Style = "font-family: Meiryo UI; font-size: 11.25pt; text-align: right; vertical-align: b" & _
            "ottom"
        Me.txtFutanWari.Text = "100"
        Me.txtFutanWari.Top = 0.0!
        Me.txtFutanWari.Width = 0.4658343!
        '
        'txtKingaku
        '
        Me.txtKingaku.DataField = "Kingaku"
        Me.txtKingaku.Height = 0.1980315!
        Me.txtKingaku.Left = 4.696!
        Me.txtKingaku.Name = "txtKingaku"
        Me.txtKingaku.OutputFormat = resources.GetString("txtKingaku.OutputFormat")
        Me.txtKingaku.Style = "font-family: Meiryo UI; font-size: 11.25pt; text-align: right; vertical-align: b" & _
            "ottom"
        Me.txtKingaku.Text = "123,456,789"
        Me.txtKingaku.Top = 0.0!
        Me.txtKingaku.Width = 1.411!
        '
        'LblEN
        '
        Me.LblEN.Height = 0.198!
        Me.LblEN.HyperLink = Nothing
        Me.LblEN.Left = 6.137!
        Me.LblEN.Name = "LblEN"
        Me.LblEN.Style = "font-size: 11.25pt; vertical-align: middle"
        Me.LblEN.Text = "千円"
        Me.LblEN.Top = 0.004!
        Me.LblEN.Width = 0.4049997!
        '
        'LblFutanWari
        '
        Me.LblFutanWari.Height = 0.198!
        Me.LblFutanWari.HyperLink = Nothing
        Me.LblFutanWari.Left = 3.698!
        Me.LblFutanWari.Name = "LblFutanWari"
        Me.LblFutanWari.Style = "font-size: 11.25pt; vertical-align: middle"
        Me.LblFutanWari.Text = "％"
        Me.LblFutanWari.Top = 0.0!
        Me.LblFutanWari.Width = 0.165!
        '
        'Shape1
        '
        Me.Shape1.Height = 0.4370079!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineWeight = 2.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0.2251969!
        Me.Shape1.Width = 7.448032!
        '
        'Line1
        '
        Me.Line1.Height = 0.4295276!
        Me.Line1.Left = 0.1779528!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2322835!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 0.1779528!
        Me.Line1.X2 = 0.1779528!
        Me.Line1.Y1 = 0.2322835!
        Me.Line1.Y2 = 0.6618111!
        '
        'Label1
        '
        Me.Label1.Height = 0.417!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.880709!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: LightSkyBlue; font-size: 9pt; text-align: center; vertical-alig" & _
            "n: middle"
        Me.Label1.Text = "必要保障額"
        Me.Label1.Top = 0.2354331!
        Me.Label1.Width = 3.567!
        '
        'Label3
        '
        Me.Label3.DataField = "Title"
        Me.Label3.Height = 0.2188977!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.04094489!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold; vertical-align: middle"
        Me.Label3.Text = "●役員別必要保障額一覧（簿価時価法）"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 3.937402!
        '
        'Label4
        '
        Me.Label4.Height = 0.4165354!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.01141732!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: Silver; font-family: Meiryo UI; font-size: 6.75pt; text-align: " & _
            "center; vertical-align: middle; ddo-font-vertical: none"
        Me.Label4.Text = "No."
        Me.Label4.Top = 0.2354331!
        Me.Label4.Width = 0.1665355!
        '
        'GHYakuin
        '
        Me.GHYakuin.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.Label5, Me.Label4, Me.Label1, Me.Label3, Me.Line1, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Shape1})
        Me.GHYakuin.DataField = "Title"
        Me.GHYakuin.Height = 0.6649607!
        Me.GHYakuin.Name = "GHYakuin"
        '
        'Label9
        '
        Me.Label9.Height = 0.4165354!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.225197!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: Silver; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label9.Text = "経営負担割合"
        Me.Label9.Top = 0.2354331!
        Me.Label9.Width = 0.6452755!
        '
        'Label8
        '
        Me.Label8.Height = 0.4165354!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.175984!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: Silver; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label8.Text = "役職"
        Me.Label8.Top = 0.2354331!
        Me.Label8.Width = 1.051181!
        '
        'Label7
        '
        Me.Label7.Height = 0.4165354!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.801969!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Silver; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label7.Text = "年齢"
        Me.Label7.Top = 0.2354331!
        Me.Label7.Width = 0.3535432!
        '
        'Label6
        '
        Me.Label6.Height = 0.4165354!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.448425!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: Silver; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label6.Text = "性別"
        Me.Label6.Top = 0.2354331!
        Me.Label6.Width = 0.3535433!
        '
        'Label5
        '
        Me.Label5.Height = 0.4165354!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.1885827!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: Silver; font-size: 9pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label5.Text = "氏名"
        Me.Label5.Top = 0.2354331!
        Me.Label5.Width = 1.249606!
        '
        'Line3
        '
        Me.Line3.Height = 0.4295275!
        Me.Line3.Left = 1.438189!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2326772!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 1.438189!
        Me.Line3.X2 = 1.438189!
        Me.Line3.Y1 = 0.2326772!
        Me.Line3.Y2 = 0.6622047!
        '
        'Line4
        '
        Me.Line4.Height = 0.4295275!
        Me.Line4.Left = 1.801969!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.2326772!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 1.801969!
        Me.Line4.X2 = 1.801969!
        Me.Line4.Y1 = 0.2326772!
        Me.Line4.Y2 = 0.6622047!
        '
        'Line5
        '
        Me.Line5.Height = 0.4295276!
        Me.Line5.Left = 2.165748!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.2322835!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 2.165748!
        Me.Line5.X2 = 2.165748!
        Me.Line5.Y1 = 0.2322835!
        Me.Line5.Y2 = 0.6618111!
        '
        'Line6
        '
        Me.Line6.Height = 0.4295276!
        Me.Line6.Left = 3.214961!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.2354331!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 3.214961!
        Me.Line6.X2 = 3.214961!
        Me.Line6.Y1 = 0.2354331!
        Me.Line6.Y2 = 0.6649607!
        '
        'Line7
        '
        Me.Line7.Height = 0.4295275!
        Me.Line7.Left = 3.870473!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.2354331!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 3.870473!
        Me.Line7.X2 = 3.870473!
        Me.Line7.Y1 = 0.2354331!
        Me.Line7.Y2 = 0.6649606!
        '
        'GFYakuin
        '
        Me.GFYakuin.Height = 0.0!
        Me.GFYakuin.Name = "GFYakuin"
        '
        'rptYakuinSubBkJk
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.448032!
        Me.Sections.Add(Me.GHYakuin)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GFYakuin)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo" & _
                    "nt-size: 8pt; font-family: ""Meiryo UI""; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFutanWari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblFutanWari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label3 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents GHYakuin As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GFYakuin As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents txtNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents txtName As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents txtSex As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtAge As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtFutanWari As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtKingaku As DataDynamics.ActiveReports.TextBox
    Private WithEvents LblEN As DataDynamics.ActiveReports.Label
    Private WithEvents LblFutanWari As DataDynamics.ActiveReports.Label
End Class
