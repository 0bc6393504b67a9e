' Keeps the profit-guarantee calculation form consistent while the user edits it. Input events
' recompute formula 4, copy shared inputs to the matching fields of other formulas, and fold the
' checked formula results into maximum, floored average and minimum results. Input fields are
' coloured when they differ from the originally loaded row. The same screen also saves the edits
' and manages tooltips. The shared flags mblnInitialize and mblnFormClose stop loading or closing
' from marking the form as changed through fpParams.blnChangedValue, which a successful save
' clears.
Option Strict Off
Option Explicit On

Partial Public Class frmJigHoshou01
  Inherits frmBaseForm

  ''' <summary>
  ''' One handler serves the three inputs of formula 4; sender tells which input fired.
  ''' </summary>
  Private Sub numSiki4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles numSiki4_01.ValueChanged, numSiki4_02.ValueChanged, numSiki4_03.ValueChanged

    Try
      ' The formula 4 result is recomputed before the initialization check, so numSiki4_04 is
      ' correct even while the form is loading. Any change to numSiki4_04 also raises
      ' chkCalc_CheckedChanged through its Handles list, which refreshes the combined results.
      Call ProcSiki4()
      If mblnInitialize = True Then
        Exit Sub
      End If

      ' Only numSiki4_01 and numSiki4_03 are copied to other formulas; numSiki4_02 stays local to
      ' formula 4.
      If DirectCast(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki4_01.Name Then
        ' The shared total is written to numSiki2_01 and also back to numSiki4_01 itself, with the
        ' value it already holds.
        Call SetSameValue_Husaisougaku(numSiki4_01.Value)
      End If

      If DirectCast(sender, GrapeCity.Win.Editors.GcNumber).Name = numSiki4_03.Name Then
        Call SetSameValue_Houjinkouryogaku(numSiki4_03.Value)
      End If

      ' Value changes raised while the form is closing are not counted as user edits.
      If mblnInitialize = True Or mblnFormClose = True Then
        Exit Sub
      End If
      ' Marks unsaved edits; cmdSave_Click resets this after a successful save.
      Me.fpParams.blnChangedValue = True

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub


  ''' <summary>
  ''' Computes (numSiki4_01 - numSiki4_02) * numSiki4_03, floors it to 0 decimals with
  ''' Common.MathFloor, then passes it through Common.AdjustToMaxMin with mintKeta. Example: (1000 -
  ''' 400) * 0.35 = 210, giving 210.
  ''' </summary>
  Private Sub ProcSiki4()
    numSiki4_04.Value = Common.AdjustToMaxMin(Common.MathFloor(((numSiki4_01.Value - numSiki4_02.Value) * numSiki4_03.Value), 0), mintKeta, 0)
    ' A negative product becomes 0. Example: (300 - 500) * 0.35 = -70, giving 0.
    If numSiki4_04.Value < 0 Then
      numSiki4_04.Value = 0
    End If
  End Sub


  ''' <summary>
  ''' 流動負債に同値指定
  ''' </summary>
  ''' <param name="vdecValue"></param>
  ''' <remarks></remarks>
  Private Sub SetSameValue_Ryudouhusai(ByVal vdecValue As Decimal)
    ' Keeps the current-liabilities input of formulas 1 and 3 identical.
    numSiki1_01.Value = vdecValue
    numSiki3_01.Value = vdecValue
  End Sub


  ''' <summary>
  ''' 法人項等額に同値指定
  ''' </summary>
  ''' <param name="vdecValue"></param>
  ''' <remarks></remarks>
  Private Sub SetSameValue_Houjinkouryogaku(ByVal vdecValue As Decimal)
    ' Four formulas share this rate input. When it is called from the numSiki4_03 handler, the
    ' last assignment rewrites numSiki4_03 with its own value.
    numSiki1_02.Value = vdecValue
    numSiki2_02.Value = vdecValue
    numSiki3_03.Value = vdecValue
    numSiki4_03.Value = vdecValue
  End Sub


  ''' <summary>
  ''' 負債総額に同値指定
  ''' </summary>
  ''' <param name="vdecValue"></param>
  ''' <remarks></remarks>
  Private Sub SetSameValue_Husaisougaku(ByVal vdecValue As Decimal)
    ' Keeps the total-liabilities input of formulas 2 and 4 identical.
    numSiki2_01.Value = vdecValue
    numSiki4_01.Value = vdecValue
  End Sub


  ''' <summary>
  ''' 年間給与総額に同値指定
  ''' </summary>
  ''' <param name="vdecValue"></param>
  ''' <remarks></remarks>
  Private Sub SetSameValue_Nenkankyuyosougaku(ByVal vdecValue As Decimal)
    ' Keeps the annual-salary input of formulas 1 and 3 identical.
    numSiki1_03.Value = vdecValue
    numSiki3_04.Value = vdecValue
  End Sub


  ''' <summary>
  ''' Runs when any formula result or any of the four check boxes changes. The checked formulas form
  ''' a bit mask, and the mask selects the combination. numResult01 gets the largest selected
  ''' result, numResult02 their average floored to a whole number, and numResult03 the smallest.
  ''' With nothing checked all three become 0. With one formula checked all three equal that
  ''' formula's result.
  ''' </summary>
  Private Sub chkCalc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles numSiki1_04.ValueChanged, numSiki2_05.ValueChanged, numSiki3_05.ValueChanged, numSiki4_04.ValueChanged, _
          chkCalc1.CheckedChanged, chkCalc2.CheckedChanged, chkCalc3.CheckedChanged, chkCalc4.CheckedChanged

    Try
      Dim decKeisan1 As Decimal = numSiki1_04.Value
      Dim decKeisan2 As Decimal = numSiki2_05.Value
      Dim decKeisan3 As Decimal = numSiki3_05.Value
      Dim decKeisan4 As Decimal = numSiki4_04.Value
      ' Bits are 1 for formula 1, 2 for formula 2, 4 for formula 3 and 8 for formula 4. For
      ' example, checking formulas 1 and 3 gives 1 + 4 = 5.
      Dim intCalc As Integer = 0

      '計算対象の設定
      If chkCalc1.Checked = True Then
        intCalc = intCalc + 1
      End If
      If chkCalc2.Checked = True Then
        intCalc = intCalc + 2
      End If
      If chkCalc3.Checked = True Then
        intCalc = intCalc + 4
      End If
      If chkCalc4.Checked = True Then
        intCalc = intCalc + 8
      End If

      '計算して計算結果へセット
      Select Case intCalc
        Case 0
          numResult01.Value = 0
          numResult02.Value = 0
          numResult03.Value = 0
        Case 1
          numResult01.Value = decKeisan1
          numResult02.Value = decKeisan1
          numResult03.Value = decKeisan1
        Case 2
          numResult01.Value = decKeisan2
          numResult02.Value = decKeisan2
          numResult03.Value = decKeisan2
        Case 3
          numResult01.Value = System.Math.Max(decKeisan1, decKeisan2)
          ' Example: results 101 and 200 average to 150.5, which is floored to 150.
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan2, 2), 0)
          numResult03.Value = System.Math.Min(decKeisan1, decKeisan2)
        Case 4
          numResult01.Value = decKeisan3
          numResult02.Value = decKeisan3
          numResult03.Value = decKeisan3
        Case 5
          numResult01.Value = System.Math.Max(decKeisan1, decKeisan3)
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan3, 2), 0)
          numResult03.Value = System.Math.Min(decKeisan1, decKeisan3)
        Case 6
          numResult01.Value = System.Math.Max(decKeisan2, decKeisan3)
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan2 + decKeisan3, 2), 0)
          numResult03.Value = System.Math.Min(decKeisan2, decKeisan3)
        Case 7
          ' decKeisan2 appears in both pairs; this does not change the maximum of the three
          ' values.
          numResult01.Value = System.Math.Max(System.Math.Max(decKeisan1, decKeisan2), System.Math.Max(decKeisan2, decKeisan3))
          ' Example: 100, 200 and 301 sum to 601, and 601 / 3 = 200.33, which is floored to 200.
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan2 + decKeisan3, 3), 0)
          numResult03.Value = System.Math.Min(System.Math.Min(decKeisan1, decKeisan2), System.Math.Min(decKeisan2, decKeisan3))
        Case 8
          numResult01.Value = decKeisan4
          numResult02.Value = decKeisan4
          numResult03.Value = decKeisan4
        Case 9
          numResult01.Value = System.Math.Max(decKeisan1, decKeisan4)
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan4, 2), 0)
          numResult03.Value = System.Math.Min(decKeisan1, decKeisan4)
        Case 10
          numResult01.Value = System.Math.Max(decKeisan2, decKeisan4)
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan2 + decKeisan4, 2), 0)
          numResult03.Value = System.Math.Min(decKeisan2, decKeisan4)
        Case 11
          numResult01.Value = System.Math.Max(System.Math.Max(decKeisan1, decKeisan2), System.Math.Max(decKeisan2, decKeisan4))
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan2 + decKeisan4, 3), 0)
          numResult03.Value = System.Math.Min(System.Math.Min(decKeisan1, decKeisan2), System.Math.Min(decKeisan2, decKeisan4))
        Case 12
          numResult01.Value = System.Math.Max(decKeisan3, decKeisan4)
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan3 + decKeisan4, 2), 0)
          numResult03.Value = System.Math.Min(decKeisan3, decKeisan4)
        Case 13
          numResult01.Value = System.Math.Max(System.Math.Max(decKeisan1, decKeisan3), System.Math.Max(decKeisan3, decKeisan4))
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan3 + decKeisan4, 3), 0)
          numResult03.Value = System.Math.Min(System.Math.Min(decKeisan1, decKeisan3), System.Math.Min(decKeisan3, decKeisan4))
        Case 14
          numResult01.Value = System.Math.Max(System.Math.Max(decKeisan2, decKeisan3), System.Math.Max(decKeisan3, decKeisan4))
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan2 + decKeisan3 + decKeisan4, 3), 0)
          numResult03.Value = System.Math.Min(System.Math.Min(decKeisan2, decKeisan3), System.Math.Min(decKeisan3, decKeisan4))
        Case 15
          numResult01.Value = System.Math.Max(System.Math.Max(decKeisan1, decKeisan2), System.Math.Max(decKeisan3, decKeisan4))
          ' All four checked is mask 15; the sum of the four results is divided by 4 and floored.
          numResult02.Value = Common.MathFloor(Decimal.Divide(decKeisan1 + decKeisan2 + decKeisan3 + decKeisan4, 4), 0)
          numResult03.Value = System.Math.Min(System.Math.Min(decKeisan1, decKeisan2), System.Math.Min(decKeisan3, decKeisan4))
      End Select

      ' The results above are refreshed even during loading or closing; only the unsaved-changes
      ' flag is skipped.
      If mblnInitialize = True Or mblnFormClose = True Then
        Exit Sub
      End If

      ' A change of which formulas are combined counts as an unsaved edit, just like an input
      ' change.
      Me.fpParams.blnChangedValue = True

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub


  '********************************************************************************
  '*    処理目的      :  連携ボタン処理時に数式に色を設定
  '********************************************************************************
  Private Sub Set_ChengedColor_Panel()

    Try

      ' The comparison baseline is the first row of mdttRkSetJigHoshouOrg; an empty table raises
      ' an exception, which is rethrown to the caller.
      Dim rowCurr As dstJigHoshou01.TDJIGYOHOSHOKANIRow
      rowCurr = mdttRkSetJigHoshouOrg(0)

      '手入力の場合のみ背景色
      If chkManualInput.Checked = True Then
        '計算１-----------------------------------------------------------------------------
        Call Set_ChengedColor(numSiki1_01.Value, Common.ChgTaniKingaku(rowCurr.Cal1RyudoFusai, Me.fpParams.strKinGakuTaniCd), numSiki1_01)
        ' Rate fields are compared after flooring both sides to 2 places, so 0.345 and 0.349 both
        ' compare as 0.34 and the field is not coloured. Amount fields are instead compared
        ' against the stored value converted by ChgTaniKingaku with the current money-unit code.
        Call Set_ChengedColor(Common.MathFloor(numSiki1_02.Value, 2), Common.MathFloor(rowCurr.Cal1HoujinKoryoGaku, 2), numSiki1_02)
        Call Set_ChengedColor(numSiki1_03.Value, Common.ChgTaniKingaku(rowCurr.Cal1JugyoinKyuyoSoGaku, Me.fpParams.strKinGakuTaniCd), numSiki1_03)

        '計算２-----------------------------------------------------------------------------
        Call Set_ChengedColor(numSiki2_01.Value, Common.ChgTaniKingaku(rowCurr.Cal2FusaiSoGaku, Me.fpParams.strKinGakuTaniCd), numSiki2_01)
        Call Set_ChengedColor(Common.MathFloor(numSiki2_02.Value, 2), Common.MathFloor(rowCurr.Cal2HoujinKoryoGaku, 2), numSiki2_02)
        Call Set_ChengedColor(numSiki2_03.Value, Common.ChgTaniKingaku(rowCurr.Cal2UriageDaka, Me.fpParams.strKinGakuTaniCd), numSiki2_03)
      End If
      ' The required-months field sits outside the manual-input check, so it is compared whichever
      ' way the amounts were entered.
      Call Set_ChengedColor(numSiki2_04.Value, rowCurr.Cal2HitsuyoTsukisu, numSiki2_04)

      '計算３-----------------------------------------------------------------------------
      If chkManualInput.Checked = True Then
        Call Set_ChengedColor(numSiki3_01.Value, Common.ChgTaniKingaku(rowCurr.Cal3RyudoFusai, Me.fpParams.strKinGakuTaniCd), numSiki3_01)
        Call Set_ChengedColor(numSiki3_02.Value, Common.ChgTaniKingaku(rowCurr.Cal3KoteiFusai, Me.fpParams.strKinGakuTaniCd), numSiki3_02)
        Call Set_ChengedColor(Common.MathFloor(numSiki3_03.Value, 2), Common.MathFloor(rowCurr.Cal3HoujinKoryoGaku, 2), numSiki3_03)
        Call Set_ChengedColor(numSiki3_04.Value, Common.ChgTaniKingaku(rowCurr.Cal3JugyoinKyuyoSoGaku, Me.fpParams.strKinGakuTaniCd), numSiki3_04)

        '計算４-----------------------------------------------------------------------------
        Call Set_ChengedColor(numSiki4_01.Value, Common.ChgTaniKingaku(rowCurr.Cal4FusaiSoGaku, Me.fpParams.strKinGakuTaniCd), numSiki4_01)
        Call Set_ChengedColor(numSiki4_02.Value, Common.ChgTaniKingaku(rowCurr.Cal4RyudoShisan, Me.fpParams.strKinGakuTaniCd), numSiki4_02)
        Call Set_ChengedColor(Common.MathFloor(numSiki4_03.Value, 2), Common.MathFloor(rowCurr.Cal4HoujinKoryoGaku, 2), numSiki4_03)
      End If

      rowCurr = Nothing

    Catch ex As Exception
      Throw ex
    End Try

  End Sub


  '********************************************************************************
  '*    処理目的      :  値が異なるならコントロール色の設定
  '********************************************************************************
  Private Sub Set_ChengedColor(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlControl As System.Windows.Forms.Control)
    ' Both values are compared as strings. Nothing and DBNull both become an empty string, so they
    ' match each other. Decimal.ToString keeps scale, so 1.5 and 1.50 do not match.
    Dim strValue1 As String = String.Empty
    Dim strValue2 As String = String.Empty

    Try
      'vobjValue1とvobjValue2の値を代入
      If Not (vobjValue1 Is Nothing) And Not (vobjValue1 Is DBNull.Value) Then
        strValue1 = vobjValue1.ToString()
      End If
      If Not (vobjValue2 Is Nothing) And Not (vobjValue2 Is DBNull.Value) Then
        strValue2 = vobjValue2.ToString()
      End If

      If Not strValue1.Equals(strValue2) Then
        ' A differing value gets the shared changed colour. A field edited back to its original
        ' value returns to white on the next call.
        rctlControl.BackColor = Common.SetChangedBackColor()
      Else
        rctlControl.BackColor = Color.White
      End If

    Catch ex As Exception
      Throw ex
    End Try
  End Sub


  ''' <summary>
  ''' The Save button and the Save menu item share this handler.
  ''' </summary>
  Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click, mnuSave.Click

    Try
      Dim blnRet As Boolean

      blnRet = SaveData()
      ' On a failed save no message is shown and the unsaved-changes flag stays set.
      If blnRet = False Then
        Exit Sub
      End If

      MessageBox.Show("保存しました。" & vbCrLf & "右上のシミュレーションTopより戻って下さい。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)

      ' Clears the flag set by the ValueChanged handlers now that the data is stored.
      Me.fpParams.blnChangedValue = False
      cboNen.Focus()

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub


  Private Function SaveData() As Boolean

    Dim rkSetJigHoshou As New dstJigHoshou01.TDJIGYOHOSHOKANIDataTable
    ' Fills a new table from the screen with SetJigHoshoKaniData, passing "2" as its second
    ' argument.
    Call SetJigHoshoKaniData(rkSetJigHoshou, "2")

    ' The originally loaded table and the new one are both handed to the update routine with this
    ' screen's function ID. Exceptions are not caught here and reach cmdSave_Click's handler.
    If basJigHoshou01.funcUpdateJigHoshoKani(mdttRkSetJigHoshouOrg, rkSetJigHoshou, mcstrFunctionID) = False Then
      Return False
    End If

    Return True

  End Function


  ''' <summary>
  ''' Reloads the linked amounts through SetRenkeiKingakuData.
  ''' </summary>
  Private Sub cmdDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisp.Click

    Try
      If SetRenkeiKingakuData() = False Then
        ' A load failure is recorded in mblnIsLoadError before the form closes, so the screen is
        ' not left open with partial data.
        mblnIsLoadError = True
        Me.Close()
        Exit Sub
      End If

      numSiki1_01.Focus()

    Catch ex As Exception
      Call Common.ShowExErrorMsg(ex)
    End Try

  End Sub


  '********************************************************************************
  '*    処理目的      :  ツールチップ設定
  '********************************************************************************
  Private Sub setToolTip()

    Try
      ' Each screen area shares one tooltip text: Txt01 for the year, use-value and
      ' calculation-selection controls, and Txt02 and Txt03 for formulas 1 and 2. Formulas 3 and 4
      ' both use Txt04.
      With ToolTip1
        '全体
        .SetToolTip(cboNen, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        .SetToolTip(cboUseValue, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        .SetToolTip(grpCalc, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        .SetToolTip(chkCalc1, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        .SetToolTip(chkCalc2, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        .SetToolTip(chkCalc3, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        .SetToolTip(chkCalc4, Common.GetToolTipText("JigHoshou01.Txt01", "1").Trim)
        '計算１
        .SetToolTip(numSiki1_01, Common.GetToolTipText("JigHoshou01.Txt02", "1").Trim)
        .SetToolTip(numSiki1_02, Common.GetToolTipText("JigHoshou01.Txt02", "1").Trim)
        .SetToolTip(numSiki1_03, Common.GetToolTipText("JigHoshou01.Txt02", "1").Trim)
        .SetToolTip(numSiki1_04, Common.GetToolTipText("JigHoshou01.Txt02", "1").Trim)
        '計算２
        .SetToolTip(numSiki2_01, Common.GetToolTipText("JigHoshou01.Txt03", "1").Trim)
        .SetToolTip(numSiki2_02, Common.GetToolTipText("JigHoshou01.Txt03", "1").Trim)
        .SetToolTip(numSiki2_03, Common.GetToolTipText("JigHoshou01.Txt03", "1").Trim)
        .SetToolTip(numSiki2_04, Common.GetToolTipText("JigHoshou01.Txt03", "1").Trim)
        .SetToolTip(numSiki2_05, Common.GetToolTipText("JigHoshou01.Txt03", "1").Trim)
        '計算３
        .SetToolTip(numSiki3_01, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki3_02, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki3_03, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki3_04, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki3_05, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        '計算４
        .SetToolTip(numSiki4_01, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki4_02, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki4_03, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
        .SetToolTip(numSiki4_04, Common.GetToolTipText("JigHoshou01.Txt04", "1").Trim)
      End With

    Catch ex As Exception
      Throw ex
    End Try

  End Sub

  Private Sub pnlArea2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles pnlArea2.MouseEnter, cboNen.MouseEnter, cboUseValue.MouseEnter, _
       grpCalc.MouseEnter, chkCalc1.MouseEnter, chkCalc2.MouseEnter, chkCalc3.MouseEnter, chkCalc4.MouseEnter, _
       cmdDisp.MouseEnter

    Try
      ' The tooltip display time is read as text and converted with CDec and then CInt. A
      ' non-numeric setting raises an exception, which is shown as an error message while the
      ' tooltip keeps its previous delay.
      ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("JigHoshou01.Sec01", "1")))
    Catch ex As Exception
      Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  Private Sub numSiki1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles numSiki1_01.MouseEnter, numSiki1_02.MouseEnter, numSiki1_03.MouseEnter, numSiki1_04.MouseEnter
    Try
      ' Formula 1 fields use their own display-time key, Sec02.
      ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("JigHoshou01.Sec02", "1")))
    Catch ex As Exception
      Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  Private Sub numSiki2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles numSiki2_01.MouseEnter, numSiki2_02.MouseEnter, numSiki2_03.MouseEnter, numSiki2_04.MouseEnter _
  , numSiki2_05.MouseEnter
    Try
      ' Formula 2 fields use the Sec03 display-time key.
      ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("JigHoshou01.Sec03", "1")))
    Catch ex As Exception
      Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  Private Sub numSiki3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles numSiki3_01.MouseEnter, numSiki3_02.MouseEnter, numSiki3_03.MouseEnter, numSiki3_04.MouseEnter _
  , numSiki3_05.MouseEnter
    Try
      ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("JigHoshou01.Sec04", "1")))
    Catch ex As Exception
      Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  Private Sub numSiki4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
   Handles numSiki4_01.MouseEnter, numSiki4_02.MouseEnter, numSiki4_03.MouseEnter, numSiki4_04.MouseEnter
    Try
      ' Formula 4 reuses the Sec04 key of formula 3, matching the shared Txt04 tooltip text.
      ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText("JigHoshou01.Sec04", "1")))
    Catch ex As Exception
      Common.ShowExErrorMsg(ex)
    End Try
  End Sub

  Private Sub control_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
  pnlArea2.MouseLeave, _
  numSiki1_01.MouseLeave, numSiki1_02.MouseLeave, numSiki1_03.MouseLeave, numSiki1_04.MouseLeave, _
  numSiki2_01.MouseLeave, numSiki2_02.MouseLeave, numSiki2_03.MouseLeave, numSiki2_04.MouseLeave, _
  numSiki2_05.MouseLeave, _
  numSiki3_01.MouseLeave, numSiki3_02.MouseLeave, numSiki3_03.MouseLeave, numSiki3_04.MouseLeave, _
  numSiki3_05.MouseLeave, _
  numSiki4_01.MouseLeave, numSiki4_02.MouseLeave, numSiki4_03.MouseLeave, numSiki4_04.MouseLeave, _
  cboNen.MouseLeave, cboUseValue.MouseLeave, _
  grpCalc.MouseLeave, chkCalc1.MouseLeave, chkCalc2.MouseLeave, chkCalc3.MouseLeave, chkCalc4.MouseLeave, _
  cmdDisp.MouseLeave

    Try
      ' Leaving any of these controls restores the default display time from the key
      ' mcstrDefaultValue, undoing the per-area delay set on MouseEnter.
      ToolTip1.AutoPopDelay = CInt(CDec(Common.GetToolTipText(mcstrDefaultValue, "1")))
      ' Switching Active off and back on hides any tooltip still shown and leaves tooltips enabled
      ' for the next hover.
      ToolTip1.Active = False
      ToolTip1.Active = True
    Catch ex As Exception
      Common.ShowExErrorMsg(ex)
    End Try

  End Sub

End Class
