' Shows one set of records on read-only labels when the form first appears, and forwards a single
' button click to the hosting main form. On Shown, colours and the button image are applied first,
' then SetKomInfo fetches four tables through basSimulationTop02 using fpParams.strLicenseNo,
' fpParams.decBunsekiRenban and "1". If any fetch returns Nothing, the form closes. Mouse move and
' leave swap the button's on and off images.
Imports GrapeCity.Win.Editors


Public Class frmSimulationTop01

#Region "画面イベント"
    Private Sub frmSimulationTop01_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Call SetColors()
        Call SetButtonImage()

        ' SetKomInfo returns False only when a fetch yields Nothing; the form then closes before
        ' the button is focused.
        If SetKomInfo() = False Then
            Me.Close()
            Exit Sub
        End If

        cmdFunction11.Focus()
    End Sub


    Private Sub cmdFunction11_Click(sender As Object, e As EventArgs) Handles cmdFunction11.Click
        ' The form must be hosted inside frmAnalysisMain: CType throws if ParentForm is another
        ' type, and a Nothing parent makes the next call fail.
        Dim parentForm As frmAnalysisMain = CType(Me.ParentForm, frmAnalysisMain)
        parentForm.M1Item1_Click(sender, e)
    End Sub
#End Region

#Region "表示制御処理"
    ''' <summary>
    ''' 顧問先情報表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetKomInfo() As Boolean
        ' These empty tables are replaced by the Select results below.
        Dim tdRenkeiKomonSaki As New dstSimulationTop02.TDRENKEIKOMONSAKIDataTable
        Dim tdRenkeiDaihyosya As New dstSimulationTop02.TDRENKEIDAIHYOSYADataTable
        Dim tdRenkeiHoujin As New dstSimulationTop02.TDRENKEIHOUJINDataTable
        Dim tdRenkeiZenteiJoken As New dstSimulationTop02.TDRENKEIZENTEIJOKENDataTable

        '画面初期表示
        lblKomonsakiNml.Text = String.Empty
        ' Clearing comes first so that an early True return leaves blank labels rather than stale
        ' text.
        lblAddr.Text = String.Empty
        lblDaihyosyaNml.Text = String.Empty
        lblKaikeiKikan.Text = String.Empty
        lblCalcKijyunYmd.Text = String.Empty


        '顧問先情報取得
        tdRenkeiKomonSaki = basSimulationTop02.Select_tdRenkeiKomonSaki(fpParams.strLicenseNo, fpParams.decBunsekiRenban _
                                                                                , "1")
        ' Nothing is treated as a failed fetch. All four tables are checked before any label is
        ' filled, so a failure leaves every label blank.
        If tdRenkeiKomonSaki Is Nothing Then
            Return False
        End If

        tdRenkeiDaihyosya = basSimulationTop02.Select_tdRenkeiDaihyosya(fpParams.strLicenseNo, fpParams.decBunsekiRenban _
                                                                                , "1")
        If tdRenkeiDaihyosya Is Nothing Then
            Return False
        End If
        tdRenkeiHoujin = basSimulationTop02.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban _
                                                                                , "1")
        If tdRenkeiHoujin Is Nothing Then
            Return False
        End If
        tdRenkeiZenteiJoken = basSimulationTop02.Select_tdRenkeiZenteiJoken(fpParams.strLicenseNo, fpParams.decBunsekiRenban _
                                                                                , "1")
        If tdRenkeiZenteiJoken Is Nothing Then
            Return False
        End If

        'データが存在しない場合は、処理終了
        If Not tdRenkeiKomonSaki.Rows.Count > 0 Then
            Return True
        End If

        ' Only the first row of each table is shown.
        lblKomonsakiNml.Text = tdRenkeiKomonSaki(0).KomonsakiNml

        If Not String.IsNullOrEmpty(tdRenkeiKomonSaki(0).PostCdNms) Then
            lblAddr.Text = "〒" & tdRenkeiKomonSaki(0).PostCdNms & "　"
        End If
        If Not String.IsNullOrEmpty(tdRenkeiKomonSaki(0).Addr1Memo) Then
            lblAddr.Text = lblAddr.Text & tdRenkeiKomonSaki(0).Addr1Memo & "　"
        End If
        If Not String.IsNullOrEmpty(tdRenkeiKomonSaki(0).Addr2Memo) Then
            lblAddr.Text = lblAddr.Text & tdRenkeiKomonSaki(0).Addr2Memo
        End If

        If tdRenkeiDaihyosya.Rows.Count > 0 Then
            lblDaihyosyaNml.Text = tdRenkeiDaihyosya(0).DaihyosyaNml
            If Not String.IsNullOrEmpty(tdRenkeiDaihyosya(0).YakuSyokuNml) Then
                lblDaihyosyaNml.Text = lblDaihyosyaNml.Text & "　　" & tdRenkeiDaihyosya(0).YakuSyokuNml
            End If
        End If

        If tdRenkeiHoujin.Rows.Count > 0 Then
            If Not String.IsNullOrEmpty(tdRenkeiHoujin(0).KiSuu) Then
                lblKaikeiKikan.Text = tdRenkeiHoujin(0).KiSuu & "期　"
            End If
            If Not String.IsNullOrEmpty(tdRenkeiHoujin(0).KessanYmdStart) _
                    Or Not String.IsNullOrEmpty(tdRenkeiHoujin(0).KessanYmdEnd) Then
                If Not String.IsNullOrEmpty(tdRenkeiHoujin(0).KessanYmdStart) Then
                    ' CDate converts the stored string and throws if the text is not a date.
                    lblKaikeiKikan.Text = lblKaikeiKikan.Text & CDate(tdRenkeiHoujin(0).KessanYmdStart).ToString("yyyy年MM月dd日")
                End If
                lblKaikeiKikan.Text = lblKaikeiKikan.Text & "　~　"
                If Not String.IsNullOrEmpty(tdRenkeiHoujin(0).KessanYmdEnd) Then
                    lblKaikeiKikan.Text = lblKaikeiKikan.Text & CDate(tdRenkeiHoujin(0).KessanYmdEnd).ToString("yyyy年MM月dd日")
                End If
            End If

        End If

        If tdRenkeiZenteiJoken.Rows.Count > 0 Then
            ' Unlike the fields above, CalcKijyunYmd has no empty check before CDate.
            lblCalcKijyunYmd.Text = CDate(tdRenkeiZenteiJoken(0).CalcKijyunYmd).ToString("yyyy年MM月dd日")
        End If

        Return True
    End Function
