' Lays out a financial-indicator report in which each detail record gets its own chart subreport.
' For each record it finds the indicator row matching the record's code and turns it into a
' five-point chart table. It then builds a subreport whose unit labels and number formats depend
' on that code, and gives it the matching rows of the second table. Callers must set SubData,
' SubData2, PageCnt, PageTotal and Disclaimer before the run, because the format events read these
' fields. The header builds the title and classification label from bound fields, while the footer
' prints a page counter that it advances itself.
Partial Public Class rptZaimuShihyoMain
    '内部変数
    Dim intLineColor As Integer = 0
    '共通変数
    Private _mintPageTotal As Integer
    ''' <summary>
    ''' Number printed by the next footer; PageFooter_Format increments it after each footer, so the
    ''' caller should set it to the first page's number.
    ''' </summary>
    Private _mintPageCnt As Integer
    ''' <summary>
    ''' Copied into txtDisclaimer once at ReportStart, so setting it after the run starts has no
    ''' effect.
    ''' </summary>
    Private _mstrDisclaimer As String
    '定数
    Private Const cstrSoushihonKaitenRitu As String = "8"
    Private Const cstrKakkoKaisu As String = "（回）"
    Private Const cstrKaisu As String = "回"
    ''' <summary>
    ''' These three pieces are joined in PageHeader_Format, e.g. "業種：" + name + "（大分類）".
    ''' </summary>
    Private Const cstrGyoushu As String = "業種："
    Private Const cstrDaiBunrui As String = "（大分類）"
    Private Const cstrChuBunrui As String = "（中分類）"
    'パラメータ設定
    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal intDatum As Integer)
            _mintPageTotal = intDatum
        End Set
    End Property
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal intDatum As Integer)
            _mintPageCnt = intDatum
        End Set
    End Property
    Public WriteOnly Property Disclaimer() As String
        Set(ByVal strDatum As String)
            _mstrDisclaimer = strDatum
        End Set
    End Property
    'データテーブル数だけ設定
    Public WriteOnly Property SubData() As DataTable
        Set(ByVal SubData As DataTable)
            ' The table must have a ZaimuShihyoKbn column, and its rows are read by column
            ' position in Detail_Format.
            Me._SubData = SubData
        End Set
    End Property
    Public WriteOnly Property SubData2() As DataTable
        Set(ByVal SubData As DataTable)
            Me._SubData2 = SubData
        End Set
    End Property

    ''' <summary>
    ''' Indicator table; Detail_Format uses the first row whose ZaimuShihyoKbn matches the record's
    ''' code and casts it to TDZAIMUSHIHYOMEISUBRow.
    ''' </summary>
    Private _SubData As DataTable
    ''' <summary>
    ''' Filtered with the same condition; the matching rows, possibly none, become the subreport's
    ''' data source.
    ''' </summary>
    Private _SubData2 As DataTable
    ''' <summary>
    ''' Runs once per detail record and builds a fresh subreport instance each time, so label and
    ''' colour settings made for one record do not carry over to the next.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim dtSub As New dstRptZaimuShihyo.TDRPTZAIMUSUBDataTable
        Dim drSub As dstRptZaimuShihyo.TDRPTZAIMUSUBRow
        Dim decMax As Decimal = 0
        Dim drowSub As dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBRow
        Dim frmSubForm As Object
        Dim strFilter As String = String.Empty

        ' TextBox1 holds the record's code, which also picks the subreport layout and units below;
        ' at least one row of _SubData must match, or indexing the empty Select result throws.
        strFilter = " ZaimuShihyoKbn = " + DBConvert.SetSQLStr(TextBox1.Text)

        '抽出条件
        drowSub = DirectCast(_SubData.Select(strFilter)(0), dstRptZaimuShihyo.TDZAIMUSHIHYOMEISUBRow)

        ' Point i takes its first value from column i*3-1 and its second from column i*3; point 2
        ' reads columns 5 and 6, point 5 reads columns 14 and 15. X and X2 are both i, so the two
        ' series share positions 1 to 5.
        For i = 1 To 5
            drSub = dtSub.NewTDRPTZAIMUSUBRow
            drSub.X = i
            drSub.Y = drowSub(i * 3 - 1)
            drSub.X2 = i

            ' Only the second value may be null; a null there leaves that point of the second
            ' series empty instead of failing the assignment.
            If IsDBNull(drowSub(i * 3)) Then
                drSub.SetY2Null()
            Else
                drSub.Y2 = drowSub(i * 3)
            End If


            dtSub.Rows.Add(drSub)
        Next

        '科目
        '選択されたサブレポートの印字を設定
        Select Case TextBox1.Text
            ' Codes "10" and "12" get their own layouts and every other code uses the generic one.
            ' frmSubForm is an Object, so the member accesses below are resolved at run time, and
            ' each layout must expose the controls that are set for its code.
            Case "10"
                frmSubForm = New rptZaimuShihyoSubType10
            Case "12"
                frmSubForm = New rptZaimuShihyoSubType12
            Case Else
                frmSubForm = New rptZaimuShihyoSub
        End Select

        Dim strStyleFont As String
        '「字下げ(75%)：4pt」
        strStyleFont = "font-family: ＭＳ Ｐゴシック; font-size: 4pt; text-align: center; vertical-align: middle"

        Dim strManEn As String
        Dim strFormat As String

        ' Only codes 1, 10, 11 and 12 change the unit labels; for any other code the subreport
        ' keeps its designed labels. Codes 1 and 11 show millions with one decimal, so 1234.56
        ' prints as "1,234.6".
        Select Case TextBox1.Text
            Case "1"
                strManEn = "百万"
                strFormat = "#,##0.0"

                ' lblTani shows the unit in brackets, and the ten per-column labels repeat it.
                frmSubForm.lblTani.Text = "（" & strManEn & "）"
                frmSubForm.lblPer1.Text = strManEn
                frmSubForm.lblPer2.Text = strManEn
                frmSubForm.lblPer3.Text = strManEn
                frmSubForm.lblPer4.Text = strManEn
                frmSubForm.lblPer5.Text = strManEn
                frmSubForm.lblPer6.Text = strManEn
                frmSubForm.lblPer7.Text = strManEn
                frmSubForm.lblPer8.Text = strManEn
                frmSubForm.lblPer9.Text = strManEn
                frmSubForm.lblPer10.Text = strManEn
                '「字下げ(75%)：4pt」
                frmSubForm.lblPer1.Style = strStyleFont
                frmSubForm.lblPer2.Style = strStyleFont
                frmSubForm.lblPer3.Style = strStyleFont
                frmSubForm.lblPer4.Style = strStyleFont
                frmSubForm.lblPer5.Style = strStyleFont
                frmSubForm.lblPer6.Style = strStyleFont
                frmSubForm.lblPer7.Style = strStyleFont
                frmSubForm.lblPer8.Style = strStyleFont
                frmSubForm.lblPer9.Style = strStyleFont
                frmSubForm.lblPer10.Style = strStyleFont

                ' Code 1 hides these three controls, whereas code 11 keeps them and shows "＋" in
                ' lblSiki.
                frmSubForm.lblSiki.Visible = False
                frmSubForm.Shape2.Visible = False
                frmSubForm.lblKeisan2.Visible = False

                frmSubForm.txtYoko1_1.OutputFormat = strFormat
                frmSubForm.txtYoko2_1.OutputFormat = strFormat
                frmSubForm.txtYoko3_1.OutputFormat = strFormat
                frmSubForm.txtYoko4_1.OutputFormat = strFormat
                frmSubForm.txtYoko5_1.OutputFormat = strFormat

                frmSubForm.txtYoko1_2.OutputFormat = strFormat
                frmSubForm.txtYoko2_2.OutputFormat = strFormat
                frmSubForm.txtYoko3_2.OutputFormat = strFormat
                frmSubForm.txtYoko4_2.OutputFormat = strFormat
                frmSubForm.txtYoko5_2.OutputFormat = strFormat
            Case "10"
                ' Codes 10 and 12 change only the label text and keep the subreport's own number
                ' formats and label styles.
                strManEn = "年"
                frmSubForm.lblTani.Text = "（" & strManEn & "）"
                frmSubForm.lblPer1.Text = strManEn
                frmSubForm.lblPer2.Text = strManEn
                frmSubForm.lblPer3.Text = strManEn
                frmSubForm.lblPer4.Text = strManEn
                frmSubForm.lblPer5.Text = strManEn
                frmSubForm.lblPer6.Text = strManEn
                frmSubForm.lblPer7.Text = strManEn
                frmSubForm.lblPer8.Text = strManEn
                frmSubForm.lblPer9.Text = strManEn
                frmSubForm.lblPer10.Text = strManEn
            Case "11"
                strManEn = "百万"
                strFormat = "#,##0.0"

                frmSubForm.lblTani.Text = "（" & strManEn & "）"
                frmSubForm.lblPer1.Text = strManEn
                frmSubForm.lblPer2.Text = strManEn
                frmSubForm.lblPer3.Text = strManEn
                frmSubForm.lblPer4.Text = strManEn
                frmSubForm.lblPer5.Text = strManEn
                frmSubForm.lblPer6.Text = strManEn
                frmSubForm.lblPer7.Text = strManEn
                frmSubForm.lblPer8.Text = strManEn
                frmSubForm.lblPer9.Text = strManEn
                frmSubForm.lblPer10.Text = strManEn

                frmSubForm.lblPer1.Style = strStyleFont
                frmSubForm.lblPer2.Style = strStyleFont
                frmSubForm.lblPer3.Style = strStyleFont
                frmSubForm.lblPer4.Style = strStyleFont
                frmSubForm.lblPer5.Style = strStyleFont
                frmSubForm.lblPer6.Style = strStyleFont
                frmSubForm.lblPer7.Style = strStyleFont
                frmSubForm.lblPer8.Style = strStyleFont
                frmSubForm.lblPer9.Style = strStyleFont
                frmSubForm.lblPer10.Style = strStyleFont

                frmSubForm.lblSiki.Text = "＋"

                frmSubForm.txtYoko1_1.OutputFormat = strFormat
                frmSubForm.txtYoko2_1.OutputFormat = strFormat
                frmSubForm.txtYoko3_1.OutputFormat = strFormat
                frmSubForm.txtYoko4_1.OutputFormat = strFormat
                frmSubForm.txtYoko5_1.OutputFormat = strFormat

                frmSubForm.txtYoko1_2.OutputFormat = strFormat
                frmSubForm.txtYoko2_2.OutputFormat = strFormat
                frmSubForm.txtYoko3_2.OutputFormat = strFormat
                frmSubForm.txtYoko4_2.OutputFormat = strFormat
                frmSubForm.txtYoko5_2.OutputFormat = strFormat

            Case "12"
                strManEn = "倍"
                frmSubForm.lblTani.Text = "（" & strManEn & "）"
                frmSubForm.lblPer1.Text = strManEn
                frmSubForm.lblPer2.Text = strManEn
                frmSubForm.lblPer3.Text = strManEn
                frmSubForm.lblPer4.Text = strManEn
                frmSubForm.lblPer5.Text = strManEn
                frmSubForm.lblPer6.Text = strManEn
                frmSubForm.lblPer7.Text = strManEn
                frmSubForm.lblPer8.Text = strManEn
                frmSubForm.lblPer9.Text = strManEn
                frmSubForm.lblPer10.Text = strManEn
        End Select

        '選択されたサブレポートに裏で設定したデータを設定
        frmSubForm.chart.DataSource = dtSub
        frmSubForm.DataSource = _SubData2.Select(strFilter)

        ' The counter is a field of the main report, so it keeps rising across detail records and
        ' is not reset per page.
        intLineColor = intLineColor + 1

        '放射状の線をユーザー選択に対応
        Select Case intLineColor Mod 6
            Case 1
                frmSubForm.chart.Series.Item(0).Line.Color = Color.DarkBlue
                frmSubForm.chart.Series.Item(1).Line.Color = Color.DarkBlue
                frmSubForm.lnSanshutsuTi.LineColor = Color.DarkBlue
                frmSubForm.lnGyoshuHeikin.LineColor = Color.DarkBlue
            Case 2
                frmSubForm.chart.Series.Item(0).Line.Color = Color.Brown
                frmSubForm.chart.Series.Item(1).Line.Color = Color.Brown
                frmSubForm.lnSanshutsuTi.LineColor = Color.Brown
                frmSubForm.lnGyoshuHeikin.LineColor = Color.Brown
            Case 3
                frmSubForm.chart.Series.Item(0).Line.Color = Color.DeepPink
                frmSubForm.chart.Series.Item(1).Line.Color = Color.DeepPink
                frmSubForm.lnSanshutsuTi.LineColor = Color.DeepPink
                frmSubForm.lnGyoshuHeikin.LineColor = Color.DeepPink
            Case 4
                frmSubForm.chart.Series.Item(0).Line.Color = Color.DarkGreen
                frmSubForm.chart.Series.Item(1).Line.Color = Color.DarkGreen
                frmSubForm.lnSanshutsuTi.LineColor = Color.DarkGreen
                frmSubForm.lnGyoshuHeikin.LineColor = Color.DarkGreen
            Case 5
                frmSubForm.chart.Series.Item(0).Line.Color = Color.DimGray
                frmSubForm.chart.Series.Item(1).Line.Color = Color.DimGray
                frmSubForm.lnSanshutsuTi.LineColor = Color.DimGray
                frmSubForm.lnGyoshuHeikin.LineColor = Color.DimGray
            Case Else
                frmSubForm.chart.Series.Item(0).Line.Color = Color.DeepSkyBlue
                frmSubForm.chart.Series.Item(1).Line.Color = Color.DeepSkyBlue
                frmSubForm.lnSanshutsuTi.LineColor = Color.DeepSkyBlue
                frmSubForm.lnGyoshuHeikin.LineColor = Color.DeepSkyBlue

        End Select

        'サブレポートに新しいインスタンスを渡す
        SubReport1.Report = frmSubForm

    End Sub

    ''' <summary>
    ''' Runs for each page header and fills the date, the classification label and the title.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        '　 業種／中分類の判定を行う
        '　 作成日の設定を行う
        lblSakuseibi.Text = Date.Now.ToString("yyy年MM月dd日")
        '［業種・（中）分類区分］判定
        If txtJugyoinChuBunruiKbn.Text = "1" Then
            lblGyoushu.Text = cstrGyoushu & txtGyoushuNm.Text & cstrDaiBunrui
        Else
            lblGyoushu.Text = cstrGyoushu & txtChuBunruiNm.Text & cstrChuBunrui
        End If
        ' txtPageNo holds the running page count set up at ReportStart, and Integer.Parse throws
        ' if its text is not a number. Pages 1 to 3 use circled numerals, and page 4 becomes
        ' "財務指標4".
        Select Case Integer.Parse(txtPageNo.Text)
            Case 1
                lblTitle.Text = "財務指標①"
            Case 2
                lblTitle.Text = "財務指標②"
            Case 3
                lblTitle.Text = "財務指標③"
            Case Else
                lblTitle.Text = "財務指標" & Integer.Parse(txtPageNo.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Page numbering here comes from the caller's counter, not from txtPageNo. For example, with
    ''' PageCnt 3 and PageTotal 10, the first footer prints "3/10" and the next prints "4/10".
    ''' </summary>
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        '　 ページ数表示の設定を行う
        txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString
        _mintPageCnt = _mintPageCnt + 1
    End Sub

    ''' <summary>
    ''' Runs once before any section is formatted, so the disclaimer and the page-count settings are
    ''' in place for every page.
    ''' </summary>
    Private Sub rptZaimuShihyoMain_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' [ディスクレーマー設定]
        txtDisclaimer.Text = _mstrDisclaimer
        ' [Page/総Pageの設定]
        txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
    End Sub
End Class
