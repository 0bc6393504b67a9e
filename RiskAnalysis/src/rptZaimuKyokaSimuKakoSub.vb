' Fills in a report section's header and colors its detail rows. The two write-only properties
' store a title-text array and a color. The header handler copies the texts into txtTitle and
' txtKi1 to txtKi10 and paints them all with that color. Each detail row then picks one background
' from its text fields and from txtTitle.BackColor, so both properties must be set before the
' header is formatted.
Partial Public Class rptZaimuKyokaSimuKakoSub

    ''' <summary>タイトルテキストの配列</summary>
    ''' <History>
    '''  2012/12/18  新規作成
    ''' </History>
    Private _TitleText() As String

    ''' <summary>タイトルカラー</summary>
    ''' <History>
    '''  2012/12/18  新規作成
    ''' </History>
    Private _TitleColor As Color

    ''' <summary>
    ''' Needs at least 11 entries: index 0 goes to txtTitle and indexes 1 to 10 go to txtKi1 to
    ''' txtKi10.
    ''' </summary>
    Public WriteOnly Property TitleText() As String()
        Set(ByVal value As String())
            _TitleText = value
        End Set
    End Property

    Public WriteOnly Property TitleColor() As Color
        Set(ByVal value As Color)
            _TitleColor = value
        End Set
    End Property

    ''' <summary>
    ''' フォーマットイベント
    ''' </summary>
    ''' <History>
    '''  2012/12/18  新規作成
    ''' </History>
    Private Sub GroupHeader1_Format(sender As Object, e As System.EventArgs) Handles GroupHeader1.Format
        ' The indexes are read directly, so an array with fewer than 11 entries, or one never set,
        ' throws here.
        txtTitle.Text = _TitleText(0)
        txtKi1.Text = _TitleText(1)
        txtKi2.Text = _TitleText(2)
        txtKi3.Text = _TitleText(3)
        txtKi4.Text = _TitleText(4)
        txtKi5.Text = _TitleText(5)
        txtKi6.Text = _TitleText(6)
        txtKi7.Text = _TitleText(7)
        txtKi8.Text = _TitleText(8)
        txtKi9.Text = _TitleText(9)
        txtKi10.Text = _TitleText(10)

        ' Detail_Format later compares txtTitle.BackColor with Color.DarkBlue, so this color also
        ' decides the row highlight.
        txtTitle.BackColor = _TitleColor
        txtKi1.BackColor = _TitleColor
        txtKi2.BackColor = _TitleColor
        txtKi3.BackColor = _TitleColor
        txtKi4.BackColor = _TitleColor
        txtKi5.BackColor = _TitleColor
        txtKi6.BackColor = _TitleColor
        txtKi7.BackColor = _TitleColor
        txtKi8.BackColor = _TitleColor
        txtKi9.BackColor = _TitleColor
        txtKi10.BackColor = _TitleColor
    End Sub

    ''' <summary>
    ''' フォーマットイベント
    ''' </summary>
    ''' <History>
    '''  2012/12/20  新規作成
    ''' </History>
    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format

        ' This is an exact string match. For example, code "2" with unique code "123" gives
        ' LightSkyBlue under a DarkBlue title and Orange under any other title color. Unique code
        ' "999", or a code such as "02", gives Transparent.
        Select Case txtKmkRefKbnCd.Text
            Case Is = "2" ''摘要項目(前期末以外)
                'ユニークコードが999でない項目の場合は、塗りつぶす
                If (txtZaiUniqueKmkCd.Text.Equals("999") = False) Then
                    ''タイトルの色が濃い青の場合
                    If (txtTitle.BackColor = Color.DarkBlue) Then
                        txtKmkNm.BackColor = Color.LightSkyBlue
                    Else
                        txtKmkNm.BackColor = Color.Orange
                    End If
                Else
                    txtKmkNm.BackColor = Color.Transparent
                End If
            Case Else ''それ以外
                txtKmkNm.BackColor = Color.Transparent
        End Select

        ' These lines copy the color chosen above, so the whole row shares one band. They must
        ' stay after the Select.
        txtKingaku1.BackColor = txtKmkNm.BackColor
        txtKingaku2.BackColor = txtKmkNm.BackColor
        txtKingaku3.BackColor = txtKmkNm.BackColor
        txtKingaku4.BackColor = txtKmkNm.BackColor
        txtKingaku5.BackColor = txtKmkNm.BackColor
        txtKingaku6.BackColor = txtKmkNm.BackColor
        txtKingaku7.BackColor = txtKmkNm.BackColor
        txtKingaku8.BackColor = txtKmkNm.BackColor
        txtKingaku9.BackColor = txtKmkNm.BackColor
        txtKingaku10.BackColor = txtKmkNm.BackColor
    End Sub

End Class
