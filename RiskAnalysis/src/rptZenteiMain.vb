' Report whose page header shows today's date, a disclaimer, a page label and a subreport bound to
' a caller-supplied table. Callers set the write-only properties before rendering, because
' PageHeader_Format reads the fields each time a header is formatted.
Partial Public Class rptZenteiMain

    Private _dtZenteiSub As dstRptZenteiMain.ZENTEI_SUBDataTable
    ''' <summary>
    ''' サブレポートに渡す代表者/役員情報
    ''' </summary>
    Public WriteOnly Property SubData() As dstRptZenteiMain.ZENTEI_SUBDataTable
        Set(value As dstRptZenteiMain.ZENTEI_SUBDataTable)
            _dtZenteiSub = value
        End Set
    End Property

    ''' <summary>
    ''' Used with _mintPageCnt as "count/total": PageCnt 2 and PageTotal 5 print "2/5", and unset
    ''' fields stay 0, giving "0/0".
    ''' </summary>
    Private _mintPageTotal As Integer
    ''' <summary>
    ''' PAGEの総数
    ''' </summary>
    Public WriteOnly Property PageTotal() As Integer
        Set(value As Integer)
            _mintPageTotal = value
        End Set
    End Property

    Private _mintPageCnt As Integer
    ''' <summary>
    ''' PAGEの番号
    ''' </summary>
    Public WriteOnly Property PageCnt() As Integer
        Set(value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    Private _mstrDisclaimer As String
    ''' <summary>
    ''' ディスクレーマー
    ''' </summary>
    Public WriteOnly Property Disclaimer() As String
        Set(value As String)
            _mstrDisclaimer = value
        End Set
    End Property

    ''' <summary>
    ''' ヘッダ部　フォーマット処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format

        '作成日の取得と編集(実行時点の日付)
        lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")

        'サブレポートの作成
        Dim rptSub As New rptZenteiSub()
        ' A fresh subreport is built on every header format, but each one is bound to the same
        ' table held in _dtZenteiSub.
        rptSub.DataSource = _dtZenteiSub
        subRptYakuin.Report = rptSub

        'ディスクレーマーの表示
        txtDisclaimer.Text = _mstrDisclaimer

        'ページ番号の表示
        txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString

    End Sub

End Class
