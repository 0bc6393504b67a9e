Partial Public Class rptRiyouShomei

    ''' <summary>
    ''' Starts as String.Empty, so the name field prints blank when TantoshaName is never set.
    ''' </summary>
    Private _mstrTantoshaName As String = String.Empty
    ''' <summary>
    ''' 募集人名（frmBoshuuninName で入力された名前）
    ''' </summary>
    Public WriteOnly Property TantoshaName() As String
        Set(ByVal Value As String)
            _mstrTantoshaName = Value
        End Set
    End Property

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        lblSakuseibi.Text = Date.Now.ToString("yyyy年MM月dd日")
    End Sub

    ''' <summary>
    ''' Each detail record copies the one stored name, so every row shows the same value.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        txtTantoshaName.Text = _mstrTantoshaName
    End Sub

End Class
