' Fills in report text while sections format: each detail row turns a numeric ID into a multi-line
' name for one of five profit baselines and wraps bound period counts into "past N periods"
' captions. The header stamps today's date, the footer a page counter and a group footer a
' disclaimer. Page numbers and disclaimer come only from the write-only properties, so the caller
' must set them before the report runs.
Partial Public Class rptZaimukyokaSimuKani

    Private _mintPageTotal As Integer
    Private _mintPageCnt As Integer
    Private _mstrDisclaimer As String

    '基準値の名称
    Private Const mcstrEigyoRieki As String = "①" & vbCrLf & "営業利益"
    Private Const mcstrKeijoRieki As String = "②" & vbCrLf & "経常利益"
    Private Const mcstrZeiMaeJunRieki As String = "③" & vbCrLf & "税引前" & vbCrLf & "当期純利益"
    Private Const mcstrHojinZeiTou As String = "④" & vbCrLf & "法人税、住民税" & vbCrLf & "及び事業税"
    Private Const mcstrToukiJunRieki As String = "⑤" & vbCrLf & "当期純利益"

    Private Const mcstrShiyouNensuFront As String = "過去 "
    Private Const mcstrMaxShiyouNensuRear As String = " 期の最高"
    Private Const mcstrAveShiyouNensuRear As String = " 期の平均"
    Private Const mcstrMinShiyouNensuRear As String = " 期の最低"


    Public WriteOnly Property PageTotal As Integer
        Set(value As Integer)
            _mintPageTotal = value
        End Set
    End Property

    Public WriteOnly Property PageCnt As Integer
        Set(value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    Public WriteOnly Property Disclaimer As String
        Set(value As String)
            _mstrDisclaimer = value
        End Set
    End Property

    'IDによる基準値の設定
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' IDs other than "1" to "5" match no Case, leaving txtKijunNm with whatever text it
        ' already had.
        Select Case Me.txtId.Text
            Case "1"
                Me.txtKijunNm.Text = mcstrEigyoRieki
            Case "2"
                Me.txtKijunNm.Text = mcstrKeijoRieki
            Case "3"
                Me.txtKijunNm.Text = mcstrZeiMaeJunRieki
            Case "4"
                Me.txtKijunNm.Text = mcstrHojinZeiTou
            Case "5"
                Me.txtKijunNm.Text = mcstrToukiJunRieki
        End Select

        'データフィールドから取得した値に"過去~期の最高・平均・最低"を追加する
        Me.txtKijunCaptionMax.Text = (mcstrShiyouNensuFront & Me.txtKijunCaptionMax.Text & mcstrMaxShiyouNensuRear)
        Me.txtKijunCaptionAve.Text = (mcstrShiyouNensuFront & Me.txtKijunCaptionAve.Text & mcstrAveShiyouNensuRear)
        Me.txtKijunCaptionMin.Text = (mcstrShiyouNensuFront & Me.txtKijunCaptionMin.Text & mcstrMinShiyouNensuRear)
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The date is read each time a page header formats, not once per report.
        Me.lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")
    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' PageCnt 2 and PageTotal 5 give "2/5"; if neither is set, both stay 0 and print "0/0".
        Me.txtPage.Text = (_mintPageCnt.ToString & "/" & _mintPageTotal.ToString)
    End Sub

    Private Sub GFZaiKyouka_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GFZaiKyouka.Format
        Me.txtDisclaimer.Text = _mstrDisclaimer
    End Sub
End Class
