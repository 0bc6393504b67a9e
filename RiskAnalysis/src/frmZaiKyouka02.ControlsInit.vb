' Sets up the risk simulation form's controls and loads what it shows. The setup methods apply
' shared colors, clear and gray out the twelve display-only numeric fields, and prepare the scroll
' bars, the money unit and the three code combos. SetDspData reads the analysis header, the name
' and ratio masters, and the linked client, premise, state and calculation-header tables into
' member fields, then picks new-data or edit display. The event handlers run only while
' bolValueChanged is True. They keep each scroll bar and its numeric field in step, set
' fpParams.blnChangedValue when an input changes, and recompute the simulation table and the
' cancellation loss with the effective tax rate that SetDspData loaded.
Option Explicit On

Partial Public Class frmZaiKyouka02
    Inherits frmBaseForm

#Region "メンバー変数"

    ''' <summary>
    ''' Gives the form's labels the shared label colors, then gives the fixed rows and columns of
    ''' all six grids the same back and fore colors, so grid headings match the labels.
    ''' </summary>
    Private Sub SetColors()
        Call Common.SetLabelColor(Me)
        With Me.grdRieki
            .Styles.Fixed.BackColor = Common.SetLabelBackColor()
            .Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        End With
        With Me.grdHenreiRitu
            .Styles.Fixed.BackColor = Common.SetLabelBackColor()
            .Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        End With
        With Me.grdResSimulation
            .Styles.Fixed.BackColor = Common.SetLabelBackColor()
            .Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        End With
        With Me.grdHenreiKingaku
            .Styles.Fixed.BackColor = Common.SetLabelBackColor()
            .Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        End With
        With Me.grdRiekiTaxSagaku
            .Styles.Fixed.BackColor = Common.SetLabelBackColor()
            .Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        End With
        With Me.grdSonsitu
            .Styles.Fixed.BackColor = Common.SetLabelBackColor()
            .Styles.Fixed.ForeColor = Common.SetLabelForeColor()
        End With
    End Sub

    ''' <summary>
    ''' Empties the same twelve display-only fields that SetNumTextReadOnly and SetNumTextColoer
    ''' handle. numNenHokenryou is not in any of these lists. A field added to one list belongs in
    ''' all three.
    ''' </summary>
    Private Sub InitNumText()
        numSonkinRitu.Clear()
        numKaiyakunen.Clear()
        numHokenRuikei.Clear()
        numHenreiGaku.Clear()
        numSetuzeiGaku.Clear()
        numFutanHokenGaku.Clear()
        numFutanHokenRitu.Clear()
        numHokenRuikeiKai.Clear()
        numHenreiGakuKai.Clear()
        numSetuzeiGakuKai.Clear()
        numFutanHokenGakuKai.Clear()
        numFutanHokenRituKai.Clear()
    End Sub

    ''' <summary>
    ''' 数値コントロールは読み込み専用とする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNumTextReadOnly()
        ' Read-only stops typing only. numSonkinRitu and numKaiyakunen still change when the
        ' scroll handlers below assign their Value.
        numSonkinRitu.ReadOnly = True
        numKaiyakunen.ReadOnly = True
        numHokenRuikei.ReadOnly = True
        numHenreiGaku.ReadOnly = True
        numSetuzeiGaku.ReadOnly = True
        numFutanHokenGaku.ReadOnly = True
        numFutanHokenRitu.ReadOnly = True
        numHokenRuikeiKai.ReadOnly = True
        numHenreiGakuKai.ReadOnly = True
        numSetuzeiGakuKai.ReadOnly = True
        numFutanHokenGakuKai.ReadOnly = True
        numFutanHokenRituKai.ReadOnly = True
        ' The gray display color is applied right after the read-only flag, so every locked field
        ' is marked the same way.
        Call SetNumTextColoer()
    End Sub

    ''' <summary>
    ''' ReadOnlyの数値にはグレーカラーを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNumTextColoer()
        numSonkinRitu.BackColor = Common.SetDispItemBackColor()
        numKaiyakunen.BackColor = Common.SetDispItemBackColor()
        numHokenRuikei.BackColor = Common.SetDispItemBackColor()
        numHenreiGaku.BackColor = Common.SetDispItemBackColor()
        numSetuzeiGaku.BackColor = Common.SetDispItemBackColor()
        numFutanHokenGaku.BackColor = Common.SetDispItemBackColor()
        numFutanHokenRitu.BackColor = Common.SetDispItemBackColor()
        numHokenRuikeiKai.BackColor = Common.SetDispItemBackColor()
        numHenreiGakuKai.BackColor = Common.SetDispItemBackColor()
        numSetuzeiGakuKai.BackColor = Common.SetDispItemBackColor()
        numFutanHokenGakuKai.BackColor = Common.SetDispItemBackColor()
        numFutanHokenRituKai.BackColor = Common.SetDispItemBackColor()
    End Sub

    ''' <summary>
    ''' Caps the annual premium input at the maximum for the working money unit. The allowed integer
    ''' digits come from the length of that maximum's text, so a maximum whose text is 99999999
    ''' allows 8 digits. This reads mstrDefKinGakuTaniCd, which InitKingakuTani sets, so it must run
    ''' after that method.
    ''' </summary>
    Private Sub SetNumTextMaxMinValue()
        With numNenHokenryou
            .MaxValue = Common.GetNumMaxValue(mstrDefKinGakuTaniCd)
            .Fields.IntegerPart.MaxDigits = .MaxValue.ToString.Length
        End With
    End Sub

    ''' <summary>
    ''' Gives each scroll bar the same starting value as its numeric field. The ratio bar starts at
    ''' 0 and moves in steps of 5. The cancellation-year bar starts at 5, moves in steps of 1 and
    ''' cannot go below 1.
    ''' </summary>
    Private Sub InitScrollBar()
        With scrSonkinRitu
            .Value = 0
            .SmallChange = 5
            .LargeChange = 5
            .Minimum = 0
            .Maximum = mcintSonkinRitu_Maximum
        End With
        ' Assigning Value raises the ValueChanged handlers below; they recalculate only if
        ' bolValueChanged is already True.
        numSonkinRitu.Value = 0D

        With Me.scrKaiyakunen
            .Value = 5
            .SmallChange = 1
            .LargeChange = 1
            .Minimum = 1
            .Maximum = mcintKaiyakunen_Maximum
        End With
        numKaiyakunen.Value = 5D

    End Sub

    ''' <summary>
    ''' 金額単位の編集
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitKingakuTani()
        ' The working unit code lives in mstrDefKinGakuTaniCd, while fpParams.strKinGakuTaniCd
        ' keeps the caller's code. The decimal digits kept in mintKeta and both unit labels follow
        ' the working code.
        Dim vstrTani As String = String.Empty
        mstrDefKinGakuTaniCd = fpParams.strKinGakuTaniCd
        ' Expects fpParams.strKinGakuTaniCd to be set. A Nothing value would make the Equals call
        ' raise NullReferenceException.
        If fpParams.strKinGakuTaniCd.Equals("1") Then
            mstrDefKinGakuTaniCd = "2"      '円⇒千円に変更
        End If
        'mstrDefKinGakuTaniCdから小数点以下の保持桁数を求める
        mintKeta = Common.GetKingakuKetaSu(mstrDefKinGakuTaniCd)
        'mstrDefKinGakuTaniCdから単位名称を求める
        vstrTani = basZaiKyouka02.GetKinGakuTani(mstrDefKinGakuTaniCd)
        ' Both labels show the same unit name; the heading wraps it in full-width parentheses and
        ' the premium label shows it bare.
        lblKingakuTani.Text = "（単位：" & vstrTani & "）"
        lblNenHokenryouTani.Text = vstrTani
    End Sub

    ''' <summary>
    ''' コンボボックスコントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitCboCtl()
        ' The three combos are loaded the same way. If the Select call returns False, the combo is
        ' skipped with no message. If it returns no rows, a warning is shown and the combo stays
        ' empty. Otherwise column 0 becomes the hidden value, column 1 the visible text at the
        ' combo's width, and a default code is preselected.
        Dim vdtTMSIYOUNENSU As dstZaiKyouka02.TMSIYOUNENSUDataTable
        Dim vdtTMSIYOUTI As dstZaiKyouka02.TMSIYOUTIDataTable
        Dim vdtTmHenreiType As dstZaiKyouka02.TMHENREITYPEDataTable

        '基データの分析区分（通常:1or特殊:2)を取得する
        mstrKityuDataCd = CalcKmkKingaku.funcSelectKityuDataKbn(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
        ' An empty kind code means no analysis header was found. That is fatal: this method has no
        ' handler, so the exception goes to its caller.
        If mstrKityuDataCd.Equals(String.Empty) Then
            Throw New Exception("分析ヘッダーデータが存在しません。")
        End If

        '耐用年数のロード
        cboShiyouNensu.Items.Clear()

        vdtTMSIYOUNENSU = New dstZaiKyouka02.TMSIYOUNENSUDataTable
        If basZaiKyouka02.Select_tmSiyouNensu(vdtTMSIYOUNENSU) = True Then
            If vdtTMSIYOUNENSU.Rows.Count = 0 Then
                Call MessageBox.Show("使用年数が存在しません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                With cboShiyouNensu
                    .DataSource = vdtTMSIYOUNENSU
                    .TextSubItemIndex = 1
                    .ValueSubItemIndex = 0
                    .ListColumns(0).Visible = False
                    .ListColumns(1).Width = .Width
                End With
                ' The default usage-years code "5" is copied into mstrShiyouNensuCd. If the table
                ' is empty, the member keeps its earlier value.
                cboShiyouNensu.SelectedValue = "5"
                mstrShiyouNensuCd = CType(Me.cboShiyouNensu.SelectedValue, String)
            End If
        End If

        '使用値のロード
        cboShiyouchi.Items.Clear()

        vdtTMSIYOUTI = New dstZaiKyouka02.TMSIYOUTIDataTable
        If basZaiKyouka02.Select_tmSiyouti(vdtTMSIYOUTI) = True Then
            If vdtTMSIYOUTI.Rows.Count = 0 Then
                Call MessageBox.Show("使用値が存在しません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                With cboShiyouchi
                    .DataSource = vdtTMSIYOUTI
                    .TextSubItemIndex = 1
                    .ValueSubItemIndex = 0
                    .ListColumns(0).Visible = False
                    .ListColumns(1).Width = .Width
                End With
                ' Default usage-value code "2". cmdDsp_Click later compares the current selection
                ' with the stored header row.
                cboShiyouchi.SelectedValue = "2"
                mstrShiyouchiCd = CType(Me.cboShiyouchi.SelectedValue, String)
            End If
        End If

        '返戻率区分のロード
        vdtTmHenreiType = New dstZaiKyouka02.TMHENREITYPEDataTable
        If basZaiKyouka02.Select_tmHenreiType(vdtTmHenreiType) = True Then
            If vdtTmHenreiType.Rows.Count = 0 Then
                Call MessageBox.Show("返戻率区分が存在しません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                With cboHenreiType
                    .DataSource = vdtTmHenreiType
                    .TextSubItemIndex = 1
                    .ValueSubItemIndex = 0
                    .ListColumns(0).Visible = False
                    .ListColumns(1).Width = .Width
                End With
                ' mstrDspCvTypeValue is set from the same literal as the selection.
                ' cboCvType_SelectedIndexChanged keeps it in step with later selections.
                cboHenreiType.SelectedValue = "1"
                mstrDspCvTypeValue = "1"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every column of the ratio grid uses the numHenreiRitu control as its cell editor, so edits
    ''' in any cell go through that numeric control.
    ''' </summary>
    Private Sub InitgrdHenreiRitu()
        For intCol As Integer = 0 To grdHenreiRitu.Cols.Count - 1
            grdHenreiRitu.Cols(intCol).Editor = numHenreiRitu
        Next
    End Sub

    ''' <summary>
    ''' セット内容を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetDspData() As Boolean
        Dim dtTDRENKEIState As dstComDataUpdate.TDBUNSEKISTATEDataTable

        ' Starts in edit mode (2). The checks below switch to new-data mode (1) when there is no
        ' state row, when the recalc code is "1", or when there are no linked calculation-header
        ' rows.
        mintExecMode = 2
        '分析ヘッダー情報
        Dim tdBunsekiInfo As dstZaiKyouka02.TDBUNSEKIHDataTable = New dstZaiKyouka02.TDBUNSEKIHDataTable()
        '分析ヘッダー情報
        If basZaiKyouka02.Select_BunsekiInfo(fpParams.strLicenseNo, fpParams.decBunsekiRenban, tdBunsekiInfo) = False Then
            ' There are two failure paths. A False from a Select call returns False with no
            ' message and leaves the reaction to the caller. An empty result that the form cannot
            ' work without raises an exception.
            Return False
        End If
        If tdBunsekiInfo.Rows.Count = 0 Then
            Throw New Exception("分析ヘッダーが存在しません。")
        End If
        ' Only the first header row is used; its PL selection code later filters SelYouyakuKmkNml
        ' lookups and is passed to both display modes.
        mstrHoujinPlSelKbnCd = tdBunsekiInfo(0).HoujinPlSelKbnCd  '法人PL選択区分コード

        '要約科目マスタの取得（要約科目名称を取得するため）
        If basZaiKyouka02.Select_tmYouyakuKmk(mdtTMYOUYAKUKMK) = False Then
            Return False
        End If
        If mdtTMYOUYAKUKMK.Rows.Count = 0 Then
            Throw New Exception("要約科目マスタを設定していません。")
        End If

        '固有科目名称マスタの取得（固有科目名称を取得するため）
        If basZaiKyouka02.Select_tmZaiKyoukaCalcUniqueKmk(mdtTMZAIKYOUKAKMK) = False Then
            Return False
        End If
        If mdtTMZAIKYOUKAKMK.Rows.Count = 0 Then
            Throw New Exception("固有科目名称マスタを設定していません。")
        End If

        '返戻率マスタの取得
        If basZaiKyouka02.Select_tmHenreiRitu(mdtTMHENREIRITU) = False Then
            Return False
        End If
        If mdtTMHENREIRITU.Rows.Count = 0 Then
            Throw New Exception("返戻率マスタを設定していません。")
        End If

        '顧問先・法人情報（連携編集）のSELECT
        Dim TDRENKEIHOUJINinfo As dstZaiKyouka02.TDRENKEIHOUJINDataTable = New dstZaiKyouka02.TDRENKEIHOUJINDataTable()
        If basZaiKyouka02.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2", TDRENKEIHOUJINinfo) = False Then
            Return False
        End If
        If TDRENKEIHOUJINinfo.Rows.Count = 0 Then
            Throw New Exception("顧問先・法人情報を入力してください。")
        Else
            ' The period count is kept for edit mode and labels the headers of three grids; see
            ' SetKisuu for how each column's period is derived.
            mdecKiSuu = TDRENKEIHOUJINinfo(0).KiSuu     '顧問先・連携情報からの期数取得
            Call SetKisuu(TDRENKEIHOUJINinfo(0).KiSuu, Me.grdRieki)
            Call SetKisuu(TDRENKEIHOUJINinfo(0).KiSuu, Me.grdResSimulation)
            Call SetKisuu(TDRENKEIHOUJINinfo(0).KiSuu, Me.grdSonsitu)
        End If

        '顧問先・前提条件情報（法人）（連携編集）のSELECT
        Dim TDRENKEIZENTEIJOKENinfo As dstZaiKyouka02.TDRENKEIZENTEIJOKENDataTable = New dstZaiKyouka02.TDRENKEIZENTEIJOKENDataTable()
        If basZaiKyouka02.Select_tdRenkeiZenteiJoken(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2", TDRENKEIZENTEIJOKENinfo) = False Then
            Return False
        End If
        If TDRENKEIZENTEIJOKENinfo.Rows.Count = 0 Then
            Throw New Exception("顧問先・前提条件を入力してください。")
        Else
            ' This effective tax rate is passed to every CalcSimulationSuii and CalcKaiyakuSonsitu
            ' call in this form.
            mdecJikkouZeiRitu = TDRENKEIZENTEIJOKENinfo(0).JikkouZeiRitu     '顧問先・前提条件からの実効税率の取得
        End If

        'シミュレーション集計の関数状態を取得する
        dtTDRENKEIState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo,
                                                fpParams.decBunsekiRenban,
                                                mcstrFunctionID)
        ' The state row for this function decides the mode. A missing row or recalc code "1" gives
        ' new-data mode; any other code keeps edit mode.
        If dtTDRENKEIState.Rows.Count = 0 Then
            mintExecMode = 1
        Else
            '再計算区分コード
            Select Case dtTDRENKEIState(0).ReCalcKbnCd
                Case "1"
                    mintExecMode = 1
                Case Else
                    mintExecMode = 2
            End Select
        End If

        '顧問先・資産簿価計算書（連携）のSELECT
        If basZaiKyouka02.Select_tdZaiKyoukaCalcHed(fpParams.strLicenseNo,
                                               fpParams.decBunsekiRenban,
                                               "1",
                                               mdtCALCHEDRenkei) = False Then
            Return False
        End If

        ' Even with edit mode chosen, an empty linked header table forces new-data mode. So
        ' SetDspDataEditMode is only reached when mdtCALCHEDRenkei has rows.
        If mdtCALCHEDRenkei.Rows.Count = 0 Then
            mintExecMode = 1
        End If

        ' New-data mode is built from the tax rate, and edit mode from the period count.
        Select Case mintExecMode
            Case 1
                Call SetDspDataNewMode(mstrHoujinPlSelKbnCd, mdecJikkouZeiRitu)
            Case Else
                Call SetDspDataEditMode(mstrHoujinPlSelKbnCd, mdecKiSuu)
        End Select

        Return True
    End Function

    ''' <summary>
    ''' 値変更時に呼ばれる 値が変わる契機が存在するかのフラグの設定を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numKaiyakunen.ValueChanged, numNenHokenryou.ValueChanged, numSonkinRitu.ValueChanged, numFutanHokenRitu.ValueChanged, numFutanHokenGaku.ValueChanged, numSetuzeiGaku.ValueChanged, numHenreiGaku.ValueChanged, numHokenRuikei.ValueChanged
        ' Shared by eight inputs to mark the form as changed. The five "Kai" display fields and
        ' numFutanHokenRitu's sibling fields outside that list do not set the flag. numSonkinRitu,
        ' numKaiyakunen and numNenHokenryou also have their own recalculating handler.
        Try
            '数値型のフォーカスによるバリュー変更では値が変わらない契機のためスキップする
            If bolValueChanged = False Then Exit Sub

            fpParams.blnChangedValue = True

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 年間保険料変更時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>シミュレーション推移表の値と解約損失を再計算する</remarks>
    Private Sub numNenHokenryou_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNenHokenryou.ValueChanged
        Try
            If bolValueChanged = False Then Exit Sub
            ' The simulation table is recomputed first, then the cancellation loss, both with the
            ' same tax rate, as in every other recalculating handler here.
            Call CalcSimulationSuii(mdecJikkouZeiRitu)
            Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 返戻率タイプ変更時に呼ばれる
    ''' 現在のコンボ50通り100通り等の変更された第2のコンボにより返戻率を変更する　連携分を含め全行数
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>シミュレーション推移表の値と解約損失を再計算する</remarks>
    Private Sub cboCvType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHenreiType.SelectedIndexChanged
        Try
            If bolValueChanged = False Then Exit Sub

            ' Marks the form as changed before any recalculation, so a failure further down still
            ' leaves the flag set.
            fpParams.blnChangedValue = True

            ' While this call runs, mstrDspCvTypeValue still holds the previously selected type;
            ' it is updated only on the next line.
            Call CvTypeChangeHenreiRitu(mdtCALCHENREIRITUShusei)   ' 変更後の返戻率（現在，既に存在する）連携設定を表示にセットする。
            mstrDspCvTypeValue = CType(Me.cboHenreiType.SelectedValue, String) 'Compoboxの変更された第2の値
            Call CalcSimulationSuii(mdecJikkouZeiRitu)
            Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 損金算入計上割合　スクロールバー使用時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub scrSonkinRitu_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrSonkinRitu.Scroll
        '******************************************************************************
        'scroll bar値がnumericUpDump値より少ない場合
        '   scrollbar値をnumericUpDump値に代入する。
        'scroll bar値がnumericUpDump値より大きい場合
        '   scrollbar値をnumericUpDump値に代入する。
        '******************************************************************************
        Try
            ' The Scroll event fires only on user movement of the bar, so this guard and copy run
            ' only for user input.
            If bolValueChanged = False Then Exit Sub

            ' This assignment raises numSonkinRitu's ValueChanged handlers, which set the changed
            ' flag and run the recalculation, so this handler does not recalculate itself.
            numSonkinRitu.Value = scrSonkinRitu.Value

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 損金算入計上割合　Value値が変更時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub numSonkinRitu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSonkinRitu.ValueChanged
        '******************************************************************************
        'numericUpDump値よりnumeric値が小さい場合
        '   numericUpDump値をnumeric値に代入する。
        'numericUpDump値よりnumeric値が大きい場合
        '   numericUpDump値をnumeric値に代入する。
        '
        'intNumValueはスクロールバーとのバインドのTYPEを合わすため変数を使用している。
        '******************************************************************************
        Try
            Dim intNumValue As Integer
            If bolValueChanged = False Then Exit Sub

            ' CType from Decimal to Integer uses banker's rounding: 12.5 becomes 12 and 13.5
            ' becomes 14.
            intNumValue = CType(numSonkinRitu.Value, Integer)

            ' Only values from 0 to 100 move the scroll bar. The
            ' recalculation below runs either way.
            If intNumValue <= 100 And intNumValue >= 0 Then
                ' Setting a scroll bar's Value in code raises no Scroll event, so this does not
                ' loop back into scrSonkinRitu_Scroll.
                scrSonkinRitu.Value = intNumValue
            End If
            Call CalcSimulationSuii(mdecJikkouZeiRitu)
            Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 解約年数　スクロールバー使用時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub scrKaiyakunen_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrKaiyakunen.Scroll
        '******************************************************************************
        'scroll bar値がnumericUpDump値より少ない場合
        '   scrollbar値をnumericUpDump値に代入する。
        'scroll bar値がnumericUpDump値より大きい場合
        '   scrollbar値をnumericUpDump値に代入する。
        '******************************************************************************
        Try
            If bolValueChanged = False Then Exit Sub

            ' As with the ratio bar, the numeric field's ValueChanged handlers do the flagging and
            ' recalculation.
            numKaiyakunen.Value = scrKaiyakunen.Value

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 解約年数　Value値が変更時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub numKaiyakunen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numKaiyakunen.ValueChanged
        '******************************************************************************
        'numericUpDump値よりnumeric値が小さい場合
        '   numericUpDump値をnumeric値に代入する。
        'numericUpDump値よりnumeric値が大きい場合
        '   numericUpDump値をnumeric値に代入する。
        '
        'intNumValueはスクロールバーとのバインドのTYPEを合わすため変数を使用している。
        '******************************************************************************
        Try
            Dim intNumValue As Integer
            If bolValueChanged = False Then Exit Sub

            ' Same banker's rounding as the ratio field: 2.5 becomes 2.
            intNumValue = CType(numKaiyakunen.Value, Integer)

            ' The bar is moved only for values from 2 up to mcintKaiyakunen_Maximum. For other
            ' values it keeps its position, and the recalculation below runs either way.
            If intNumValue <= mcintKaiyakunen_Maximum And intNumValue > 1 Then
                scrKaiyakunen.Value = intNumValue
            End If
            Call CalcSimulationSuii(mdecJikkouZeiRitu)
            Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' シミュレーションを実行するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdDsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDsp.Click
        Try
            ' Item(0) is always there: edit mode loads at least one linked header row, and new-data
            ' mode adds one in SetDspDataNewMode (GetDspHead).
            If mdtCALCHEDRenkei.Item(0).ShiyouNensuCd <> cboShiyouNensu.SelectedValue Then
                ' The codes are compared with the stored header row, not with the member fields,
                ' so choosing a new value and then going back to the stored one does not set the
                ' flag.
                fpParams.blnChangedValue = True
            End If
            If mdtCALCHEDRenkei.Item(0).ShiyouchiCd <> cboShiyouchi.SelectedValue Then
                fpParams.blnChangedValue = True
            End If

            '使用年数コード、使用値コードをメンバー変数にセット
            mstrShiyouNensuCd = CType(Me.cboShiyouNensu.SelectedValue, String)  '使用年数コード
            ' The members are updated only after the comparison, and before the rebuild that reads
            ' them.
            mstrShiyouchiCd = CType(Me.cboShiyouchi.SelectedValue, String)   '使用値コード

            ' Focus is moved to a grid before the rebuild. The Select Case below then returns it
            ' to a control on the visible tab; other tab indexes leave it on grdRieki.
            grdRieki.Focus()
            '新規データモードで表示
            Call SetDspDataNewMode(mstrHoujinPlSelKbnCd,
                              mdecJikkouZeiRitu)

            '現在のタブをフォーカスに
            Select Case tabMain.SelectedIndex
                Case 0
                    grdRieki.Focus()
                Case 1
                    scrSonkinRitu.Focus()
                Case 2
                    grdSonsitu.Focus()
            End Select
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 保存ボタンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click, mnuSave.Click
        ' Shared by the save button and the save menu item.
        Try
            'データの保存を行い、成功した（保存するデータがない時も含む）場合、保存完了のメッセージを出す。
            If SaveDspData(mcstrFunctionID) = False Then
                ' Returns without a message or flag change when saving fails; the changed flag
                ' stays set.
                Exit Sub    '保存時にエラーが起きた場合は終了
            End If
            MessageBox.Show("保存しました。" & vbCrLf & "右上のシミュレーションTopより戻って下さい。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Only a successful save clears the changed flag.
            fpParams.blnChangedValue = False    '変更がなくなったためフラグを更新
            cboShiyouNensu.Focus()
        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' tabMainがクリックされた時、フォーカスの異常を修正するため行うもの
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabMain.Click
        ' Queues a Tab keystroke for the active control after a tab click, moving focus to the
        ' next control in tab order.
        Call SendKeys.Send("{Tab}")
    End Sub

    ''' <summary>
    ''' 返戻率初期化ボタンが押された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdInitHenreiRitu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdInitHenreiRitu.Click
        ' Rebuilds the edited ratio row for the selected type from the ratio master, replacing any
        ' edited row of that type, then redisplays and recalculates.
        Try
            'Comboのにある返還率を代入
            Dim strDspCvtype As String = CStr(cboHenreiType.SelectedValue)
            'comboで選択された返還率をもつデータ行を返戻率マスタから取得する。
            Dim DataRows() As DataRow = mdtTMHENREIRITU.Select("HenreiRituCd = '" & strDspCvtype & "'")

            'データの有無
            If DataRows.Length <= 0 Then
                ' No master row for the selected type leaves the edited table and the grid
                ' untouched.
                Call MessageBox.Show("返戻率を初期化できません。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '初期化ボタンを押すと現在の返戻率連携と全く違う返戻率を掛けるため
            '存在する同じ返戻率の連携データを破棄する（連携を削除する）
            '現在の表示にある返戻率と連携にある返戻率を対比し、同じものを削除する。
            For i As Integer = 0 To mdtCALCHENREIRITUShusei.Rows.Count - 1
                ' Only the first edited row with this code is removed, because of the Exit For.
                If mdtCALCHENREIRITUShusei(i).HenreiRituCd = strDspCvtype Then
                    mdtCALCHENREIRITUShusei(i).Delete()     '連携・税務用返戻率計算Delete
                    ' AcceptChanges on a deleted row removes it from the table for good. It also
                    ' commits every other pending change in mdtCALCHENREIRITUShusei, so every
                    ' remaining row's state becomes Unchanged.
                    mdtCALCHENREIRITUShusei.AcceptChanges()
                    Exit For
                End If
            Next

            '返戻率マスタのデータをセットしたデータ行（１行)
            Dim dtvRow As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITURow
            ' The new row is filled from the first matching master row, read by column position.
            ' Column 1 gives the deduction ratio and columns 2 to 10 give Ritu1 to Ritu9.
            dtvRow = mdtCALCHENREIRITUShusei.NewTDZAIKYOUKACALCHENREIRITURow

            With dtvRow
                '返戻率データデータを設定する。
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "2"
                .HenreiRituCd = strDspCvtype
                '返戻率の初期化
                .SonkinRitu = CDec(DataRows(0).Item(1))
                .Ritu1 = CDec(DataRows(0).Item(2))
                .Ritu2 = CDec(DataRows(0).Item(3))
                .Ritu3 = CDec(DataRows(0).Item(4))
                .Ritu4 = CDec(DataRows(0).Item(5))
                .Ritu5 = CDec(DataRows(0).Item(6))
                .Ritu6 = CDec(DataRows(0).Item(7))
                .Ritu7 = CDec(DataRows(0).Item(8))
                .Ritu8 = CDec(DataRows(0).Item(9))
                .Ritu9 = CDec(DataRows(0).Item(10))
                .Ritu10 = CDec(DataRows(0).Item(mcintKaiyakunen_Maximum))
            End With

            'データ行を行追加
            mdtCALCHENREIRITUShusei.Rows.Add(dtvRow)
            'DataTable内容をGrid上に表示する
            Call DspSetHenreiRitu(strDspCvtype, mdtCALCHENREIRITUShusei)
            'シミュレーション推移表と解約損失を再計算する。
            Call CalcSimulationSuii(mdecJikkouZeiRitu)
            Call CalcKaiyakuSonsitu(mdecJikkouZeiRitu)
            'カレントを先頭行先頭列に持って来ている
            Call grdHenreiRitu.Select(0, 0)
            Call grdHenreiRitu.Focus()

        Catch ex As Exception
            Call Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードから科目マスタを検索し、科目を返す(要約科目)
    ''' </summary>
    ''' <param name="vstrKmkCd">科目コード</param>
    ''' <returns>要約科目名称</returns>
    ''' <remarks></remarks>
    Private Function SelYouyakuKmkNml(ByVal vstrKmkCd As String,
                                ByVal vstrHoujinPlSelKbnCd As String) As String
        ' Finds the summary item name by PL selection code and item code together. It returns
        ' column 2 of the first match, or an empty string when nothing matches.
        Dim dr() As DataRow
        Dim strYouyakuKmkNml As String = String.Empty

        dr = mdtTMYOUYAKUKMK.Select("HoujinSelKbnCd = '" & vstrHoujinPlSelKbnCd &
                                    "' AND YouyakuKmkCd = '" & vstrKmkCd & "'")

        If dr.Length > 0 Then
            strYouyakuKmkNml = dr(0).Item(2).ToString()
        End If

        Return strYouyakuKmkNml

    End Function

    ''' <summary>
    ''' 科目コードから科目マスタを検索し、科目を返す(固有科目)
    ''' </summary>
    ''' <param name="vstrKmkCd">科目コード</param>
    ''' <returns>固有科目名称</returns>
    ''' <remarks></remarks>
    Private Function SelUniqueKmkNml(ByVal vstrKmkCd As String) As String
        ' Finds the unique item name by ObjCd alone. It returns column 1 of the first match, or an
        ' empty string when nothing matches.
        Dim dr() As DataRow
        Dim strYouyakuKmkNml As String = String.Empty

        dr = mdtTMZAIKYOUKAKMK.Select("ObjCd = '" & vstrKmkCd & "'")

        If dr.Length > 0 Then
            strYouyakuKmkNml = dr(0).Item(1).ToString()
        End If

        Return strYouyakuKmkNml

    End Function

    ''' <summary>
    ''' GridへのKisuu期数の設定 C1FlexGridに当該期渉外を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKisuu(ByVal vdecBaseKisuu As Decimal,
                         ByVal vobjFlexGrid As C1.Win.C1FlexGrid.C1FlexGrid)

        ' Writes period labels into header row 0 from column 1 on; column 0 is left as it is.
        Dim strHeadStr As String = String.Empty
        Dim decKisuu As Decimal = vdecBaseKisuu

        For i As Integer = 1 To vobjFlexGrid.Cols.Count - 1
            ' Column i shows base plus i, so a base of 10 labels columns 1, 2 and 3 as periods 11,
            ' 12 and 13, each formatted by Common.FormatDispKi with 12.
            decKisuu = vdecBaseKisuu + i
            strHeadStr = Common.FormatDispKi(CInt(decKisuu), 12)
            vobjFlexGrid.SetData(0, i, strHeadStr, False)
        Next i

    End Sub

    ''' <summary>
    ''' グリッドの値を取得（文字列）
    ''' </summary>
    ''' <param name="vctlGrid">グリッドコントロール</param>
    ''' <param name="vintRow">行</param>
    ''' <param name="vintCol">列</param>
    ''' <returns>取得したセルの値（文字型）</returns>
    ''' <remarks></remarks>
    Private Function GetGridValStr(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid,
                                        ByVal vintRow As Integer,
                                        ByVal vintCol As Integer) As String

        ' Both Nothing and DBNull cells read as an empty string, so callers never get a null.
        If vctlGrid.Item(vintRow, vintCol) Is Nothing Then
            Return String.Empty
        ElseIf vctlGrid.Item(vintRow, vintCol) Is DBNull.Value Then
            Return String.Empty
        End If

        Return vctlGrid.Item(vintRow, vintCol).ToString()

    End Function

    ''' <summary>
    ''' グリッドの値を取得（数値）
    ''' </summary>
    ''' <param name="vctlGrid">グリッドコントロール</param>
    ''' <param name="vintRow">行</param>
    ''' <param name="vintCol">列</param>
    ''' <returns>取得したセルの値（数値型）</returns>
    ''' <remarks></remarks>
    Private Function GetGridValDec(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid,
                                    ByVal vintRow As Integer,
                                    ByVal vintCol As Integer) As Decimal
        ' Empty cells, whether Nothing or DBNull, read as 0.
        If vctlGrid.Item(vintRow, vintCol) Is Nothing Then
            Return 0
        ElseIf vctlGrid.Item(vintRow, vintCol) Is DBNull.Value Then
            Return 0
        End If

        Dim decRet As Decimal = 0
        ' Parsing uses the current culture. "1,234" gives 1234, and text that cannot be parsed,
        ' such as one with a currency sign, leaves decRet at 0.
        Decimal.TryParse(vctlGrid.Item(vintRow, vintCol).ToString(), decRet)
        Return decRet

    End Function

#End Region

End Class
