' Handles the manual-input checkbox and the forecast-reset button of the form, and defines the bit
' combinations that record which calculation formulas are selected. Ticking the checkbox unlocks
' thirteen numeric formula fields and hands their colouring to Set_ChengedColor_Panel; clearing it
' locks them and greys them out. The reset button restores the month count, reloads the selected
' formula's parameters and recolours the panel, closing the form if the reload fails.
Option Strict On

Partial Public Class frmJigHoshou01
    Inherits RiskAnalysis.frmBaseForm

#Region "　クラス内列挙体"
    ''' <summary>
    ''' Calc1, Calc2, Calc3 and Calc4 each own one bit (1, 2, 4, 8) and every other member is their
    ''' sum, e.g. Calc13 = 1 + 4 = 5 and Calc1234 = 15; there is no Flags attribute, so combined
    ''' values are plain integers.
    ''' </summary>
    Public Enum SelectCalc
        NoSelect = 0
        Calc1 = 1
        Calc2 = 2
        Calc12 = 3
        Calc3 = 4
        Calc13 = 5
        Calc23 = 6
        Calc123 = 7
        Calc4 = 8
        Calc14 = 9
        Calc24 = 10
        Calc124 = 11
        Calc34 = 12
        Calc134 = 13
        Calc234 = 14
        Calc1234 = 15
    End Enum
#End Region

    ''' <summary>
    ''' チェックボックスチェンジイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkManualInput_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkManualInput.CheckedChanged

        Dim blnReadOnly As Boolean
        Dim blnTabStop As Boolean
        Dim colBack As System.Drawing.Color

        ' Checked makes the fields editable and reachable by Tab; unchecked makes them read-only,
        ' skipped by Tab and light grey. numSiki2_04 is not in these lists, so its state does not
        ' follow the checkbox.
        If DirectCast(sender, CheckBox).Checked = True Then
            blnReadOnly = False
            blnTabStop = True
            colBack = System.Drawing.SystemColors.Window
        Else
            blnReadOnly = True
            blnTabStop = False
            colBack = System.Drawing.Color.LightGray
        End If

        numSiki1_01.ReadOnly = blnReadOnly
        numSiki1_02.ReadOnly = blnReadOnly
        numSiki1_03.ReadOnly = blnReadOnly
        numSiki2_01.ReadOnly = blnReadOnly
        numSiki2_02.ReadOnly = blnReadOnly
        numSiki2_03.ReadOnly = blnReadOnly
        numSiki3_01.ReadOnly = blnReadOnly
        numSiki3_02.ReadOnly = blnReadOnly
        numSiki3_03.ReadOnly = blnReadOnly
        numSiki3_04.ReadOnly = blnReadOnly
        numSiki4_01.ReadOnly = blnReadOnly
        numSiki4_02.ReadOnly = blnReadOnly
        numSiki4_03.ReadOnly = blnReadOnly

        numSiki1_01.TabStop = blnTabStop
        numSiki1_02.TabStop = blnTabStop
        numSiki1_03.TabStop = blnTabStop
        numSiki2_01.TabStop = blnTabStop
        numSiki2_02.TabStop = blnTabStop
        numSiki2_03.TabStop = blnTabStop
        numSiki3_01.TabStop = blnTabStop
        numSiki3_02.TabStop = blnTabStop
        numSiki3_03.TabStop = blnTabStop
        numSiki3_04.TabStop = blnTabStop
        numSiki4_01.TabStop = blnTabStop
        numSiki4_02.TabStop = blnTabStop
        numSiki4_03.TabStop = blnTabStop

        ' With editing enabled, the background colours come from Set_ChengedColor_Panel instead of
        ' one fixed colour.
        If DirectCast(sender, CheckBox).Checked = True Then
            '色設定処理呼び出し
            Set_ChengedColor_Panel()
        Else
            numSiki1_01.BackColor = colBack
            numSiki1_02.BackColor = colBack
            numSiki1_03.BackColor = colBack
            numSiki2_01.BackColor = colBack
            numSiki2_02.BackColor = colBack
            numSiki2_03.BackColor = colBack
            numSiki3_01.BackColor = colBack
            numSiki3_02.BackColor = colBack
            numSiki3_03.BackColor = colBack
            numSiki3_04.BackColor = colBack
            numSiki4_01.BackColor = colBack
            numSiki4_02.BackColor = colBack
            numSiki4_03.BackColor = colBack
        End If
    End Sub

    ''' <summary>
    ''' 予測初期化ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBackToYosokuInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToYosokuInit.Click

        Try
            '必要補償額月数の初期値をセット(12)
            numSiki2_04.Value = NC_CALC_NUM0_12

            '選択されている関数のパラメータを取得
            If Not SetRenkeiKingakuData() Then
                'パラメータ取得に失敗した場合は、終了
                mblnIsLoadError = True
                ' A failed parameter load marks the form as a load error and closes it; Exit Sub
                ' keeps the panel from being recoloured on a closing form.
                Me.Close()
                Exit Sub
            End If

            '色設定処理呼び出し
            Set_ChengedColor_Panel()
        Catch ex As Exception
            ' Exceptions only show a message; the form stays open with whatever values were
            ' already set.
            ShowExErrorMsg(ex)
        End Try

    End Sub

End Class
