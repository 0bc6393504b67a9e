' Computes and saves the per-indicator figures of a financial-analysis form. Three row calculators
' fill each indicator row's five Sanshutsuchi values from its Keisanchi1–3 columns, and GetKingaku
' lines up a consolidated account's five stored amounts against the displayed years.
' SetGyoushubetsuHyoujunchi fills the five industry standard-value fields of every row from an
' indicator master. The Display button runs that lookup, pushes the result to the grid and stores
' the combo selections in form fields. The Save button validates, then Save_InputData builds a
' header row from those stored selections, adds unit-converted copies of the detail rows and grid
' rows, and hands them to basZaiBunseki.Save_ZaiBunseki.
Option Strict On
Option Explicit On

Partial Public Class frmZaiBunseki
  Inherits frmBaseForm

#Region "定数宣言"

#End Region


#Region "メンバー変数"

#End Region

#Region "コントロール"

#End Region

#Region "算出値計算関連のメソッド"

  ''' <summary>
  ''' 算出値（BWの金額合計で除する）を取得する （損益計算書、貸借対照表用）
  ''' 標準値算出の報酬除く項目→ A / ( B + C )
  ''' </summary>
  ''' <param name="rdtrRow"></param>
  ''' <param name="ovblnKaitenRitu"></param>
  ''' <remarks></remarks>
  Private Sub SetSanshutsuchiForSyokanNensu(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, _
                           Optional ByVal ovblnKaitenRitu As Boolean = False)

    ' Computes A / (B + C) for each year, with A = Keisanchi1 and B, C = Keisanchi2 and Keisanchi3
    ' of the same suffix; suffix 5 is one year back and suffix 1 five years back. ldecHyouji stays
    ' 1, so the value is the plain ratio before Common.AdjustToMaxMin is applied with 11 and 2.
    ' Example: Keisanchi1_5 = 300, Keisanchi2_5 = 100, Keisanchi3_5 = 50 gives 300 / 150 = 2 in
    ' Sanshutsuchi_5. The row is updated in place.
    Dim ldecHyouji As Decimal = 1
    Dim ldecKiso As Decimal

    '1年度前
    ldecKiso = rdtrRow.Keisanchi2_5 + rdtrRow.Keisanchi3_5
    ' The test is on the sum, so a zero year, or B and C that cancel (100 and -100), stores 0
    ' instead of dividing by zero; the same guard repeats for each of the five years.
    If ldecKiso = 0 Then
      rdtrRow.Sanshutsuchi_5 = 0
    Else
      rdtrRow.Sanshutsuchi_5 = Common.AdjustToMaxMin(rdtrRow.Keisanchi1_5 / ldecKiso * ldecHyouji, 11, 2)
    End If

    '2年度前
    ldecKiso = rdtrRow.Keisanchi2_4 + rdtrRow.Keisanchi3_4
    If ldecKiso = 0 Then
      rdtrRow.Sanshutsuchi_4 = 0
    Else
      rdtrRow.Sanshutsuchi_4 = Common.AdjustToMaxMin(rdtrRow.Keisanchi1_4 / ldecKiso * ldecHyouji, 11, 2)
    End If

    '3年度前
    ldecKiso = rdtrRow.Keisanchi2_3 + rdtrRow.Keisanchi3_3
    If ldecKiso = 0 Then
      rdtrRow.Sanshutsuchi_3 = 0
    Else
      rdtrRow.Sanshutsuchi_3 = Common.AdjustToMaxMin(rdtrRow.Keisanchi1_3 / ldecKiso * ldecHyouji, 11, 2)
    End If

    '4年度前
    ldecKiso = rdtrRow.Keisanchi2_2 + rdtrRow.Keisanchi3_2
    If ldecKiso = 0 Then
      rdtrRow.Sanshutsuchi_2 = 0
    Else
      rdtrRow.Sanshutsuchi_2 = Common.AdjustToMaxMin(rdtrRow.Keisanchi1_2 / ldecKiso * ldecHyouji, 11, 2)
    End If

    '5年度前
    ldecKiso = rdtrRow.Keisanchi2_1 + rdtrRow.Keisanchi3_1
    If ldecKiso = 0 Then
      rdtrRow.Sanshutsuchi_1 = 0
    Else
      rdtrRow.Sanshutsuchi_1 = Common.AdjustToMaxMin(rdtrRow.Keisanchi1_1 / ldecKiso * ldecHyouji, 11, 2)
    End If

  End Sub

  ''' <summary>
  ''' 算出値（BWを分子、分母に足す）を取得する　(キャッシュフロー計算書用)
  ''' </summary>
  ''' <param name="rdtrRow"></param>
  ''' <param name="ovblnKaitenRitu"></param>
  ''' <remarks></remarks>
  Private Sub SetSanshutsuchiForCashFlow(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, _
                           Optional ByVal ovblnKaitenRitu As Boolean = False)

    '算出値を求める
    rdtrRow.Sanshutsuchi_5 = rdtrRow.Keisanchi1_5 + rdtrRow.Keisanchi2_5
    ' Adds Keisanchi1 and Keisanchi2 for each year, with no division and no Common.AdjustToMaxMin
    ' step; Keisanchi3 is not read. Example: 120 and -30 give a Sanshutsuchi of 90, and negative
    ' sums are kept as they are.
    rdtrRow.Sanshutsuchi_4 = rdtrRow.Keisanchi1_4 + rdtrRow.Keisanchi2_4
    rdtrRow.Sanshutsuchi_3 = rdtrRow.Keisanchi1_3 + rdtrRow.Keisanchi2_3
    rdtrRow.Sanshutsuchi_2 = rdtrRow.Keisanchi1_2 + rdtrRow.Keisanchi2_2
    rdtrRow.Sanshutsuchi_1 = rdtrRow.Keisanchi1_1 + rdtrRow.Keisanchi2_1

  End Sub

  ''' <summary>
  ''' 算出値（BWの負債項目合計で除する）を取得する　（金利のみ）
  ''' ※ 標準値算出の各項目 → ( A + B ) / C
  ''' </summary>
  ''' <param name="rdtrRow"></param>
  ''' <param name="ovblnKaitenRitu"></param>
  ''' <remarks></remarks>
  Private Sub SetSanshutsuchiForInterest(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, _
                           Optional ByVal ovblnKaitenRitu As Boolean = False)

    ' Computes (A + B) / C for each year, the reverse grouping of SetSanshutsuchiForSyokanNensu:
    ' Keisanchi1 and Keisanchi2 are summed, divided by Keisanchi3, then passed through
    ' Common.AdjustToMaxMin with 11 and 2. Example: 40 and 10 over 500 give 0.1.
    Dim ldecHyouji As Decimal = 1
    Dim ldecKiso As Decimal

    '1年度前
    ldecKiso = rdtrRow.Keisanchi1_5 + rdtrRow.Keisanchi2_5
    ' Only the divisor is checked, so a zero Keisanchi3 yields 0 even when the numerator is
    ' non-zero.
    If rdtrRow.Keisanchi3_5 = 0 Then
      rdtrRow.Sanshutsuchi_5 = 0
    Else
      rdtrRow.Sanshutsuchi_5 = Common.AdjustToMaxMin(ldecKiso / rdtrRow.Keisanchi3_5 * ldecHyouji, 11, 2)
    End If
    '2年度前
    ldecKiso = rdtrRow.Keisanchi1_4 + rdtrRow.Keisanchi2_4
    If rdtrRow.Keisanchi3_4 = 0 Then
      rdtrRow.Sanshutsuchi_4 = 0
    Else
      rdtrRow.Sanshutsuchi_4 = Common.AdjustToMaxMin(ldecKiso / rdtrRow.Keisanchi3_4 * ldecHyouji, 11, 2)
    End If
    '3年度前
    ldecKiso = rdtrRow.Keisanchi1_3 + rdtrRow.Keisanchi2_3
    If rdtrRow.Keisanchi3_3 = 0 Then
      rdtrRow.Sanshutsuchi_3 = 0
    Else
      rdtrRow.Sanshutsuchi_3 = Common.AdjustToMaxMin(ldecKiso / rdtrRow.Keisanchi3_3 * ldecHyouji, 11, 2)
    End If
    '4年度前
    ldecKiso = rdtrRow.Keisanchi1_2 + rdtrRow.Keisanchi2_2
    If rdtrRow.Keisanchi3_2 = 0 Then
      rdtrRow.Sanshutsuchi_2 = 0
    Else
      rdtrRow.Sanshutsuchi_2 = Common.AdjustToMaxMin(ldecKiso / rdtrRow.Keisanchi3_2 * ldecHyouji, 11, 2)
    End If
    '5年度前
    ldecKiso = rdtrRow.Keisanchi1_1 + rdtrRow.Keisanchi2_1
    If rdtrRow.Keisanchi3_1 = 0 Then
      rdtrRow.Sanshutsuchi_1 = 0
    Else
      rdtrRow.Sanshutsuchi_1 = Common.AdjustToMaxMin(ldecKiso / rdtrRow.Keisanchi3_1 * ldecHyouji, 11, 2)
    End If

  End Sub

