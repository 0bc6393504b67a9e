' Loads, recalculates and saves a multi-formula business-guarantee estimate on this form.
' SetRenkeiKingakuData fetches item amounts for two categories through CalcKmkKingaku.CalcKmkKmk
' and reads one analysis-header row. It then chooses item codes from the header's code, fills the
' formula inputs, sets one shared multiplier and checks all four formula boxes. Finally it records
' the combo codes and builds a one-row snapshot through SetJigHoshoKaniData. The ValueChanged
' handlers recompute formulas 1 to 3 and copy shared inputs between formulas through the
' SetSameValue_ helpers. They mark the data as changed unless mblnInitialize or mblnFormClose is
' set. The combo builders fill cboNen and cboUseValue, whose selected values SetRenkeiKingakuData
' passes to the amount queries.
Partial Public Class frmJigHoshou01
    Inherits frmBaseForm

#Region " メソッド "
    ''' <summary>
    ''' 事業保証試算簡易データセット関数
    ''' </summary>
    ''' <param name="vdtJigKani">事業保証試算簡易データテーブル</param>
    ''' <param name="vstrRenkeiEditKbn">連携編集区分</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''　2015.10.01 使用値、使用年数をマスタテーブルから設定
    '''  2017/10/12
    '''      2008年 事業保証対応
    '''              計算式3のデータセットを追加
    '''              計算式4のデータセットを追加
    '''              計算式結果１のデータセットを追加
    '''              計算式結果２のデータセットを追加
    '''              計算式結果３のデータセットを追加
    ''' </history>
    Private Sub SetJigHoshoKaniData(ByRef vdtJigKani As dstJigHoshou01.TDJIGYOHOSHOKANIDataTable _
                                    , ByVal vstrRenkeiEditKbn As String)

        ' Each call creates exactly one row and appends it, so two calls on the same table give
        ' two rows; SetRenkeiKingakuData passes a freshly created table, so its snapshot holds a
        ' single row.
        Dim drJigKani As dstJigHoshou01.TDJIGYOHOSHOKANIRow
        With vdtJigKani
            '-- レコード新規作成
            drJigKani = .NewTDJIGYOHOSHOKANIRow()
            '-- データセット
            drJigKani.LicenseNo = fpParams.strLicenseNo
            drJigKani.BunsekiRenban = fpParams.decBunsekiRenban
            drJigKani.RenkeiEditKbnCd = vstrRenkeiEditKbn
            ' The year and usage codes come from the mstrSaveSiyouNen and mstrSaveSiyouti fields
            ' rather than the combos, so they hold whatever was last stored there;
            ' SetRenkeiKingakuData stores them just before calling this.
            drJigKani.ShiyouNensuCd = mstrSaveSiyouNen
            drJigKani.ShiyouchiCd = mstrSaveSiyouti
            ' Amount fields are passed through Common.ChgYenTaniKingaku with the amount-unit code
            ' before storing, the reverse direction of the ChgTaniKingaku calls used when loading.
            drJigKani.Cal1RyudoFusai = Common.ChgYenTaniKingaku(numSiki1_01.Value, fpParams.strKinGakuTaniCd)
            ' The multiplier fields (here and in Cal2, Cal3 and Cal4) and the month count are
            ' stored unconverted, because they are factors in the formulas and not amounts.
            drJigKani.Cal1HoujinKoryoGaku = numSiki1_02.Value
            drJigKani.Cal1JugyoinKyuyoSoGaku = Common.ChgYenTaniKingaku(numSiki1_03.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal1HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(numSiki1_04.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal2FusaiSoGaku = Common.ChgYenTaniKingaku(numSiki2_01.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal2HoujinKoryoGaku = numSiki2_02.Value
            drJigKani.Cal2UriageDaka = Common.ChgYenTaniKingaku(numSiki2_03.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal2HitsuyoTsukisu = numSiki2_04.Value
            drJigKani.Cal2HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(numSiki2_05.Value, fpParams.strKinGakuTaniCd)

            drJigKani.Cal3RyudoFusai = Common.ChgYenTaniKingaku(numSiki3_01.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal3KoteiFusai = Common.ChgYenTaniKingaku(numSiki3_02.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal3HoujinKoryoGaku = numSiki3_03.Value
            drJigKani.Cal3JugyoinKyuyoSoGaku = Common.ChgYenTaniKingaku(numSiki3_04.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal3HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(numSiki3_05.Value, fpParams.strKinGakuTaniCd)

            drJigKani.Cal4FusaiSoGaku = Common.ChgYenTaniKingaku(numSiki4_01.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal4RyudoShisan = Common.ChgYenTaniKingaku(numSiki4_02.Value, fpParams.strKinGakuTaniCd)
            drJigKani.Cal4HoujinKoryoGaku = numSiki4_03.Value
            drJigKani.Cal4HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(numSiki4_04.Value, fpParams.strKinGakuTaniCd)

            ' The three result amounts are stored converted like the other amounts; nothing in
            ' this file computes numResult01 to numResult03.
            drJigKani.SaikoHoshoGaku = Common.ChgYenTaniKingaku(numResult01.Value, fpParams.strKinGakuTaniCd)
            drJigKani.HeikinHoshoGaku = Common.ChgYenTaniKingaku(numResult02.Value, fpParams.strKinGakuTaniCd)
            drJigKani.SaiteiHoshoGaku = Common.ChgYenTaniKingaku(numResult03.Value, fpParams.strKinGakuTaniCd)

            ' 計算式ごとの選択状態をセット
            If chkCalc1.Checked Then
                drJigKani.SentakuShiki1 = 1
            Else
                drJigKani.SentakuShiki1 = 0
            End If
            If chkCalc2.Checked Then
                drJigKani.SentakuShiki2 = 1
            Else
                drJigKani.SentakuShiki2 = 0
            End If
            If chkCalc3.Checked Then
                drJigKani.SentakuShiki3 = 1
            Else
                drJigKani.SentakuShiki3 = 0
            End If
            If chkCalc4.Checked Then
                drJigKani.SentakuShiki4 = 1
            Else
                drJigKani.SentakuShiki4 = 0
            End If

            '-- 新規行追加
            .Rows.Add(drJigKani)
        End With

    End Sub

    ''' <summary>
    ''' 事業保証照会フォームのキーダウンイベント関数
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">KeyEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' 　2014.01.29 連携画面からの連携が"計算式１"に出来ない
    ''' </history>
    Private Sub frmJigHoshou01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' For cboUseValue and numSiki1_01 only, Enter is turned into a Tab keystroke and other
        ' keys are left alone; every other control goes through nextFocusByEnter. Errors are shown
        ' to the user, not passed on.
        Try
            Dim activeName As String = Me.ActiveControl.Name()
            If activeName.Equals("cboUseValue") Or activeName.Equals("numSiki1_01") Then
                Select Case e.KeyCode
                    Case Keys.Enter
                        System.Windows.Forms.SendKeys.Send("{Tab}")
                End Select
            Else
                nextFocusByEnter(Me, e)
            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 連携金額セット関数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' 　2014.01.29 連携画面からの連携が"計算式２"に出来ない
    ''' </history>
    Private Function SetRenkeiKingakuData() As Boolean

        ' Holds the shared multiplier written into all four formulas; it stays 0 when kj7 is 0.
        Dim fusai As Decimal
        Dim drsShisan() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drsGenka() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drsShihon() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drsJr() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drsKjts() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow
        Dim drsMoto() As dstCalcKmkKingaku.TDCALCKMKKINGAKURow

        ' One minus the tax rate as a fraction; for example, a rate of 30 gives 0.7.
        Dim kj7 As Decimal

        Try
            ' Each table is filled by its own CalcKmkKmk call: the Kj table by category "1" and
            ' the Kjt table by category "2".
            Dim dtCalcKmkKingakuKj As New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
            Dim dtCalcKmkKingakuKjt As New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
            Dim dtBunsekiH As New dstJigHoshou01.TDBUNSEKIHEDDataTable

            fusai = 0

            Dim HoujinPlSelKbn As Integer = 0
            Dim filter1 As String = String.Empty
            Dim flt2 As String = String.Empty

            ' A False result returns False at once, before any control or save field is touched.
            If CalcKmkKingaku.CalcKmkKmk("1" _
                                   , cboNen.SelectedValue _
                                   , cboUseValue.SelectedValue _
                                   , fpParams.strLicenseNo _
                                   , fpParams.decBunsekiRenban _
                                   , fpParams.strKinGakuTaniCd _
                                   , dtCalcKmkKingakuKj _
                                   , False) = False Then
                Return False
            End If
            If CalcKmkKingaku.CalcKmkKmk("2" _
                                   , cboNen.SelectedValue _
                                   , cboUseValue.SelectedValue _
                                   , fpParams.strLicenseNo _
                                   , fpParams.decBunsekiRenban _
                                   , fpParams.strKinGakuTaniCd _
                                   , dtCalcKmkKingakuKjt _
                                   , False) = False Then
                Return False

            End If
            ' The header must exist. Nothing returns False, while an empty table throws, and the
            ' catch passes that exception on to the caller.
            dtBunsekiH = basJigHoshou01.Select_tdBunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)

            If dtBunsekiH Is Nothing Then
                Return False
            Else
                If dtBunsekiH.Rows.Count = 0 Then
                    Throw New Exception("分析ヘッダーが存在しません。")
                End If
                ' Maps the header code to three cases: "3", "4" and "5" give 1, "6" gives 2, and
                ' any other code gives 3. Only case 2 changes the item codes chosen below.
                If dtBunsekiH(0).HoujinPlSelKbnCd.Equals("3") _
                        Or dtBunsekiH(0).HoujinPlSelKbnCd.Equals("4") _
                        Or dtBunsekiH(0).HoujinPlSelKbnCd.Equals("5") Then
                    HoujinPlSelKbn = 1
                ElseIf dtBunsekiH(0).HoujinPlSelKbnCd.Equals("6") Then
                    HoujinPlSelKbn = 2
                Else
                    HoujinPlSelKbn = 3
                End If
            End If

            ' Picks rows by item code from the category "1" table. Later lines read element 0 of
            ' each array, so a missing code ends in an index exception that reaches the caller.
            With dtCalcKmkKingakuKj
                drsShisan = .Select("KmkCd = " & DBConvert.SetSQLStr("18"), "")
                drsKjts = .Select("KmkCd = " & DBConvert.SetSQLStr("21"), "")
                drsMoto = .Select("KmkCd = " & DBConvert.SetSQLStr("19"), "")
                drsJr = .Select("KmkCd = " & DBConvert.SetSQLStr("7"), "")
            End With

            With dtCalcKmkKingakuKjt
                ' Case 2 takes item codes "7" and "5" from the category "2" table; every other
                ' case takes "12" and "1".
                If HoujinPlSelKbn = 2 Then
                    filter1 = "KmkCd = " & DBConvert.SetSQLStr("7")
                    flt2 = "KmkCd = " & DBConvert.SetSQLStr("5")
                Else
                    filter1 = "KmkCd = " & DBConvert.SetSQLStr("12")
                    flt2 = "KmkCd = " & DBConvert.SetSQLStr("1")
                End If
                drsGenka = .Select(filter1)
                drsShihon = .Select(flt2)
            End With

            ' One fetched amount can feed two formulas. drsShisan fills both numSiki1_01 and
            ' numSiki3_01, drsGenka fills numSiki1_03 and numSiki3_04, and drsKjts fills
            ' numSiki2_01 and numSiki4_01. Each assignment fires the ValueChanged handlers, which
            ' recompute the results.
            numSiki1_01.Value = ChgTaniKingaku(drsShisan(0).Kingaku, fpParams.strKinGakuTaniCd)
            numSiki1_03.Value = ChgTaniKingaku(drsGenka(0).Kingaku, fpParams.strKinGakuTaniCd)

            numSiki2_01.Value = ChgTaniKingaku(drsKjts(0).Kingaku, fpParams.strKinGakuTaniCd)

            ' The amount is divided by 12 and floored to a whole number before unit conversion;
            ' for example, 1,000,000 becomes 83,333. ProcSiki2 later multiplies it by numSiki2_04,
            ' which is set to 12 below.
            numSiki2_03.Value = ChgTaniKingaku(MathFloor(drsShihon(0).Kingaku / 12, 0), fpParams.strKinGakuTaniCd)

            numSiki3_01.Value = ChgTaniKingaku(drsShisan(0).Kingaku, fpParams.strKinGakuTaniCd)
            numSiki3_02.Value = ChgTaniKingaku(drsMoto(0).Kingaku, fpParams.strKinGakuTaniCd)
            numSiki3_04.Value = ChgTaniKingaku(drsGenka(0).Kingaku, fpParams.strKinGakuTaniCd)

            numSiki4_01.Value = ChgTaniKingaku(drsKjts(0).Kingaku, fpParams.strKinGakuTaniCd)
            numSiki4_02.Value = ChgTaniKingaku(drsJr(0).Kingaku, fpParams.strKinGakuTaniCd)

            ' Example: a rate of 30 gives kj7 = 0.7. Then 1 / 0.7 ≈ 1.4286, which MathFloor at two
            ' places cuts to 1.42 before AdjustToMaxMin.
            kj7 = 1 - (fpParams.decJikkouZeiRitu / 100)

            '-- 計算式１、２、３、４
            If kj7 <> 0 Then
                fusai = AdjustToMaxMin(MathFloor(1 / kj7, 2), 2, 2)
            End If
            ' The same multiplier goes into all four formulas, so every formula starts from one
            ' consistent tax factor.
            numSiki1_02.Value = fusai
            numSiki2_02.Value = fusai
            numSiki3_03.Value = fusai
            numSiki4_03.Value = fusai

            '-- 計算式２
            numSiki2_04.Value = 12

            '計算式ごとの選択状態をセット
            chkCalc1.Checked = True
            chkCalc2.Checked = True
            chkCalc3.Checked = True
            chkCalc4.Checked = True

            '-- SaveDBする時の擬似データセットにも変更がないものはセットしておく
            mstrSaveSiyouti = cboUseValue.SelectedValue
            mstrSaveSiyouNen = cboNen.SelectedValue

            '-- SaveDBする時の擬似データセットを作成
            mdttRkSetJigHoshouOrg = New dstJigHoshou01.TDJIGYOHOSHOKANIDataTable
            SetJigHoshoKaniData(mdttRkSetJigHoshouOrg, "1")

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 数値上下限セット関数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''  2017/10/12
    '''      2008年 事業保証対応
    '''              計算式3のMaxValue設定を追加
    '''              計算式4のMaxValue設定を追加
    '''              計算式結果１～３のMaxValue設定を追加
    ''' </history>
    Private Sub SetMaxValues()

        ' Every amount field gets the same upper limit from the amount-unit code. The multiplier
        ' fields (numSiki1_02, 2_02, 3_03, 4_03) and the month count numSiki2_04 keep whatever
        ' limit they already have.
        numSiki1_01.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki1_03.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki1_04.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

        numSiki2_01.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki2_03.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki2_05.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

        numSiki3_01.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki3_02.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki3_04.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki3_05.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

        numSiki4_01.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numSiki4_02.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

        numSiki4_04.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

        numResult01.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numResult02.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)
        numResult03.MaxValue = GetNumMaxValue(fpParams.strKinGakuTaniCd)

    End Sub

    ''' <summary>
    ''' ラベルの背景色をセットする関数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' 　2011.08.03 Add [引数]
    ''' </history>
    Private Sub SetColors()

        ' Starts the recursive label colouring from the form itself.
        SetLblColor(Me)

    End Sub


    ''' <summary>
    ''' ラベルの背景色をセットする関数
    ''' </summary>
    ''' <param name="top">上位コントロール</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetLblColor(ByVal top As Control)
        Dim c As Windows.Forms.Control
        ' Controls that have children are only descended into, and their own names are never
        ' checked. Only leaf controls whose name starts with "Tlbl" get the label colours.
        For Each c In top.Controls
            If c.HasChildren = True Then
                '再帰処理
                SetLblColor(c)
            Else
                'Textは除外
                If c.Name.StartsWith("Tlbl") Then
                    c.BackColor = SetLabelBackColor()
                    c.ForeColor = SetLabelForeColor()
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' フォームクリアー関数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''  2017/10/12
    '''      2008年 事業保証対応
    '''              計算式3のクリア設定を追加
    '''              計算式4のクリア設定を追加
    '''              計算式結果１～３のクリア設定を追加
    ''' </history>
    Private Sub FormCrear()
        Try
            ' Setting these values fires the ValueChanged handlers, so the formula results are
            ' recomputed from the cleared inputs.
            numSiki1_01.Value = 0
            numSiki1_02.Value = 0
            numSiki1_03.Value = 0
            numSiki1_04.Value = 0
            numSiki2_01.Value = 0
            numSiki2_02.Value = 0
            numSiki2_03.Value = 0
            ' The month count resets to 1, not 0, unlike every other field.
            numSiki2_04.Value = 1
            numSiki2_05.Value = 0

            numSiki3_01.Value = 0
            numSiki3_02.Value = 0
            numSiki3_03.Value = 0
            numSiki3_04.Value = 0
            numSiki3_05.Value = 0

            numSiki4_01.Value = 0
            numSiki4_02.Value = 0
            numSiki4_03.Value = 0
            numSiki4_04.Value = 0

            numResult01.Value = 0
            numResult02.Value = 0
            numResult03.Value = 0

            ' These are the same default codes the combo builders select.
            cboNen.SelectedValue = "5"
            cboUseValue.SelectedValue = "2"

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 使用年数コンボ作成関数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    Private Function CreateComboNensu() As Boolean

        Try
            Dim dtNensu As New dstJigHoshou01.TDSIYOUNENSUDataTable()

            ' If the master query returns Nothing, this sets mblnIsLoadError and returns False; an
            ' empty table throws instead.
            dtNensu = CType(basJigHoshou01.funcSelectSiyouNensu(), dstJigHoshou01.TDSIYOUNENSUDataTable)
            If dtNensu Is Nothing Then
                mblnIsLoadError = True
                Return False
            Else
                If dtNensu.Rows.Count = 0 Then
                    Throw New Exception("使用年数マスタが存在しません。")
                End If
            End If

            cboNen.DataSource = dtNensu
            ' Column 0 is hidden and supplies SelectedValue, while column 1 fills the list width
            ' and supplies the shown text; the default selection is code "5".
            cboNen.ListColumns(0).Visible = False
            cboNen.ListColumns(1).Width = cboNen.Width
            cboNen.TextSubItemIndex = 1
            cboNen.ValueSubItemIndex = 0
            cboNen.SelectedValue = "5"

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' 使用値コンボ作成関数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' 　2014.03.27 使用値・年数の表示箇所がずれている
    ''' </history>
    Private Function CreateComboUseValue() As Boolean

        Try
            Dim dtUseVal As New dstJigHoshou01.TDSIYOUTIDataTable()

            ' Same pattern as CreateComboNensu: Nothing sets mblnIsLoadError and returns False, an
            ' empty table throws, and the default selection is code "2".
            dtUseVal = CType(basJigHoshou01.funcSelectSiyouti(), dstJigHoshou01.TDSIYOUTIDataTable)
            If dtUseVal Is Nothing Then
                mblnIsLoadError = True
                Return False
            Else
                If dtUseVal.Rows.Count = 0 Then
                    Throw New Exception("使用値マスタが存在しません。")
                End If
            End If

            cboUseValue.DataSource = dtUseVal
            cboUseValue.ListColumns(0).Visible = False
            cboUseValue.ListColumns(1).Width = cboUseValue.Width
            cboUseValue.TextSubItemIndex = 1
            cboUseValue.ValueSubItemIndex = 0
            cboUseValue.SelectedValue = "2"

            Return True

        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#Region " イベント "

#Region " 計算式１ "

    ''' <summary>
    ''' 金額１－変更後フォーカス出るイベント関数
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    Private Sub numSiki1_ValueChanged(sender As Object, e As System.EventArgs) _
        Handles numSiki1_01.ValueChanged, numSiki1_03.ValueChanged, numSiki1_02.ValueChanged
        Try
            ' The result is recomputed before the initialization check, so it stays current even
            ' during setup; propagation and the change flag are skipped while mblnInitialize is
            ' set.
            ProcSiki1()

            If mblnInitialize = True Then
                Return
            End If

            ' The sender's name decides which shared value is copied to the other formulas.
            ' numSiki1_04 is the result and has no handler here, so writing it does not re-enter
            ' this method.
            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki1_01.Name Then
                ' 流動負債
                SetSameValue_Ryudouhusai(numSiki1_01.Value)
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki1_02.Name Then
                ' 法人税、法人住民税、事業税合計額
                SetSameValue_Houjinkouryogaku(numSiki1_02.Value)
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki1_03.Name Then
                ' 年間給与総額
                SetSameValue_Nenkankyuyosougaku(numSiki1_03.Value)
            End If

            ' The change flag is left unset both during initialization and while the form is
            ' closing.
            If mblnInitialize = True Or mblnFormClose = True Then
                Return
            End If
            fpParams.blnChangedValue = True

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub


    ''' <summary>
    ''' 計算式1の結果処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub ProcSiki1()

        ' Formula 1 is 1_01 × 1_02 + 1_03, passed through AdjustToMaxMin with mintKeta digits, and
        ' negative results are clamped to 0. For example, 1,000 × 1.42 + 500 = 1,920.
        numSiki1_04.Value = AdjustToMaxMin( _
                            numSiki1_01.Value * numSiki1_02.Value + numSiki1_03.Value, mintKeta, 0)

        If numSiki1_04.Value < 0 Then
            numSiki1_04.Value = 0
        End If

    End Sub

#End Region

#Region " 計算式2 "
    ''' <summary>
    ''' 金額2－変更後フォーカス出るイベント関数
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    Private Sub numSiki2_ValueChanged(sender As Object, e As System.EventArgs) _
        Handles numSiki2_01.ValueChanged, numSiki2_03.ValueChanged, _
                numSiki2_02.ValueChanged, numSiki2_04.ValueChanged
        ' The handler also covers numSiki2_03 and numSiki2_04 so that the result updates. Those
        ' two are not copied anywhere, because only 2_01 and 2_02 have SetSameValue calls.
        Try
            ProcSiki2()

            If mblnInitialize = True Then
                Return
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki2_01.Name Then
                ' 資金過不足
                SetSameValue_Husaisougaku(numSiki2_01.Value)
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki2_02.Name Then
                ' 法人税、法人住民税、事業税合計額
                SetSameValue_Houjinkouryogaku(numSiki2_02.Value)
            End If

            If mblnInitialize = True Or mblnFormClose = True Then
                Return
            End If
            fpParams.blnChangedValue = True

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 計算式2の結果処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''   2014.02.06 計算式2で処理した場合の端数処理
    ''' </history>
    Private Sub ProcSiki2()
        'TruncからMathFloor変更
        numSiki2_05.Value = AdjustToMaxMin( _
                            MathFloor(numSiki2_01.Value * numSiki2_02.Value + _
                                      numSiki2_03.Value * numSiki2_04.Value, 0), mintKeta, 0)

        ' The negative clamp follows the floor. Example: 1,000 × 1.42 + 83,333 × 12 = 1,420 +
        ' 999,996 = 1,001,416.
        If numSiki2_05.Value < 0 Then
            numSiki2_05.Value = 0
        End If
    End Sub

