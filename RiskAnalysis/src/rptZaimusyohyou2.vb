' Renders a report whose page header shows today's date, a disclaimer and a PL sub-report over
' tables the caller supplies through the write-only properties, which must be set before the
' report runs. The footer prints page numbers from those properties rather than counting them
' itself.
Partial Public Class rptZaimusyohyou2
    '2016.12.01　出力しない画面考慮対応　追加  START
    Private _dtZaimuData As dstRptZaimusyohyou.ZAIMUSYOHYOU2DataTable
    ''' <summary>
    ''' Only stored here; each header format hands it to the sub-report as its data source.
    ''' </summary>
    Public WriteOnly Property ZaimuData() As dstRptZaimusyohyou.ZAIMUSYOHYOU2DataTable
        Set(value As dstRptZaimusyohyou.ZAIMUSYOHYOU2DataTable)
            _dtZaimuData = value
        End Set
    End Property


    Private _dtDispKiData As dstRptZaimusyohyou.DISPKIDataTable
    Public WriteOnly Property DispKiData() As dstRptZaimusyohyou.DISPKIDataTable
        Set(ByVal value As dstRptZaimusyohyou.DISPKIDataTable)
            _dtDispKiData = value
        End Set
    End Property

    Private _mintPageTotal As Integer
    ''' <summary>
    ''' The footer shows PageCnt/PageTotal exactly as given, so 2 and 5 print "2/5"; unset values
    ''' print 0.
    ''' </summary>
    Public WriteOnly Property PageTotal() As Integer
        Set(value As Integer)
            _mintPageTotal = value
        End Set
    End Property
    Private _mintPageCnt As Integer
    Public WriteOnly Property PageCnt() As Integer
        Set(value As Integer)
            _mintPageCnt = value
        End Set
    End Property
    '2016.12.01　出力しない画面考慮対応　追加  END

    '2020.01.22 ADD Start
    Private _mstrDisclaimer As String
    Public WriteOnly Property Disclaimer() As String
        Set(value As String)
            _mstrDisclaimer = value
        End Set
    End Property
    '2020.01.22 ADD End

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")

        'PLのサブレポート割当
        Dim sb As New rptZaimusyohyou2Sub
        ' A new sub-report is built on every header format, so each page gets its own instance
        ' over the same tables.
        sb.DataSource = _dtZaimuData
        sb.DispKiData = _dtDispKiData
        'PLのサブレポートバインド
        subRptPL.Report = sb
        '2020.01.22 ADD Start
        txtDisclaimer.Text = _mstrDisclaimer
        '2020.01.22 ADD End

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        '2016.12.01　出力しない画面考慮対応　追加  START
        txtPage.Text = _mintPageCnt.ToString() & "/" & _mintPageTotal.ToString()
        '2016.12.01　出力しない画面考慮対応　追加  END
    End Sub

End Class
