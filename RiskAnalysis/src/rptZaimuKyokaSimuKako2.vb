' Binds four data tables to subreports in the page header and prints a page counter in the footer.
' The caller must set the write-only properties before the report formats. The header reads the
' tables, the starting period and the disclaimer at format time, and the footer reads the page
' values. Only the first subreport gets ten period titles, built from the starting period and
' shown in orange-red.
Partial Public Class rptZaimuKyokaSimuKako2

#Region " プロパティ定義 "

    Private _SubDataKanyugo As DataTable

    Private _SubDataHenreiKin As DataTable

    Private _SubDataSagaku As DataTable

    Private _SubDataHenreiRitu As DataTable

    ''' <summary>
    ''' Period number just before the first titled column; the header adds one per column.
    ''' </summary>
    Private _SubDataTouki As Integer

    Private _mintPageTotal As Integer

    ''' <summary>
    ''' Set by the caller; nothing here counts pages, so the footer shows whatever values were last
    ''' assigned.
    ''' </summary>
    Private _mintPageCnt As Integer

    Private _mstrDisclaimer As String

    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal Value As Integer)
            _mintPageTotal = Value
        End Set
    End Property

    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal Value As Integer)
            _mintPageCnt = Value
        End Set
    End Property

    Public WriteOnly Property Disclaimer() As String
        Set(ByVal Value As String)
            _mstrDisclaimer = Value
        End Set
    End Property


    Public WriteOnly Property SubDataKanyugo() As DataTable
        Set(ByVal Value As DataTable)
            _SubDataKanyugo = Value
        End Set
    End Property

    Public WriteOnly Property SubDataHenreiKin() As DataTable
        Set(ByVal Value As DataTable)
            _SubDataHenreiKin = Value
        End Set
    End Property

    Public WriteOnly Property SubDataSagaku() As DataTable
        Set(ByVal Value As DataTable)
            _SubDataSagaku = Value
        End Set
    End Property


    Public WriteOnly Property SubDataHenreiRitu() As DataTable
        Set(ByVal Value As DataTable)
            _SubDataHenreiRitu = Value
        End Set
    End Property

    Public WriteOnly Property SubDataTouki() As Integer
        Set(ByVal Value As Integer)
            _SubDataTouki = Value
        End Set
    End Property

#End Region

#Region " レポート初期化処理 "

    ''' <summary>
    ''' Runs on each page header format, so four new subreport instances are built and bound each
    ''' time. Any table left unset is passed on as Nothing.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Dim subFutanHokenRitsu As New rptZaimuKyokaSimuKakoSub
        Dim subKaiyakuHenreikin As New rptZaimuKyokaSimuKakoSubNoHed
        Dim subSagakuKin As New rptZaimuKyokaSimuKakoSubNoHed
        Dim subHenreiritsu As New rptZaimuKyokaSimuKakoSubRitu

        txtDisclaimer.Text = _mstrDisclaimer

        ' Uses the clock at format time, with zero-padded month and day and Japanese year, month
        ' and day markers.
        lblSakuseibi.Text = System.DateTime.Now.ToString("yyyy年MM月dd日")

        ' VB array bounds are inclusive, so this holds 11 slots, indexes 0 to 10.
        Dim txtTitle(10) As String
        Dim i As Integer
        Dim touki As Integer = _SubDataTouki

        txtTitle(0) = ""

        ' Title slot 0 stays blank and slots 1 to 10 hold the period headings. Periods count on
        ' from _SubDataTouki, so SubDataTouki = 5 gives 第06期 to 第15期, and every header format
        ' shows the same periods.
        For i = 1 To 10
            touki += 1
            ' PadLeft never truncates, so period 100 stays 第100期.
            txtTitle(i) = "第" + touki.ToString.PadLeft(2, "0"c) + "期"
        Next

        ' Only this subreport gets titles and a title color; the other three receive only data.
        subFutanHokenRitsu.TitleText = txtTitle
        subFutanHokenRitsu.TitleColor = Color.OrangeRed


        subFutanHokenRitsu.DataSource = _SubDataKanyugo
        subRptKanyugo.Report = subFutanHokenRitsu


        subKaiyakuHenreikin.DataSource = _SubDataHenreiKin
        subRptHenreikin.Report = subKaiyakuHenreikin

        subSagakuKin.DataSource = _SubDataSagaku
        subRptSagaku.Report = subSagakuKin

        subHenreiritsu.DataSource = _SubDataHenreiRitu
        subRptHenreiRitu.Report = subHenreiritsu



    End Sub

#End Region

#Region " レポートフォーマット処理（複数頁制御用） "

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' PageCnt 3 and PageTotal 7 give 3/7; if neither is set, both stay 0 and the footer shows
        ' 0/0.
        txtPage.Text = _mintPageCnt.ToString + "/" + _mintPageTotal.ToString
    End Sub

#End Region

End Class