#End Region

#Region "画面制御処理"
    ''' <summary>
    ''' 色設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetColors()
        ' SetLabelColor runs on the whole form first; the lines after it override the header and
        ' the data labels.
        Call SetLabelColor(Me)
        lblSetteiGH.BackColor = SetSectionColor01()
        lblKomonsakiNml.BackColor = SetInpAreaBackColor()
        lblAddr.BackColor = SetInpAreaBackColor()
        lblDaihyosyaNml.BackColor = SetInpAreaBackColor()
        lblKaikeiKikan.BackColor = SetInpAreaBackColor()
        lblCalcKijyunYmd.BackColor = SetInpAreaBackColor()

    End Sub

    ''' <summary>
    ''' ボタン画像設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonImage()
        cmdFunction11.BackgroundImage = My.Resources.Resources.button_1_off
    End Sub

    Private Sub Button_MouseLeave(sender As Object, e As EventArgs) Handles cmdFunction11.MouseLeave
        Try
            ' sender is typed as Object, so BackgroundImage is resolved at run time. Any exception
            ' is reported through ShowExErrorMsg.
            sender.BackgroundImage = My.Resources.Resources.button_1_off
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub Button_MouseMove(sender As Object, e As MouseEventArgs) Handles cmdFunction11.MouseMove
        Try
            ' MouseMove fires repeatedly while the pointer is over the button, so the on image is
            ' reassigned on every movement.
            sender.BackgroundImage = My.Resources.Resources.button_1_on
        Catch ex As Exception
            Call ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region

End Class
