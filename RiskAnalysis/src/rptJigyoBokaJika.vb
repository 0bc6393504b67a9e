' Renders a balance-sheet report: its header embeds an asset subreport and a
' liabilities-and-net-assets subreport, and its footer adds an officer-loan detail subreport and a
' page indicator. Callers supply the three DataTables, the page counter, the page total and the
' disclaimer through write-only properties before rendering. The Format handlers only read these
' fields and build fresh subreport instances on every format event.
Partial Public Class rptJigyoBokaJika

    ' メンバー変数
    Private _SubDataTableSisan As System.Data.DataTable
    Private _SubDataTableFusai As System.Data.DataTable
    Private _SubDataTableYakuin As System.Data.DataTable
    Private _mintPageTotal As Integer
    ''' <summary>
    ''' Printed with _mintPageTotal as count/total, so a count of 3 and a total of 12 give 3/12.
    ''' </summary>
    Private _mintPageCnt As Integer
    Private _mstrDisclaimer As String

    ' 資産サブデータソース
    Public WriteOnly Property SubDataSisan() As System.Data.DataTable
        Set(ByVal Value As System.Data.DataTable)
            _SubDataTableSisan = Value
        End Set
    End Property

    ' 負債・純資産サブデータソース
    Public WriteOnly Property SubDataFusai() As System.Data.DataTable
        Set(ByVal Value As System.Data.DataTable)
            _SubDataTableFusai = Value
        End Set
    End Property

    ' 役員貸付金明細サブデータソース
    Public WriteOnly Property SubDataYakuin() As System.Data.DataTable
        Set(ByVal Value As System.Data.DataTable)
            _SubDataTableYakuin = Value
        End Set
    End Property

    ' トータルページ数
    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal Value As Integer)
            _mintPageTotal = Value
        End Set
    End Property

    ' ページカウンタ
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal Value As Integer)
            _mintPageCnt = Value
        End Set
    End Property

    ' ディスクレーマー
    Public WriteOnly Property Disclaimer() As String
        Set(ByVal Value As String)
            _mstrDisclaimer = Value
        End Set
    End Property

    '************************************************************************************************
    '　機能：ページフッター部　Formatイベント
    '　引数：sender     イベント発生元
    '　　　：e          イベントデータ
    '　備考：
    '************************************************************************************************
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        Try
            ' A new subreport object is created on every footer format, but it is attached to
            ' subRep only when officer rows exist.
            Dim subrpt As New rptYakuinSubBkJk '役員貸付金明細

            ' The designer hides the officer list; it prints when SubDataYakuin holds rows.
            If _SubDataTableYakuin IsNot Nothing AndAlso _SubDataTableYakuin.Rows.Count > 0 Then
                subrpt.DataSource = _SubDataTableYakuin
                subRep.Report = subrpt
                subRep.Visible = True
            End If

            ' ページカッコ書き「X/XXX」の設定
            Me.txtPage.Text = _mintPageCnt.ToString + "/" + _mintPageTotal.ToString

        Catch ex As Exception
            ' The error is shown and not rethrown, so the page indicator stays unset if the
            ' subreport step failed.
            Call ShowExErrorMsg(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Runs for each page header and also stamps the creation date from the clock at the moment of
    ''' formatting, not from any value the caller supplies.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Try
            Dim rptSisanSub As New rptKamokuSub
            Dim rptHusaiSub As New rptKamokuSub
            ' Each array holds the section heading followed by the total-row label, and is passed
            ' to the subreport as TitleText.
            Dim SisanTitle() As String = {"資産の部", "資産合計"}
            Dim HusaiTitle() As String = {"負債・純資産の部", "負債・純資産合計"}

            '資産部
            rptSisanSub.TitleText = SisanTitle
            rptSisanSub.TitleColor = System.Drawing.Color.DarkBlue
            ' The table is assigned without the row check that the footer applies to the officer
            ' table.
            rptSisanSub.DataSource = _SubDataTableSisan
            subRptSisan.Report = rptSisanSub

            '負債・純資産部
            rptHusaiSub.TitleText = HusaiTitle
            rptHusaiSub.TitleColor = System.Drawing.Color.Purple
            rptHusaiSub.DataSource = _SubDataTableFusai
            subRptHusai.Report = rptHusaiSub

            ' ディスクレーマー設定
            Me.txtDisclaimer.Text = _mstrDisclaimer

            ' 作成日付設定
            Me.lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")

        Catch ex As Exception
            Call ShowExErrorMsg(ex)

        End Try
    End Sub

End Class
