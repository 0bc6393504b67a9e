' Formats a report detail section each time its Detail.Format event fires. The handler wraps five
' period labels as "第" + number + "期". It then passes ten value text boxes one by one to
' Chg_ZaimuShihyoNumber, which rewrites blank or negative values in place. The boxes do not depend
' on each other.
Partial Public Class rptZaimuShihyoSubType10

    ' 財務指標名表示内のデータフィールド格納用定数定義
    Private Const cstrDai As String = "第"
    Private Const cstrKi As String = "期"

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォームデザイナで必要です。
        InitializeComponent()

    End Sub

    'Form は、コンポーネント一覧をクリーンアップするために、dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' 基本クラスの後処理
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ''' <summary>
    ''' Each label's current Text is wrapped in place. A label whose Text is not refilled between
    ''' Format events would gain a second "第…期".
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' 期数の前に'第'、後に'期'を付加
        Me.lbl1Ki.Text = cstrDai & Me.lbl1Ki.Text & cstrKi
        Me.lbl2Ki.Text = cstrDai & Me.lbl2Ki.Text & cstrKi
        Me.lbl3Ki.Text = cstrDai & Me.lbl3Ki.Text & cstrKi
        Me.lbl4Ki.Text = cstrDai & Me.lbl4Ki.Text & cstrKi
        Me.lbl5Ki.Text = cstrDai & Me.lbl5Ki.Text & cstrKi

        Call Chg_ZaimuShihyoNumber(Me.txtYoko1_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko1_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko2_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko2_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko3_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko3_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko4_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko4_2)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko5_1)
        Call Chg_ZaimuShihyoNumber(Me.txtYoko5_2)
    End Sub

    ''' <summary>
    ''' 画面に表示されている財務指標数値を変更
    ''' 　・"" （空白）　→　－（ハイフン）
    ''' 　・0未満数値　　　　→　▲
    ''' </summary>
    ''' <param name="ctlTextBox">必須　変更するテキストボックスコントロール
    '''</param>
    ''' <remarks></remarks>
    Private Sub Chg_ZaimuShihyoNumber(ByRef ctlTextBox As DataDynamics.ActiveReports.TextBox)

        ' A Nothing control is skipped without error.
        If ctlTextBox IsNot Nothing Then

            ' Whitespace-only text also counts as blank, so "  " becomes "-".
            If ctlTextBox.Text.Trim = "" Then

                ctlTextBox.Text = "-"

            Else

                Dim dblZaimuShihyo As Double

                ' Text that does not parse as a number is left as it is. A negative value has its
                ' minus sign replaced by "▲", so -1.5 shows as ▲1.5.
                If Double.TryParse(ctlTextBox.Text, dblZaimuShihyo) Then

                    If dblZaimuShihyo < 0 Then

                        ' Trim runs before TrimStart, so " -2" becomes "▲2" rather than keeping
                        ' the space. TrimStart removes every leading minus sign.
                        ctlTextBox.Text = "▲" & ctlTextBox.Text.Trim.TrimStart("-"c)

                    End If
                End If
            End If
        End If

    End Sub

End Class