#End Region

#Region "機能メソッド"

  ''' --------------------------------------------
  ''' <summary>
  '''   指定された科目の指定（年度）金額を取得する
  '''   （連結「連結金額」テーブルより取得）
  ''' </summary>
  ''' <param name="vintDispKisuu">期数（年度）</param>
  ''' <param name="vstrKmkCd">科目コード</param>
  ''' <returns>科目金額等（見つからないときは不定）</returns>
  ''' <remarks></remarks>
  ''' --------------------------------------------
  Private Function GetKingaku(ByVal vintDispKisuu As Integer, ByVal vintZaimuKisuu As Integer, ByVal vstrKmkCd As String, _
                              ByVal vdtRenKg As dstZaiBunseki.TDRENKEIKINGAKUDataTable) As RenKingaku

    ' Returns the five amounts of one account code (YouyakuKmkCd), aligned to the displayed years.
    ' The stored amounts RenKeiKinBf1–5 are copied into an array. The gap vintZaimuKisuu -
    ' vintDispKisuu is the index of the stored amount that lands in Kingaku1. Later slots take the
    ' following amounts, and slots with no matching stored amount stay 0.
    Dim lrdtRenKgrow() As dstZaiBunseki.TDRENKEIKINGAKURow        '連結金額データロウ

    Dim lstrSentaku As String
    Dim lintKisuu As Integer            '期数
    Dim lintCnt As Integer
    Dim lintMnCnt As Integer            '表計算年度カウント
    Dim ldecKingaku() As Decimal        '退避用金額配列
    Dim ldecMnKg() As Decimal           '表用金額配列

    Dim retData As New RenKingaku

    '選択条件作成
    lstrSentaku = " YouyakuKmkCd = '" & vstrKmkCd & "' "

    ' The code is placed in the DataTable.Select filter as a string literal; if several rows share
    ' the code, only the first is used below.
    lrdtRenKgrow = CType(vdtRenKg.Select(lstrSentaku), dstZaiBunseki.TDRENKEIKINGAKURow())
    ' When no row has the code, a fresh RenKingaku is returned with nothing assigned.
    If lrdtRenKgrow.Length <= 0 Then
      Return retData
    End If

    '表用金額配列初期化
    ReDim ldecMnKg(4)
    ' Slots start at zero, so years outside the stored range come out as 0 rather than keeping an
    ' earlier value.
    ldecMnKg(0) = 0
    ldecMnKg(1) = 0
    ldecMnKg(2) = 0
    ldecMnKg(3) = 0
    ldecMnKg(4) = 0

    '金額不定長配列へ金額データ退避
    ReDim ldecKingaku(4)
    ' The five stored amounts are read by position: RenKeiKinBf1 at index 0 through RenKeiKinBf5
    ' at index 4.
    ldecKingaku(0) = lrdtRenKgrow(0).RenKeiKinBf1
    ldecKingaku(1) = lrdtRenKgrow(0).RenKeiKinBf2
    ldecKingaku(2) = lrdtRenKgrow(0).RenKeiKinBf3
    ldecKingaku(3) = lrdtRenKgrow(0).RenKeiKinBf4
    ldecKingaku(4) = lrdtRenKgrow(0).RenKeiKinBf5

    lintMnCnt = 0
    ' Example: vintZaimuKisuu 5 and vintDispKisuu 3 start at index 2, so slots 0–2 get
    ' RenKeiKinBf3–5 and slots 3–4 stay 0. With a gap of -2, indexes -2 and -1 skip slots 0 and 1,
    ' and slots 2–4 get RenKeiKinBf1–3; the loop exits when the slot counter reaches 5. A gap
    ' above 4 never enters the loop and returns all zeros.
    For lintKisuu = vintZaimuKisuu - vintDispKisuu To 4
      ' Keeps the slot counter inside the five-slot array; only a negative start index can reach 5
      ' before the index reaches 4.
      If lintMnCnt > 4 Then   '退避用金額配列に該当データ無し
        Exit For
      End If
      ' Negative indexes still advance the slot counter, and that is what shifts the stored
      ' amounts into later slots.
      If lintKisuu >= 0 And lintKisuu < 5 Then
        '表計算に金額データ登録
        ldecMnKg(lintMnCnt) = ldecKingaku(lintKisuu)
      End If
      lintMnCnt = lintMnCnt + 1
    Next

    '計算値退避
    retData.Kingaku5 = ldecMnKg(4)
    ' Slot 0 becomes Kingaku1 and slot 4 becomes Kingaku5.
    retData.Kingaku4 = ldecMnKg(3)
    retData.Kingaku3 = ldecMnKg(2)
    retData.Kingaku2 = ldecMnKg(1)
    retData.Kingaku1 = ldecMnKg(0)

    ' Callers get zeros, not an error, for any year outside the stored range.
    Return retData

  End Function

  ''' --------------------------------------------
  ''' <summary>
  '''   業種別標準値計算
  ''' </summary>
  ''' <param name="vstrGyoushuCd">業種コード</param>
  ''' <param name="vstrJuugyouinsuCd">従業員数コード</param>
  ''' <param name="vintStartNen">開始年度</param>
  ''' <param name="vdtZaiSho">指標マスタデータテーブル</param>
  ''' <param name="rdtZaiBunseki">財務指標名データテーブル（ref）</param>
  ''' <remarks>   
  ''' </remarks>
  ''' --------------------------------------------
  Private Sub SetGyoushubetsuHyoujunchi(ByVal vstrGyoushuCd As String, _
                     ByVal vstrJuugyouinsuCd As String, _
                     ByVal vintStartNen As Integer, _
                     ByVal vdtZaiSho As dstZaiBunseki.TMZAIMUSHIHYODataTable, _
                     ByRef rdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable)

    ' For every indicator row, clears the five standard-value strings and refills each year from
    ' the first master row matching the mapped indicator code, the year and the industry code. The
    ' company-size code decides which master column is read.
    Dim ldrZaiShoRow() As dstZaiBunseki.TMZAIMUSHIHYORow
    Dim lstrSentaku As String
    Dim lintYearCnt As Integer
    Dim llngCnt As Integer
    Dim lstrHyoujunchi As String
    Dim lblnHaniGai As Boolean

    Dim ldecGyoushuZen As Decimal
    Dim ldecGyoushuAtoHyoujunChi As Decimal

    ldecGyoushuZen = Nothing
    ldecGyoushuAtoHyoujunChi = Nothing

    '財務指標名データテーブル編集
    For llngCnt = 0 To rdtZaiBunseki.Rows.Count - 1

      ' Because each field is cleared first, a year with no master row, or a size code outside
      ' "1"–"5", leaves an empty string rather than a value from an earlier display.
      rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_1 = String.Empty
      rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_2 = String.Empty
      rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_3 = String.Empty
      rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_4 = String.Empty
      rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_5 = String.Empty

      'データロウより該当する指標の標準値を検索
      For lintYearCnt = 0 To 4

        lstrHyoujunchi = String.Empty
        lblnHaniGai = False

        ' 検索条件を作成
        lstrSentaku = " ZaimuShihyoKbn = '" & ChgZaimuShihyoKbn(rdtZaiBunseki(llngCnt).ZaimuShihyoKbn) & "' "
        ' The year counter 0–4 gives Nendo = vintStartNen + 1 down to vintStartNen - 3. With
        ' vintStartNen 10 the years searched are "11", "10", "9", "8" and "7". Nendo is compared
        ' as text.
        lstrSentaku = lstrSentaku & " and Nendo = '" & (vintStartNen - lintYearCnt + 1).ToString() & "' "
        lstrSentaku = lstrSentaku & " and GyoushuCd = '" & vstrGyoushuCd & "' "

        ' データロウを取得
        ldrZaiShoRow = CType(vdtZaiSho.Select(lstrSentaku), dstZaiBunseki.TMZAIMUSHIHYORow())

        '標準値取得
        If ldrZaiShoRow.Length > 0 Then
          ' Size codes "1" to "4" read GyoushubetsuHyoujunchiKibo1–4, and "5" reads
          ' GyoushubetsuHyoujunchiKei.
          If vstrJuugyouinsuCd.Equals("1") Then
            lstrHyoujunchi = ldrZaiShoRow(0).GyoushubetsuHyoujunchiKibo1
          ElseIf vstrJuugyouinsuCd.Equals("2") Then
            lstrHyoujunchi = ldrZaiShoRow(0).GyoushubetsuHyoujunchiKibo2
          ElseIf vstrJuugyouinsuCd.Equals("3") Then
            lstrHyoujunchi = ldrZaiShoRow(0).GyoushubetsuHyoujunchiKibo3
          ElseIf vstrJuugyouinsuCd.Equals("4") Then
            lstrHyoujunchi = ldrZaiShoRow(0).GyoushubetsuHyoujunchiKibo4
          ElseIf vstrJuugyouinsuCd.Equals("5") Then
            lstrHyoujunchi = ldrZaiShoRow(0).GyoushubetsuHyoujunchiKei
          End If

          ' Counter 0 fills GyoushubetsuHyoujunchi_1 and counter 4 fills _5, so _1 holds the
          ' latest year searched (vintStartNen + 1).
          Select Case lintYearCnt

            Case 0
              rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_1 = lstrHyoujunchi
            Case 1
              rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_2 = lstrHyoujunchi
            Case 2
              rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_3 = lstrHyoujunchi
            Case 3
              rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_4 = lstrHyoujunchi
            Case 4
              rdtZaiBunseki(llngCnt).GyoushubetsuHyoujunchi_5 = lstrHyoujunchi

          End Select

        End If

      Next lintYearCnt

    Next llngCnt

  End Sub

  ''' <summary>
  ''' 財務指標区分のMapping
  ''' </summary>
  ''' <param name="vstrZaimuShihyoKbn"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function ChgZaimuShihyoKbn(ByVal vstrZaimuShihyoKbn As String) As String

    ' Translates the row's indicator code "1"–"12" into the code stored in the master's
    ' ZaimuShihyoKbn column. Any other code returns an empty string, and the filter built from it
    ' matches only master rows with an empty code.
    Dim strRetrun As String = ""

    Select Case vstrZaimuShihyoKbn

      ' Codes are compared as exact strings, so "01" or " 1" fall through to the empty result.
      Case "1"
        strRetrun = "19"
      Case "2"
        strRetrun = "11"
      Case "3"
        strRetrun = "15"
      Case "4"
        strRetrun = "9"
      Case "5"
        strRetrun = "10"
      Case "6"
        strRetrun = "6"
      Case "7"
        strRetrun = "3"
      Case "8"
        strRetrun = "1"
      Case "9"
        strRetrun = "14"
      Case "10"
        strRetrun = "16"
      Case "11"
        strRetrun = "17"
      Case "12"
        strRetrun = "18"
    End Select

    Return strRetrun

  End Function

  ''' <summary>
  ''' （率）系のDB保存値用フォーマット
  ''' </summary>
  ''' <param name="vdecKeisanchi1"></param>
  ''' <param name="vdecKeisanchi2"></param>
  ''' <param name="vdecVal"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function FmtRitu(ByVal vdecKeisanchi1 As Decimal, ByVal vdecKeisanchi2 As Decimal, ByVal vdecVal As Decimal) As String

    ' Returns Nothing when either base value is negative, so the rate is dropped in that case;
    ' otherwise it returns the value's ToString under the current culture. Example: (-5, 100, 0.2)
    ' gives Nothing, and (5, 100, 0.2) gives "0.2".
    If vdecKeisanchi1 < 0 Or vdecKeisanchi2 < 0 Then
      Return Nothing
    Else
      Return vdecVal.ToString
    End If

  End Function


  ''' <summary>
  ''' 標準値用フォーマット（小数点第3位を四捨五入）
  ''' </summary>
  ''' <param name="vstrVal"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function FmtHyoujunchi(ByVal vstrVal As String) As String
    ' Numeric text is re-rendered with two decimals and the culture's group separators; "1234.567"
    ' becomes "1,234.57" under a comma-grouping culture. Text that does not parse is returned
    ' unchanged.
    Dim ldecVal As Decimal = Nothing
    If Decimal.TryParse(vstrVal, ldecVal) Then
      Return ldecVal.ToString("N2")
    Else
      Return vstrVal
    End If
  End Function

