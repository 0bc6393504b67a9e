' Handles the form's load, close and key events: load stacks six panels at one spot, hides them
' and the save and navigation buttons, and clears the operation label. A load failure sets
' mblnIsLoadError, which stops the close-time save prompt. On close, changed values bring a save
' prompt, and a failed save keeps the form open.
Option Strict On
Option Explicit On

Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid
Imports CASTCommon
Imports CAstDao
Imports CAstCalc
Imports CAstBase
Partial Public Class frmKomInfo
    Inherits RiskAnalysis.frmBaseForm

#Region " プロパティ "

    ''' <summary>メニューから渡されたフラグ（１：起動直後，２：保存完了後の再表示）</summary>
    Public Property ScreenSel() As String
        Get
            Return _ScreenSel
        End Get
        Set(ByVal value As String)
            _ScreenSel = value
        End Set
    End Property
#End Region

#Region " フォームのイベント "
    ''' <summary>
    ''' フォームのロード
    ''' </summary>
    Private Sub frmKomInfo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Point is a value type, so each panel gets its own copy of (0, 50) and all six
            ' overlap; only Visible tells them apart.
            Dim optString As New Point(0, 50)

            pnlKmInfo_Kmnsk.Location = optString
            pnlKmInfo_Daihyo.Location = optString
            pnlKmInfo_Yakuin.Location = optString
            pnlKmInfo_Houjin.Location = optString
            pnlKmInfo_Zaimu.Location = optString
            pnlKmInfo_Joken.Location = optString

            pnlKmInfo_Kmnsk.Visible = False
            pnlKmInfo_Daihyo.Visible = False
            pnlKmInfo_Yakuin.Visible = False
            pnlKmInfo_Houjin.Visible = False
            pnlKmInfo_Zaimu.Visible = False
            pnlKmInfo_Joken.Visible = False

            btnSave.Visible = False
            btnPrevious.Visible = False
            btnNext.Visible = False
            lblOperation.Text = String.Empty
        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' FormClosing reads this flag to skip the save question after a failed load.
            mblnIsLoadError = True
        End Try
    End Sub

    ''' <summary>
    ''' フォームのクローズ
    ''' </summary>
    Private Sub frmKomInfo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            '変更があった場合（ロード時を除く）保存するか問い合わせる
            If (Not mblnIsLoadError AndAlso fpParams.blnChangedValue) Then
                If MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    '保存できなかったらフォームを閉じない
                    If Not PanelSave_ByVisible() Then
                        ' Exit Sub skips the reset below, so blnChangedValue stays True and the
                        ' next close asks again.
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
            ' Reached after a No answer or a successful save, so the question is not asked twice.
            fpParams.blnChangedValue = False

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub


    Private Sub frmKomInfo_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Every key press on the form is passed to nextFocusByEnter with the form itself.
            nextFocusByEnter(Me, e)

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region

End Class