#End Region

#Region " 計算式3 "


    ''' <summary>
    ''' Recomputes formula 3 on any input change, and copies 3_01, 3_03 and 3_04 to the matching
    ''' fields of other formulas. numSiki3_02 has no counterpart and is not copied.
    ''' </summary>
    Private Sub numSiki3_ValueChanged(sender As Object, e As System.EventArgs) _
        Handles numSiki3_01.ValueChanged, numSiki3_02.ValueChanged, numSiki3_04.ValueChanged, _
                numSiki3_03.ValueChanged

        Try
            ProcSiki3()

            If mblnInitialize = True Then
                Return
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki3_01.Name Then
                ' 流動負債
                SetSameValue_Ryudouhusai(numSiki3_01.Value)
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki3_03.Name Then
                ' 法人税、法人住民税、事業税合計額
                SetSameValue_Houjinkouryogaku(numSiki3_03.Value)
            End If

            If CType(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki3_04.Name Then
                ' 年間給与総額
                SetSameValue_Nenkankyuyosougaku(numSiki3_04.Value)
            End If

            If mblnInitialize = True Or mblnFormClose = True Then
                Return
            End If
            fpParams.blnChangedValue = True

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub ProcSiki3()
        ' Formula 3 is (3_01 + 3_02) × 3_03 + 3_04, floored to a whole number and clamped to 0 if
        ' negative. For example, (1,000 + 400) × 1.42 + 500 = 2,488.
        numSiki3_05.Value = AdjustToMaxMin(MathFloor((numSiki3_01.Value + numSiki3_02.Value) * numSiki3_03.Value + numSiki3_04.Value, 0), mintKeta, 0)

        If numSiki3_05.Value < 0 Then
            numSiki3_05.Value = 0
        End If
    End Sub

#End Region


#End Region

    End Class
