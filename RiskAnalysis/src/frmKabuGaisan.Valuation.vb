' Builds and displays a share valuation from amounts entered on the form, and saves it as one
' data-table row. The ValueChanged handlers recompute two derived inputs as the user types: the
' ownership ratio, from share counts, and a computed gain, from land and other value pairs. Each
' handler then calls SetExclusive and marks fpParams.blnChangedValue, except while the form is
' initializing or closing. SetKabuGaisanData reads those inputs and writes two result sets: the
' first from numSisan minus numHusai alone, the second with the selected gain added. The two back
' buttons reload the screen through SetJisyaKabu, and the mouse handlers swap the button images.
Imports RiskAnalysis.dstKabuGaisan

Partial Public Class frmKabuGaisan
    Inherits frmBaseForm

#Region "定数"


#End Region

#Region "列挙体"
    Public Enum GridRowZmBS
        SisanKei = 12
        FusaiKei = 20
        SihonKin = 21
    End Enum
#End Region

#Region "プライベート変数"
    '----2015/08/05----------Start
    '----2015/08/05----------End

#End Region

#Region "コントロール"
#End Region

    ' データセットへの書き込み
    Private Sub SetKabuGaisanData(ByRef vdtKabuGaisan As JISYAKABUGAISANHYOUKADataTable, _
                                  ByVal vstrRenkeiEditKbn As String)
        Dim drNew As JISYAKABUGAISANHYOUKARow
        Dim decJikaGaisan As Decimal

        Dim blnHakkouKabusiki As Boolean?
        Dim blnHoyuKabusiki As Boolean?
        Dim blnKabusiki As Boolean?

        ' The row is not part of the table until Rows.Add at the end, so an exception before that
        ' point leaves the table unchanged.
        drNew = vdtKabuGaisan.NewJISYAKABUGAISANHYOUKARow

        With drNew
            .LicenseNo = fpParams.strLicenseNo
            .BunsekiRenban = fpParams.decBunsekiRenban
            .RenkeiEditKbnCd = vstrRenkeiEditKbn
            ' Money inputs are converted with the unit code fpParams.strKinGakuTaniCd. Share
            ' counts and percentages are stored as entered.
            .Sisan = ChgYenTaniKingaku(numSisan.Value, fpParams.strKinGakuTaniCd)
            .Husai = ChgYenTaniKingaku(numHusai.Value, fpParams.strKinGakuTaniCd)
            .Sihon = ChgYenTaniKingaku(numSihon.Value, fpParams.strKinGakuTaniCd)
            .HakkouKabusiki = numHakkouKabusiki.Value
            .HoyuKabusiki = numHoyuKabusiki.Value
            .HoyuKabusikiWariai1 = numHoyuKabusikiWariai1.Value
            .HoyuKabusikiWariai2 = numHoyuKabusikiWariai2.Value
            ' 発行済株式数または所有株式数が0の場合、所有株式割合2を採用
            blnHakkouKabusiki = (numHakkouKabusiki.Value = 0)
            blnHoyuKabusiki = (numHoyuKabusiki.Value = 0)
            ' A zero count forces numHoyuKabusikiWariai1 to 0 in the ratio handler, so the entered
            ' ratio 2 is used instead. For example, 1,000 issued and 0 held selects ratio 2.
            blnKabusiki = (blnHakkouKabusiki Or blnHoyuKabusiki)
            If blnKabusiki Then
                .ResultHoyuKabusikiWariai = .HoyuKabusikiWariai2
            Else
                .ResultHoyuKabusikiWariai = .HoyuKabusikiWariai1
            End If
            .TotiBoka = ChgYenTaniKingaku(numTotiBoka.Value, fpParams.strKinGakuTaniCd)
            .TotiJika = ChgYenTaniKingaku(numTotiJika.Value, fpParams.strKinGakuTaniCd)
            .EtcBoka = ChgYenTaniKingaku(numEtcBoka.Value, fpParams.strKinGakuTaniCd)
            .EtcJika = ChgYenTaniKingaku(numEtcJika.Value, fpParams.strKinGakuTaniCd)
            .Hukumieki1 = ChgYenTaniKingaku(numHukumieki1.Value, fpParams.strKinGakuTaniCd)
            .Hukumieki2 = ChgYenTaniKingaku(numHukumieki2.Value, fpParams.strKinGakuTaniCd)
            ' A nonzero manual gain overrides the computed one. Because zero means "not entered",
            ' the result cannot be overridden to exactly zero.
            If .Hukumieki2 = 0 Then
                .ResultHukumieki = .Hukumieki1
            Else
                .ResultHukumieki = .Hukumieki2
            End If
            .Houjinzei1 = numHoujinzei1.Value
            ' 結果欄
            If .ResultHukumieki < 0 Then
                .Houjinzei2 = 0
                .ResultHoujinzeiHukumieki = .ResultHukumieki
            Else
                .Houjinzei2 = MathFloor(.ResultHukumieki * (numHoujinzei1.Value / 100), 0)
                .ResultHoujinzeiHukumieki = .ResultHukumieki - .Houjinzei2
            End If
            decJikaGaisan = ChgYenTaniKingaku(numSisan.Value - numHusai.Value, fpParams.strKinGakuTaniCd)
            .ResultJikaGaisan1 = decJikaGaisan
            ' The zero check avoids a Decimal DivideByZeroException. The ratio is floored to two
            ' places, so 50,000,000 / 10,000,000 gives 5.00.
            If numSihon.Value = 0 Then
                .ResultJika1 = 0
            Else
                .ResultJika1 = MathFloor(decJikaGaisan / ChgYenTaniKingaku(numSihon.Value, fpParams.strKinGakuTaniCd), 2)
            End If
            If numHakkouKabusiki.Value = 0 Then
                .ResultKabu1 = 0
            Else
                ' The amount is divided by the raw share count and floored to a whole number:
                ' 50,000,000 / 1,000 gives 50,000.
                .ResultKabu1 = MathFloor(decJikaGaisan / numHakkouKabusiki.Value, 0)
            End If
            ' 50,000,000 at a ratio of 40 gives 20,000,000.
            .ResultKabuHyouka1 = MathFloor(decJikaGaisan * (.ResultHoyuKabusikiWariai / 100), 0)
            ' A negative gain has zero tax, so ResultHoujinzeiHukumieki equals ResultHukumieki in
            ' that case, and both branches add the same value.
            If .ResultHukumieki < 0 Then
                decJikaGaisan = decJikaGaisan + .ResultHukumieki
            Else
                decJikaGaisan = decJikaGaisan + .ResultHoujinzeiHukumieki
            End If
            ' decJikaGaisan now holds the gain-adjusted amount, and results 2 repeat the results 1
            ' formulas on it.
            .ResultJikaGaisan2 = decJikaGaisan
            If numSihon.Value = 0 Then
                .ResultJika2 = 0
            Else
                .ResultJika2 = MathFloor(decJikaGaisan / ChgYenTaniKingaku(numSihon.Value, fpParams.strKinGakuTaniCd), 2)
            End If
            If numHakkouKabusiki.Value = 0 Then
                .ResultKabu2 = 0
            Else
                .ResultKabu2 = MathFloor(decJikaGaisan / numHakkouKabusiki.Value, 0)
            End If
            .ResultKabuHyouka2 = MathFloor(decJikaGaisan * (.ResultHoyuKabusikiWariai / 100), 0)
        End With

        vdtKabuGaisan.Rows.Add(drNew)

    End Sub

    ''' <summary>
    ''' 株式の所有比率を計算する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub numHoyuKabusikiWariai_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles numHakkouKabusiki.ValueChanged, numHoyuKabusiki.ValueChanged

        Try
            ' A zero issued count gives a ratio of 0 rather than dividing. Otherwise the ratio is
            ' held / issued × 100 floored to one decimal, so 250 of 1,000 gives 25.0.
            If numHakkouKabusiki.Value = 0 Then
                numHoyuKabusikiWariai1.Value = AdjustToMaxMin(0, 3, 1)
            Else
                numHoyuKabusikiWariai1.Value = _
                    AdjustToMaxMin(MathFloor(numHoyuKabusiki.Value / numHakkouKabusiki.Value * 100, 1), mintKeta, 1)
            End If

            '' 計算結果中に、スーパークラスの「排他」の処理を呼ぶ
            SetExclusive()

            ' SetExclusive still runs during initialization or closing; only the changed flag is
            ' skipped, so programmatic loads do not count as edits.
            If mblnInitialize Or mblnFormClose Then
                Exit Sub
            End If
            fpParams.blnChangedValue = True

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

    Private Sub numTotiBoka_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles numTotiJika.ValueChanged, numTotiBoka.ValueChanged, numEtcJika.ValueChanged, numEtcBoka.ValueChanged

        Try

            ' The computed gain is (land current − land book) + (other current − other book),
            ' using unconverted values, and it can be negative. For example, 8,000 − 5,000 +
            ' (2,000 − 3,000) gives 2,000.
            numHukumieki1.Value = AdjustToMaxMin(MathFloor((numTotiJika.Value - numTotiBoka.Value) + _
                                                           (numEtcJika.Value - numEtcBoka.Value), 0), mintKeta, 0)

            '' 計算結果中に、スーパークラスの「排他」の処理を呼ぶ

            SetExclusive()

            If mblnInitialize Or mblnFormClose Then
                Exit Sub
            End If
            fpParams.blnChangedValue = True

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub


    ' 「資産計」の画面に戻るボタンをクリック 2008/02/05
    ' 画面項目の初期化
    '------------------------------------------------------------------------------------------------------
    Private Sub btnBackToJyunsisanInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToJyunsisanInit.Click
        Try
            ' On reload failure the form records a load error and closes; Exit Sub keeps
            ' Set_ChengedColor_Panel from running on a closing form.
            If Not SetJisyaKabu("1", True, False) Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If
            Set_ChengedColor_Panel()
        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub
    ' 「不足含み益の」の画面に戻るボタンをクリック 2008/02/05
    ' 画面項目の初期化
    '------------------------------------------------------------------------------------------------------
    Private Sub btnBackToHukumiekiInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToHukumiekiInit.Click
        Try
            ' Same reload as the other back button, but with the two flags swapped.
            If Not SetJisyaKabu("1", False, True) Then
                mblnIsLoadError = True
                Me.Close()
                Exit Sub
            End If
            Set_ChengedColor_Panel()
        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try
    End Sub

    Private Sub setToolTip()
        'ToolTip文字
        Dim strToolTip1 As String = "【参考】国税庁HPより、路線価が取得できます。"
        Dim strToolTip2 As String = "有価証券、建物など、「土地」以外の資産をまとめてご入力ください。"
        ' Errors are rethrown, so the caller's handler reports them.
        Try
            With ToolTip1
                .SetToolTip(Me.numTotiBoka, strToolTip1)
                .SetToolTip(Me.numTotiJika, strToolTip1)
                .SetToolTip(Me.numEtcBoka, strToolTip2)
                .SetToolTip(Me.numEtcJika, strToolTip2)
            End With
        Catch exExcept As Exception
            Throw exExcept
        End Try

    End Sub

    ''' <summary>
    ''' A manual gain entry runs exclusive handling and sets the changed flag.
    ''' </summary>
    Private Sub numHukumieki2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numHukumieki2.ValueChanged
        ' The value itself is read only when SetKabuGaisanData builds the row, where a nonzero
        ' entry replaces the computed gain.
        SetExclusive()

        If mblnInitialize Or mblnFormClose Then
            Exit Sub
        End If
        fpParams.blnChangedValue = True

    End Sub

    ''' <summary>
    ''' Sets all three buttons to the "off" image, the same state MouseLeave restores.
    ''' </summary>
    Private Sub SetButtonImage()
        btnSave.BackgroundImage = My.Resources.Resources.button_1_off
        btnBackToJyunsisanInit.BackgroundImage = My.Resources.Resources.button_1_off
        btnBackToHukumiekiInit.BackgroundImage = My.Resources.Resources.button_1_off
    End Sub

    Private Sub Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave, btnBackToJyunsisanInit.MouseLeave, btnBackToHukumiekiInit.MouseLeave

        Try

            ' sender is typed Object, so the BackgroundImage assignment is resolved late-bound at
            ' run time.
            sender.BackgroundImage = My.Resources.Resources.button_1_off

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

    Private Sub Button_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove, btnBackToJyunsisanInit.MouseMove, btnBackToHukumiekiInit.MouseMove

        Try

            ' This runs on every mouse move over the button, not just on entry, and reassigns the
            ' same "on" image each time.
            sender.BackgroundImage = My.Resources.Resources.button_1_on

        Catch exExcept As Exception
            ShowExErrorMsg(exExcept)
        End Try

    End Sub

End Class
