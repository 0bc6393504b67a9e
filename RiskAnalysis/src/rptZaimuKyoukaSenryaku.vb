' Fills the report's detail, header and footer as each section formats, using values the caller
' pushes in through write-only properties; PageCnt, PageTotal and Disclaimer must be set before
' the report formats, otherwise the footer shows 0/0 and the disclaimer box gets no text.
Partial Public Class rptZaimuKyoukaSenryaku

    ''' <summary>総ページ数</summary>
    Private _mintPageTotal As Integer

    ''' <summary>総ページ数</summary>
    WriteOnly Property PageTotal() As Integer
        Set(ByVal value As Integer)
            _mintPageTotal = value
        End Set
    End Property


    ''' <summary>現在ページ番号</summary>
    Private _mintPageCnt As Integer
    WriteOnly Property PageCnt() As Integer
        Set(ByVal value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    ''' <summary>ディスクレーマー</summary>
    Private _mstrDisclaimer As String
    WriteOnly Property Disclaimer() As String
        Set(ByVal value As String)
            _mstrDisclaimer = value
        End Set
    End Property

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If Me.lblYokinZokaBiko.Text.Trim() <> "" Then
            ' Trims a non-blank remark and wraps it in full-width parentheses, e.g. " abc "
            ' becomes （abc）; a blank remark stays as it is.
            Me.lblYokinZokaBiko.Text = "（" & Me.lblYokinZokaBiko.Text.Trim() & "）"
        End If

        Me.txtDisclaimer.Text = _mstrDisclaimer

    End Sub

    ''' <summary>
    ''' Shows the page as current/total, e.g. PageCnt 2 and PageTotal 5 give 2/5.
    ''' </summary>
    Private Sub PageFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' ページ番号設定

        Me.txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString

    End Sub

    '「作成日」ラベルの表示後処理
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Takes the date from the clock each time the header formats, with a zero-padded month and
        ' day.
        Me.lblSakuseibi.Text = Date.Now.ToString("yyyy年MM月dd日")
    End Sub
End Class
