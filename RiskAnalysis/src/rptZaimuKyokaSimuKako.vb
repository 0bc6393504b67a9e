' A report that takes page numbers, two disclaimer texts, five DataTables and a period number
' through write-only properties, which the caller must set before rendering because the format
' handlers read the backing fields when each section is formatted. Each time the page header is
' formatted, new subreport objects are created and each is bound to one of the tables. The first
' two subreports also get shared column headings and a colour. The page footer prints the stored
' page count against the total.
Partial Public Class rptZaimuKyokaSimuKako


    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal value As Integer)
            _mintPageTotal = value
        End Set
    End Property

    ''' <summary>
    ''' PageCnt and PageTotal are printed exactly as given, with no checks, so the caller must keep
    ''' them consistent with the pages actually produced.
    ''' </summary>
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    Public WriteOnly Property Disclaimer() As String
        Set(ByVal value As String)
            _mstrDisclaimer = value
        End Set
    End Property

    Public WriteOnly Property Disclaimer2() As String
        Set(ByVal value As String)
            _mstrDisclaimer2 = value
        End Set
    End Property

    Public WriteOnly Property SubDataZentei() As DataTable
        Set(ByVal value As DataTable)
            _SubDataZentei = value
        End Set
    End Property

    Public WriteOnly Property SubDataKanyugo() As DataTable
        Set(ByVal value As DataTable)
            _SubDataKanyugo = value
        End Set
    End Property

    Public WriteOnly Property SubDataHenreiKin() As DataTable
        Set(ByVal value As DataTable)
            _SubDataHenreiKin = value
        End Set
    End Property

    Public WriteOnly Property SubDataSagaku() As DataTable
        Set(ByVal value As DataTable)
            _SubDataSagaku = value
        End Set
    End Property

    Public WriteOnly Property SubDataHenreiRitu() As DataTable
        Set(ByVal value As DataTable)
            _SubDataHenreiRitu = value
        End Set
    End Property

    ''' <summary>
    ''' If this is never set it stays 0, and the headings become 第01期 to 第10期.
    ''' </summary>
    Public WriteOnly Property SubDataTouki() As Integer
        Set(ByVal value As Integer)
            _SubDataTouki = value
        End Set
    End Property

    Private _SubDataZentei As DataTable
    Private _SubDataKanyugo As DataTable
    Private _SubDataHenreiKin As DataTable
    Private _SubDataSagaku As DataTable
    Private _SubDataHenreiRitu As DataTable
    Private _SubDataTouki As Integer

    Private _mintPageTotal As Integer
    Private _mintPageCnt As Integer
    Private _mstrDisclaimer As String
    Private _mstrDisclaimer2 As String

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' New instances are built on every header format, so each pass binds fresh subreports to
        ' the same stored tables.
        Dim sub1 As New rptZaimuKyokaSimuKakoSub
        Dim sub2 As New rptZaimuKyokaSimuKakoSub
        Dim sub3 As New rptZaimuKyokaSimuKakoSubNoHed
        Dim sub4 As New rptZaimuKyokaSimuKakoSubNoHed
        Dim sub5 As New rptZaimuKyokaSimuKakoSubRitu

        txtDisclaimer.Text = _mstrDisclaimer
        txtDisclaimer2.Text = _mstrDisclaimer2

        lblSakuseibi.Text = Date.Now.ToString("yyyy年MM月dd日")

        ' Index 0 is left empty and indexes 1 to 10 are filled by the loop, giving eleven headings
        ' for the two headed subreports.
        Dim set1 As String() = {"", "", "", "", "", "", "", "", "", "", ""}
        set1(0) = ""
        Dim touki As Integer = _SubDataTouki
        For Each i As Integer In Enumerable.Range(1, 10)
            ' A local copy of _SubDataTouki is advanced, so it must hold the period just before the first
            ' projected one. Each rerun of this event starts again from _SubDataTouki. For
            ' example, 5 gives headings 第06期 to 第15期.
            touki += 1
            ' PadLeft only pads to two characters, so periods from 100 on print with three digits.
            set1(i) = "第" + touki.ToString.PadLeft(2, "0"c) + "期"
        Next

        '表題行の色を指定
        sub1.TitleText = set1
        sub1.TitleColor = Color.Maroon    '暗い赤
        sub1.DataSource = _SubDataZentei
        Me.subRptZentei.Report = sub1

        '表題行の色を指定
        sub2.TitleText = set1
        sub2.TitleColor = Color.DarkBlue    '暗い青
        sub2.DataSource = _SubDataKanyugo
        Me.subRptKanyugo.Report = sub2

        ' These subreports are given only a data source here, with no heading text or colour.
        sub3.DataSource = _SubDataHenreiKin
        Me.subRptHenreikin.Report = sub3

        sub4.DataSource = _SubDataSagaku
        Me.subRptSagaku.Report = sub4

        sub5.DataSource = _SubDataHenreiRitu
        Me.subRptHenreiRitu.Report = sub5


    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' For example, PageCnt 2 and PageTotal 5 give "2/5", and unset values show as 0.
        txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString

    End Sub

End Class
