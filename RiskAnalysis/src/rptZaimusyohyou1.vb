' Lays out a financial-statement report page for ActiveReports from values the caller supplies
' beforehand. The caller supplies the data tables, page number, page total and disclaimer through
' write-only properties. The format handlers read those fields when the report renders, so the
' properties must be set before the report runs. The page header stamps today's date, wraps both
' tables in a fresh subreport and shows the disclaimer. The page footer prints the supplied page
' position.
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class rptZaimusyohyou1

#Region "変数定義"

    '財務諸表用データテーブル
    Private _dtZaimuData As dstRptZaimusyohyou.ZAIMUSYOHYOU1DataTable
    '注記番号表示用データテーブル
    Private _dtDispKiData As dstRptZaimusyohyou.DISPKIDataTable
    'ページ総数
    Private _mintPageTotal As Integer
    'ページNO
    Private _mintPageCnt As Integer
    'ディスクレーマー
    Private _mstrDisclaimer As String

#End Region '変数定義

#Region "プロパティ"

    ''' <summary>
    ''' 財務諸表用データテーブル設定プロパティ
    ''' </summary>
    ''' <value>財務諸表用データテーブル</value>
    ''' <remarks></remarks>
    Public WriteOnly Property ZaimuData() As dstRptZaimusyohyou.ZAIMUSYOHYOU1DataTable
        Set(ByVal value As dstRptZaimusyohyou.ZAIMUSYOHYOU1DataTable)
            ' The table is stored as given and only read later by the page header when it builds
            ' the subreport.
            _dtZaimuData = value
        End Set
    End Property

    ''' <summary>
    ''' 注記番号表示用データテーブル設定プロパティ
    ''' </summary>
    ''' <value>注記番号表示用データテーブル</value>
    ''' <remarks></remarks>
    Public WriteOnly Property DispKiData() As dstRptZaimusyohyou.DISPKIDataTable
        Set(ByVal value As dstRptZaimusyohyou.DISPKIDataTable)
            _dtDispKiData = value
        End Set
    End Property

    ''' <summary>
    ''' ページ総数プロパティ
    ''' </summary>
    ''' <value>ページ総数</value>
    ''' <remarks></remarks>
    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal value As Integer)
            ' The page total and page number are only printed by the footer and never computed
            ' here. Unset values stay at the Integer default of 0.
            Me._mintPageTotal = value
        End Set
    End Property

    ''' <summary>
    ''' ページ番号プロパティ
    ''' </summary>
    ''' <value>ページ番号</value>
    ''' <remarks></remarks>
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal value As Integer)
            Me._mintPageCnt = value
        End Set
    End Property

    ''' <summary>
    ''' ディスクレーマープロパティ
    ''' </summary>
    ''' <value>ディスクレーマー</value>
    ''' <remarks></remarks>
    Public WriteOnly Property Disclaimer() As String
        Set(ByVal value As String)
            Me._mstrDisclaimer = value
        End Set
    End Property

#End Region 'プロパティ

#Region "イベント"
    ''' <summary>
    ''' ページヘッダー Format処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format

        'システム時刻で作成日を出力する
        lblSakuseibi.Text = Date.Now.ToString("yyyy年MM月dd日")

        'サブレポートに値を設定する
        Dim r As New rptZaimusyohyou1Sub
        ' A new subreport is built on every header format, so each rendered header gets its own
        ' instance bound to the current tables.
        r.DataSource = _dtZaimuData
        r.DispKiData = Me._dtDispKiData
        Me.subRptZaimu.Report = r

        'ディスクレーマーを出力する
        txtDisclaimer.Text = Me._mstrDisclaimer

    End Sub

    ''' <summary>
    ''' ページフッター　Format処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        ' Page 3 of 10 prints as "3/10". If neither property was set, the footer prints "0/0".
        txtPage.Text = Me._mintPageCnt.ToString & "/" & Me._mintPageTotal.ToString
    End Sub
#End Region 'イベント


End Class