#End Region

#Region "ボタン押下処理メソッド"

  ''' --------------------------------------------
  ''' <summary>
  '''   保存処理
  ''' </summary>
  ''' --------------------------------------------
  Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, mnuSave.Click

    ' Runs for both the Save button and the Save menu item. Focus moves to the button first, then
    ' validation and saving run in that order. If either returns False, the handler stops before
    ' the completion message. Any exception is passed to Common.ShowExErrorMsg instead of
    ' propagating.
    Try
      btnSave.Focus()

      '入力チェック
      If Not Chk_InputData() Then
        Exit Sub
      End If

      '入力されたデータを保存する
      If Not Save_InputData() Then
        Exit Sub
      End If


      MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

      '保存完了した場合、選択中のラジオボタンにフォーカスを戻す
      If rdoKibo.Checked Then
        ' After a save, focus returns to whichever mode radio button is checked.
        rdoKibo.Focus()
      Else
        rdoChuBunrui.Focus()
      End If

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub

  ''' --------------------------------------------
  ''' <summary>
  '''   表示処理
  ''' </summary>
  ''' --------------------------------------------
  Private Sub btnDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisp.Click

    ' Does nothing while mblnIsLoading is set. Otherwise it marks the form as changed, and
    ' Save_InputData resets that flag after a successful save.
    Try
      If Not mblnIsLoading Then
        fpParams.blnChangedValue = True
        DispGyoushubetsuHyoujunchi()
        ' 表示後はグリッドにフォーカスを当てる
        grdDt11.Focus()
      End If

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub

  ''' <summary>
  ''' 業種別標準値算出
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub DispGyoushubetsuHyoujunchi()
    '業種別標準値算出
    If rdoKibo.Checked Then
      ' Company-size mode reads mdtZaiSho using the size combo; otherwise the
      ' middle-classification method reads mdtZaiShoChu using the classification combo. Both write
      ' into mdtZaiBunseki, which SetGridHyoujunchiAll then pushes to the grid.
      SetGyoushubetsuHyoujunchi(CType(cboGyoushu.SelectedValue, String), CType(cboKibo.SelectedValue, String), mintStartNen, mdtZaiSho, mdtZaiBunseki)
    Else
      SetGyoushubetsuHyoujunchiChuBunrui(CType(cboGyoushu.SelectedValue, String), CType(cboChuBunrui.SelectedValue, String), mintStartNen, mdtZaiShoChu, mdtZaiBunseki)
    End If

    SetGridHyoujunchiAll(mdtZaiBunseki)

    '各コンボの値を退避
    mstrGyoushuSelectedValue = CType(cboGyoushu.SelectedValue, String)
    ' The size and classification combo values are both stored, whichever mode is active.
    ' Save_InputData builds its header from these stored values, so a combo changed after the last
    ' display is not saved until Display runs again.
    mstrKiboSelectedValue = CType(cboKibo.SelectedValue, String)

    'DB用従業員中分類区分を設定
    If rdoKibo.Checked Then
      ' "1" records size mode and "2" records middle-classification mode for the header's
      ' JugyoinChuBunruiKbn.
      mstrJugyoinChubunruiKbn = "1"
    Else
      mstrJugyoinChubunruiKbn = "2"
    End If
    mstrChuBunruiSelectedValue = CType(cboChuBunrui.SelectedValue, String)
  End Sub

  ''' <summary>
  ''' 保存処理実行
  ''' </summary>
  ''' <remarks></remarks>
  Private Function Save_InputData() As Boolean

    ' Builds a new dataset for each save: one header row from fpParams and the stored selections,
    ' plus detail rows copied from mdtZaiBunseki with their amounts converted by
    ' Common.ChgYenTaniKingaku. A second, new table of grid rows is converted the same way. The
    ' conversions work on imported copies, so mdtZaiBunseki keeps its displayed units.
    Dim dstKeisanchi As New dstZaiBunseki
    Dim drwKeisanchi As dstZaiBunseki.TDZAIMUSHIHYOHEDRow
    Dim lintCnt As Integer
    Dim lintCntMei As Integer

    '-- 財務指標計算値ヘッダーデータの設定
    drwKeisanchi = dstKeisanchi.TDZAIMUSHIHYOHED.NewTDZAIMUSHIHYOHEDRow

    drwKeisanchi.LicenseNo = fpParams.strLicenseNo
    drwKeisanchi.BunsekiRenban = fpParams.decBunsekiRenban
    drwKeisanchi.RenkeiEditKbnCd = "1"
    drwKeisanchi.GyoushuCd = mstrGyoushuSelectedValue
    drwKeisanchi.JuugyouinsuCd = mstrKiboSelectedValue
    '中分類区分を設定する
    drwKeisanchi.JugyoinChuBunruiKbn = mstrJugyoinChubunruiKbn

    ' With no classification selected, the code is saved as "0" instead of the stored value, which
    ' can still hold a selection from an earlier display.
    If cboChuBunrui.SelectedIndex < 0 Then
      drwKeisanchi.ChuBunruiCd = CType(0, String)
    Else
      drwKeisanchi.ChuBunruiCd = mstrChuBunruiSelectedValue
    End If

    ' The dataset is new on each call, so it holds exactly this one header row.
    dstKeisanchi.TDZAIMUSHIHYOHED.Rows.Add(drwKeisanchi)

    '-- 財務指標計算値明細データの設定
    dstKeisanchi.TDZAIMUSHIHYOMEI.Clear()

    ' ImportRow appends to the table emptied just above, so the row just imported sits at index
    ' lintCnt. Without that Clear, the conversions below would hit the wrong rows.
    For lintCnt = 0 To mdtZaiBunseki.Rows.Count - 1

      dstKeisanchi.TDZAIMUSHIHYOMEI.ImportRow(mdtZaiBunseki.Rows(lintCnt))

      Dim rdtZaiBunsekiRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow = dstKeisanchi.TDZAIMUSHIHYOMEI(lintCnt)

      'YENチェック
      '売上(X31) , 売上総利益(X32) , 経常利益(X11) の場合は千円単位で表示し、それ以外の科目は、表示単位を円単位に 
      Select Case lintCnt

        ' Row positions carry meaning here. Keisanchi1 uses the fixed code "4" for rows 0, 2, 9
        ' and 10; Keisanchi2 for rows 2, 9 and 10; Keisanchi3 for row 9 only; and Sanshutsuchi for
        ' rows 0 and 10. Every other cell uses the user's unit code fpParams.strKinGakuTaniCd.
        ' Reordering the indicator rows would change which figures get which unit.
        Case 0 ' 売上高
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, "4")
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, "4")
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, "4")
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, "4")
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, "4")
        Case 2 'サービス残業考慮後経常利益
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, "4")
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, "4")
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, "4")
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, "4")
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, "4")
        Case 9, 10 ' 売上総利益、従業員1人あたり売上高
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, "4")
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, "4")
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, "4")
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, "4")
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, "4")
        Case Else
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, fpParams.strKinGakuTaniCd)
      End Select

      Select Case lintCnt

        Case 2 ' サービス残業考慮後経常利益
          rdtZaiBunsekiRow.Keisanchi2_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_5, "4")
          rdtZaiBunsekiRow.Keisanchi2_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_4, "4")
          rdtZaiBunsekiRow.Keisanchi2_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_3, "4")
          rdtZaiBunsekiRow.Keisanchi2_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_2, "4")
          rdtZaiBunsekiRow.Keisanchi2_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_1, "4")
        Case 9, 10 ' 売上総利益、従業員1人あたり売上高
          rdtZaiBunsekiRow.Keisanchi2_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_5, "4")
          rdtZaiBunsekiRow.Keisanchi2_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_4, "4")
          rdtZaiBunsekiRow.Keisanchi2_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_3, "4")
          rdtZaiBunsekiRow.Keisanchi2_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_2, "4")
          rdtZaiBunsekiRow.Keisanchi2_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_1, "4")
        Case Else
          rdtZaiBunsekiRow.Keisanchi2_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_5, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_4, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_3, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_2, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_1, fpParams.strKinGakuTaniCd)

      End Select

      Select Case lintCnt

        Case 9 ' 売上総利益
          rdtZaiBunsekiRow.Keisanchi3_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_5, "4")
          rdtZaiBunsekiRow.Keisanchi3_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_4, "4")
          rdtZaiBunsekiRow.Keisanchi3_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_3, "4")
          rdtZaiBunsekiRow.Keisanchi3_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_2, "4")
          rdtZaiBunsekiRow.Keisanchi3_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_1, "4")
        Case Else
          rdtZaiBunsekiRow.Keisanchi3_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_5, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_4, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_3, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_2, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_1, fpParams.strKinGakuTaniCd)

      End Select

      ' Only rows 0 and 10 have their Sanshutsuchi converted; the other rows keep their computed
      ' ratios as they are.
      Select Case lintCnt

        Case 0, 10 ' 売上高、従業員1人あたり売上高
          rdtZaiBunsekiRow.Sanshutsuchi_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_5, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_4, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_3, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_2, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_1, "4")

      End Select

      rdtZaiBunsekiRow = Nothing

    Next lintCnt

    Dim vdtZaiBunseki As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable = New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
    ' The new table takes the rows GetGridData places in it, and the loop below applies the same
    ' position-based unit rules to them.
    GetGridData(vdtZaiBunseki)

    For lintCntMei = 0 To vdtZaiBunseki.Rows.Count - 1

      Dim rdtZaiBunsekiRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow = vdtZaiBunseki(lintCntMei)

      'YENチェック
      '売上(X31) , 売上総利益(X32) , 経常利益(X11) の場合は千円単位で表示し、それ以外の科目は、表示単位を円単位に 
      Select Case lintCntMei

        ' Uses the same mapping as the first loop, with Keisanchi1 of rows 0, 2, 9 and 10 on "4".
        ' Changing one loop without the other would save the two tables in different units.
        Case 0 ' 売上高
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, "4")
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, "4")
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, "4")
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, "4")
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, "4")
        Case 2 'サービス残業考慮後経常利益
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, "4")
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, "4")
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, "4")
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, "4")
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, "4")
        Case 9, 10 ' 売上総利益、従業員1人あたり売上高
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, "4")
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, "4")
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, "4")
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, "4")
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, "4")
        Case Else
          rdtZaiBunsekiRow.Keisanchi1_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_5, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_4, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_3, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_2, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi1_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi1_1, fpParams.strKinGakuTaniCd)
      End Select

      Select Case lintCntMei

        Case 2 ' サービス残業考慮後経常利益
          rdtZaiBunsekiRow.Keisanchi2_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_5, "4")
          rdtZaiBunsekiRow.Keisanchi2_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_4, "4")
          rdtZaiBunsekiRow.Keisanchi2_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_3, "4")
          rdtZaiBunsekiRow.Keisanchi2_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_2, "4")
          rdtZaiBunsekiRow.Keisanchi2_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_1, "4")
        Case 9, 10 ' 売上総利益、従業員1人あたり売上高
          rdtZaiBunsekiRow.Keisanchi2_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_5, "4")
          rdtZaiBunsekiRow.Keisanchi2_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_4, "4")
          rdtZaiBunsekiRow.Keisanchi2_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_3, "4")
          rdtZaiBunsekiRow.Keisanchi2_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_2, "4")
          rdtZaiBunsekiRow.Keisanchi2_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_1, "4")
        Case Else
          rdtZaiBunsekiRow.Keisanchi2_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_5, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_4, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_3, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_2, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi2_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi2_1, fpParams.strKinGakuTaniCd)

      End Select

      Select Case lintCntMei

        Case 9 ' 売上総利益
          rdtZaiBunsekiRow.Keisanchi3_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_5, "4")
          rdtZaiBunsekiRow.Keisanchi3_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_4, "4")
          rdtZaiBunsekiRow.Keisanchi3_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_3, "4")
          rdtZaiBunsekiRow.Keisanchi3_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_2, "4")
          rdtZaiBunsekiRow.Keisanchi3_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_1, "4")
        Case Else
          rdtZaiBunsekiRow.Keisanchi3_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_5, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_4, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_3, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_2, fpParams.strKinGakuTaniCd)
          rdtZaiBunsekiRow.Keisanchi3_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Keisanchi3_1, fpParams.strKinGakuTaniCd)

      End Select

      Select Case lintCntMei

        Case 0, 10 ' 売上高、従業員1人あたり売上高
          rdtZaiBunsekiRow.Sanshutsuchi_5 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_5, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_4 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_4, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_3 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_3, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_2 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_2, "4")
          rdtZaiBunsekiRow.Sanshutsuchi_1 = Common.ChgYenTaniKingaku(rdtZaiBunsekiRow.Sanshutsuchi_1, "4")

      End Select

      rdtZaiBunsekiRow = Nothing

    Next lintCntMei


    ' Both tables go to basZaiBunseki.Save_ZaiBunseki together with mcstrFunctionID. On False the
    ' change flag stays set, so the form still counts as unsaved.
    If Not basZaiBunseki.Save_ZaiBunseki(dstKeisanchi, mcstrFunctionID, vdtZaiBunseki) Then
      Return False
    End If

    ' The flag is cleared only after the save call succeeds.
    fpParams.blnChangedValue = False
    Return True

  End Function


