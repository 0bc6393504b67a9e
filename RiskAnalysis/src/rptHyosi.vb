' Fills the report's page header each time it is formatted, using values the caller sets
' beforehand through the write-only properties plus the first row of the data source. The page
' numbers are displayed as given and are not computed here.
Partial Public Class rptHyosi
    Private _mstrKomonsakiNm As String = String.Empty
    Public WriteOnly Property KomonsakiNm() As String
        Set(ByVal Value As String)
            _mstrKomonsakiNm = Value
        End Set
    End Property
    Private _mstrMokuji As String
    Public WriteOnly Property Mokuji() As String
        Set(ByVal Value As String)
            _mstrMokuji = Value
        End Set
    End Property
    Private _mintPageTotal As Integer
    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal Value As Integer)
            _mintPageTotal = Value
        End Set
    End Property
    Private _mintPageCnt As Integer
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal Value As Integer)
            _mintPageCnt = Value
        End Set
    End Property

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        lblSakuseibi.Text = Date.Now.ToString("yyyy年MM月dd日")
        ' ChrW(&H3000) is the full-width ideographic space placed between the client name and the
        ' honorific.
        txtKomonsaki.Text = _mstrKomonsakiNm & ChrW(&H3000) & "御中"
        txtMokuji.Text = String.Empty
        ' A null, empty or whitespace-only contents string leaves the box blank, with no heading.
        If Not String.IsNullOrWhiteSpace(_mstrMokuji) Then
            txtMokuji.Text = "目次" & ControlChars.CrLf
            txtMokuji.Text += _mstrMokuji
        End If
        txtTelNo.Text = String.Empty
        ' The data source must be this table type and hold at least one row, since only row 0 is
        ' read.
        With DirectCast(DataSource, dstRptHyoshi.TDJIMUSHODataTable)
            If Not String.IsNullOrWhiteSpace(.Item(0).TelNoNmm) Then
                txtTelNo.Text = "TEL：" & .Item(0).TelNoNmm
            End If
        End With
        ' For example, PageCnt 2 and PageTotal 5 display "2/5".
        txtPage.Text = _mintPageCnt.ToString() & "/" & _mintPageTotal.ToString()
    End Sub

End Class
