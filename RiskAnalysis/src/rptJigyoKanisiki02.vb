' Fills in the text of a report's page header, page footer and detail section as those sections
' are formatted, using values the caller supplies through write-only properties before the report
' runs. The header gets the disclaimer and the creation date, the footer gets a page counter, and
' the detail hides two monthly figures according to two selection flags.
Partial Public Class rptJigyoKanisiki02

    Private _mintPageTotal As Integer
    Public WriteOnly Property PageTotal() As Integer
        Set(ByVal value As Integer)
            _mintPageTotal = value
        End Set
    End Property

    Private _mintPageCnt As Integer
    Public WriteOnly Property PageCnt() As Integer
        Set(ByVal value As Integer)
            _mintPageCnt = value
        End Set
    End Property

    Private _mstrDisclaimer As String
    Public WriteOnly Property Disclaimer() As String
        Set(ByVal value As String)
            _mstrDisclaimer = value
        End Set
    End Property

    ''' <summary>
    ''' Left unset, this stays 0, so the detail section shows the dash.
    ''' </summary>
    Private _mintShibo1Sel As Integer
    Public WriteOnly Property Shibo1Sel() As Integer
        Set(ByVal value As Integer)
            _mintShibo1Sel = value
        End Set
    End Property

    Private _mintShibo2Sel As Integer
    Public WriteOnly Property Shibo2Sel() As Integer
        Set(ByVal value As Integer)
            _mintShibo2Sel = value
        End Set
    End Property

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
        ' With PageCnt 3 and PageTotal 10, this shows "3/10".
        Me.txtPage.Text = _mintPageCnt.ToString & "/" & _mintPageTotal.ToString
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        Me.txtDisclaimer.Text = _mstrDisclaimer

        ' The date is read each time a header is formatted, not once per report.
        Me.lblSakuseibi.Text = DateTime.Now.ToString("yyyy年MM月dd日")

    End Sub

    ''' <summary>
    ''' Any nonzero flag leaves the field's existing value untouched.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        '死亡退職金弔慰金を選択しなかった場合、数値を表示する代わりに"－"を表示
        If _mintShibo1Sel = 0 Then Me.txtLastHoshuTsukigaku_Shibo1_So.Text = "－"

        '業務外死亡死亡退職金を選択しなかった場合、数値を表示する代わりに"－"を表示
        If _mintShibo2Sel = 0 Then Me.txtLastHoshuTsukigaku_Shibo2_So.Text = "－"

    End Sub

End Class