#End Region

#Region "ツールチップテキスト"

  ''' --------------------------------------------
  ''' <summary>
  '''   ツールチップテキストを設定するメソッド
  ''' </summary>
  ''' --------------------------------------------
  Private Sub setToolTip()

    ' Attaches trimmed texts to the three combos, both radio buttons and lblSettei, each from its
    ' own key with "1" as the second argument. Any exception goes to the caller.
    Try

      With ToolTip1

        .SetToolTip(cboGyoushu, Common.GetToolTipText("ZaiBunseki.Txt01", "1").Trim())
        .SetToolTip(cboKibo, Common.GetToolTipText("ZaiBunseki.Txt02", "1").Trim())
        .SetToolTip(cboChuBunrui, Common.GetToolTipText("ZaiBunseki.Txt03", "1").Trim())
        .SetToolTip(rdoChuBunrui, Common.GetToolTipText("ZaiBunseki.Txt05", "1").Trim())
        .SetToolTip(rdoKibo, Common.GetToolTipText("ZaiBunseki.Txt04", "1").Trim())
        .SetToolTip(lblSettei, Common.GetToolTipText("ZaiBunseki.Txt00", "1").Trim())

      End With

    Catch exp As Exception
      Throw exp
    End Try

  End Sub
#End Region

#Region "表計算コンボキー押下処理"

  ''' <summary>
  ''' All three combos share ToolTip1, so entering a combo sets the display time for every control
  ''' that uses it. The text is read as Decimal and converted with Convert.ToInt32, which rounds;
  ''' "5000" gives an AutoPopDelay of 5000 ms. Text that is not a number raises an exception, which
  ''' is handled by Common.ShowExErrorMsg.
  ''' </summary>
  Private Sub cboGyoushu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGyoushu.MouseEnter
    Try
      ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("ZaiBunseki.Sec01", "1")))

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  ''' <summary>
  ''' Works like the industry combo handler but reads the Sec02 key, for the size combo.
  ''' </summary>
  Private Sub cboKibo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKibo.MouseEnter
    Try
      ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("ZaiBunseki.Sec02", "1")))

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  ''' <summary>
  ''' Reads the Sec03 key, for the classification combo; the delay holds until another combo handler
  ''' sets it again.
  ''' </summary>
  Private Sub cboChuBunrui_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChuBunrui.MouseEnter
    Try
      ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("ZaiBunseki.Sec03", "1")))

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try
  End Sub


#End Region

End Class
