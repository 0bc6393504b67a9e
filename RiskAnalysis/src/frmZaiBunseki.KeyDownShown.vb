Imports System.Data.SqlClient
Imports GrapeCity.Win.Editors
Partial Public Class frmZaiBunseki
    Inherits frmBaseForm

#Region "宣言"

#Region "変数宣言"

#End Region

#Region "定数"

#End Region

#Region "コントロール"

#End Region

#End Region

#Region "イベント"

#Region "フォームイベント"

    ''' <summary>
    ''' キーダウンイベント　※「Enter」の動作変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiBunseki_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Every key pressed on the form is passed on unchanged, not only Enter; any test of which
        ' key was pressed is left to nextFocusByEnter.
        Try
            ' Errors are shown rather than raised, so a failed focus move does not end the form.
            nextFocusByEnter(Me, e)
        Catch ex As Exception
            ' After the message the event simply ends, so e keeps whatever state it had when the
            ' error was raised.
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiBunseki_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Any exception shows the message, marks the load as failed and closes the form. Every
        ' Exit Sub below still runs the Finally block.
        Try
            'ローカル変数宣言
            Dim curRenkBunsekiKi As Decimal
            ' Only row 0 of the analysis header is read. It supplies KityuDataSaiyouKbnCd, used by
            ' both amount fetches and for the start period, and HoujinPlSelKbnCd, which is passed
            ' to the detail table builder.
            Dim dtDtBs As dstZaiBunseki.TDBUNSEKIHDataTable
            ' Holds the stored recalculation type for this license, analysis serial and
            ' mcstrFunctionID; only its first row is used.
            Dim dtDtState As dstComDataUpdate.TDBUNSEKISTATEDataTable
            Dim dtChB As dstZaiBunseki.TMCHUBUNRUIDataTable
            Dim dtMsGyosyu As dstZaiBunseki.TMGYOUSHUDataTable
            Dim dtMsJkin As dstZaiBunseki.TMJUUGYOUINSUDataTable
            ' Row 0's RenKeiKiNoTouKi is the base period number that the year offset is applied
            ' to. The whole table goes to GetDspKiString to make the five period labels.
            Dim dtRenki As dstZaiBunseki.TDRENKEIKIMONTHDataTable
            ' New String(4) gives five entries; they become the row labels of every grid, oldest
            ' first.
            Dim arrList() As String
            ' Two typed tables are read from the linked-company data. This one gives KiSuu and the
            ' closing start and end dates, while dtDtRenk gives the industry and size codes used
            ' when no header is saved.
            Dim dtDtRenp As dstZaiBunseki.TDRENKEIHOUJINDataTable
            Dim dtDtRenk As dstKomInfo.TDRENKEIHOUJINDataTable
            Dim dtMsZaiH As dstZaiBunseki.TDZAIMUSHIHYOHEDDataTable
            Dim dtDtMsZm As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
            ' Saved detail rows that, when present, overwrite parts of computed rows 2, 9 and 10
            ' after the display copy has been taken.
            Dim dtZaiBk As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
            Dim dtZaiSho As dstZaiBunseki.TMZAIMUSHIHYODataTable
            ' Feeds the middle-classification standards and is kept as mdtZaiShoChu once loading
            ' ends.
            Dim dtZaiShoChu As dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIDataTable
            ' Group headings come from rows 0, 1, 5 and 9 of this table, and it is also passed to
            ' the detail table builder.
            Dim dtMkasi As dstZaiBunseki.TMZAIMUSHIHYOKBNDataTable
            Dim i, intStartki, intRen As Integer
            ' Year and month parts are parsed from strings into Long, and renXyear becomes
            ' mintStartNen.
            Dim renXyear, renStartYear, renEndYear, renEndTuki, curTmpNumber As Long
            Dim strChuBunruiCd, strRenkGyousyuCd, strRenkJuugyoinsuCd, strJugyoinChuBunruiKbn As String
            ' Assigned on both branches of the state check, so the empty start value is never
            ' compared.
            Dim strReCalcKbnCd As String = String.Empty
            ' Set from the computed period number and passed to the detail table builder as its
            ' first argument.
            Dim intStartField As Integer = 0

            'シート名設定
            arrList = New String(4) {}

            ' pstrDspOperation is prefixed to the screen title.
            lblOperation.Text = pstrDspOperation & "財務指標分析"

            ' 色設定
            SetColors()
            SetButtonImage()

            '業種データテーブルの取得
            dtMsGyosyu = basZaiBunseki.Select_tmGyoushu()
            ' A Nothing result ends the load silently with the form left open. An empty table
            ' throws, which closes the form.
            If dtMsGyosyu Is Nothing Then
                Exit Sub
            ElseIf dtMsGyosyu.Rows.Count = 0 Then
                Throw New Exception("業種マスタが存在しません。")
            End If

            '規模データテーブルの取得
            dtMsJkin = basZaiBunseki.Select_tmJuugyouinsu()
            ' This fetch and every later one follow the same pattern. Nothing ends the load with
            ' no message, but the Finally still clears the loading and changed flags. Zero rows
            ' throws, so the Catch closes the form.
            If dtMsJkin Is Nothing Then
                Exit Sub
            ElseIf dtMsJkin.Rows.Count = 0 Then
                Throw New Exception("従業員数マスタが存在しません。")
            End If

            '財務指標区分データテーブルの取得
            dtMkasi = basZaiBunseki.Select_tmZaimuShihyoKbn()
            ' This table must hold at least ten rows for the group headings below.
            If dtMkasi Is Nothing Then
                Exit Sub
            ElseIf dtMkasi.Rows.Count = 0 Then
                Throw New Exception("財務指標区分マスタが存在しません。")
            End If

            ' タイトル行
            lblTitle10.Text = dtMkasi(0).ObjGrpNm
            ' Rows 0, 1, 5 and 9 each give the heading of one group. They match the grids, whose
            ' ratio rows are grouped as 0, 1–4, 5–8 and 9–11. With fewer than 10 rows the index
            ' throws, and the Catch closes the form.
            lblTitle20.Text = dtMkasi(1).ObjGrpNm
            lblTitle30.Text = dtMkasi(5).ObjGrpNm
            lblTitle40.Text = dtMkasi(9).ObjGrpNm

            '各（非表示）ラベルに、番号を付加
            lblTitle10.Text = "①" & ReplaceBrackets(lblTitle10.Text)
            ' Circled digits number the four groups in order. The hidden labels hold the final
            ' text so the link labels can copy it.
            lblTitle20.Text = "②" & ReplaceBrackets(lblTitle20.Text)
            lblTitle30.Text = "③" & ReplaceBrackets(lblTitle30.Text)
            lblTitle40.Text = "④" & ReplaceBrackets(lblTitle40.Text)

            'ラベルからリンクラベルへタイトルを設定
            LinkGroup10.Text = lblTitle10.Text
            ' The link labels show exactly the same numbered text as the hidden labels.
            LinkGroup20.Text = lblTitle20.Text
            LinkGroup30.Text = lblTitle30.Text
            LinkGroup40.Text = lblTitle40.Text

            '財務指標データテーブルの取得
            dtZaiSho = basZaiBunseki.Select_tmZaimuShihyo()
            ' Passed to the detail builder and the industry standards, then kept as mdtZaiSho once
            ' loading ends.
            If dtZaiSho Is Nothing Then
                Exit Sub
            ElseIf dtZaiSho.Rows.Count = 0 Then
                Throw New Exception("財務指標マスタが存在しません。")
            End If

            '分析連携期別月数テーブルの取得
            dtRenki = basZaiBunseki.Select_tdRenkeiKiMonth(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            ' Filtered by the license number and analysis serial in fpParams, like all analysis
            ' data fetched here.
            If dtRenki Is Nothing Then
                Exit Sub
            ElseIf dtRenki.Rows.Count = 0 Then
                Throw New Exception("分析連携期別月数データが存在しません。")
            End If

            '計算区分の取得
            dtDtState = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo,
                                                  fpParams.decBunsekiRenban,
                                                  mcstrFunctionID)
            ' With no state row the type defaults to "1", so no saved header is read.
            If dtDtState.Rows.Count = 0 Then
                strReCalcKbnCd = "1"
            Else
                ' Only a stored "2" makes the saved indicator header be read below. Any other
                ' value, including the default "1", starts from an empty header.
                strReCalcKbnCd = dtDtState.Item(0).ReCalcKbnCd
            End If

            '分析ヘッダー情報の取得
            dtDtBs = basZaiBunseki.Select_tdBunsekiH(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
            ' Must be read before the amount fetches, which take its KityuDataSaiyouKbnCd.
            If dtDtBs Is Nothing Then
                Exit Sub
            ElseIf dtDtBs.Rows.Count = 0 Then
                Throw New Exception("分析ヘッダーが存在しません。")
            End If

            '連携法人データの取得
            dtDtRenp = basZaiBunseki.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            ' An empty result is not allowed, since row 0's KiSuu and closing dates drive the
            ' period calculation.
            If dtDtRenp Is Nothing Then
                Exit Sub
            ElseIf dtDtRenp.Rows.Count = 0 Then
                Throw New Exception("分析連携法人データが存在しません。")
            End If

            '連携金額データの取得
            mdtRenKgBS = basZaiBunseki.Select_tdRenkeiKingaku(fpParams.strLicenseNo,
                                                              fpParams.decBunsekiRenban,
                                                              "2",
                                                              "1",
                                                              dtDtBs(0).KityuDataSaiyouKbnCd,
                                                              fpParams.strKinGakuTaniCd)
            ' Kept in the form fields mdtRenKgBS and mdtRenKgPL after this handler ends. The two
            ' calls differ only in the fourth argument, "1" here and "2" below.
            If mdtRenKgBS Is Nothing Then
                Exit Sub
            ElseIf mdtRenKgBS.Rows.Count = 0 Then
                Throw New Exception("分析連携金額データが存在しません。")
            End If
            mdtRenKgPL = basZaiBunseki.Select_tdRenkeiKingaku(fpParams.strLicenseNo,
                                                              fpParams.decBunsekiRenban,
                                                              "2",
                                                              "2",
                                                              dtDtBs(0).KityuDataSaiyouKbnCd,
                                                              fpParams.strKinGakuTaniCd)
            If mdtRenKgPL Is Nothing Then
                Exit Sub
            ElseIf mdtRenKgPL.Rows.Count = 0 Then
                ' The message is the same as the one above, so on its own it does not show which
                ' of the two fetches came back empty.
                Throw New Exception("分析連携金額データが存在しません。")
            End If


            '分析指標ヘッダー情報（業種・規模）の取得
            If strReCalcKbnCd.Equals("2") Then
                '(再計算の場合)
                dtMsZaiH = basZaiBunseki.Select_tdZaimuShihyoHed(fpParams.strLicenseNo,
                                                               fpParams.decBunsekiRenban,
                                                               "2")
                ' An empty saved header is allowed here and falls back to the linked company
                ' codes.
                If dtMsZaiH Is Nothing Then
                    Exit Sub
                End If
            Else
                '(再計算でない場合)
                dtMsZaiH = New dstZaiBunseki.TDZAIMUSHIHYOHEDDataTable
                ' A fresh empty table makes the Rows.Count = 0 test below take the linked-company
                ' codes and the "1" basis.
                dtMsZaiH.Clear()
            End If


            '分析連携法人テーブルの取得
            dtDtRenk = basKomInfo.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            ' Only Nothing is tested. An empty table is used only through dtDtRenk(0) when no
            ' header is saved; there the index throws and the form closes.
            If dtDtRenk Is Nothing Then Exit Sub

            '財務指標中分類データテーブルの取得
            dtZaiShoChu = basZaiBunseki.Select_tmZaimuShihyoChuBunrui()
            ' This table and dtZaiSho are both fetched whichever basis is later chosen.
            If dtZaiShoChu Is Nothing Then
                Exit Sub
            ElseIf dtZaiShoChu.Rows.Count = 0 Then
                Throw New Exception("財務指標中分類マスタが存在しません。")
            End If

            '業種
            cboGyoushu.DataSource = dtMsGyosyu
            ' Column 0 holds the hidden code used as the value, and column 1 the name shown.
            cboGyoushu.ListColumns(0).Visible = False
            ' The name column is stretched to the combo's width, so it fills the dropdown.
            cboGyoushu.ListColumns(1).Width = cboGyoushu.Width
            cboGyoushu.TextSubItemIndex = 1
            cboGyoushu.ValueSubItemIndex = 0

            '規模
            cboKibo.DataSource = dtMsJkin
            ' Same layout as the industry combo: hidden code in column 0, name in column 1.
            cboKibo.ListColumns(0).Visible = False
            cboKibo.ListColumns(1).Width = cboKibo.Width
            cboKibo.TextSubItemIndex = 1
            cboKibo.ValueSubItemIndex = 0


            'FlexGridの編集コントロールに入力Editor"numEditKingaku"をセット
            CType(grdDt22.Cols(1), C1.Win.C1FlexGrid.Column).Editor = numEditKingaku
            ' One numEditKingaku instance is set as the editor for column 1 of grdDt22, columns 1
            ' and 2 of grdDt41 and column 2 of grdDt42.
            CType(grdDt41.Cols(1), C1.Win.C1FlexGrid.Column).Editor = numEditKingaku
            CType(grdDt41.Cols(2), C1.Win.C1FlexGrid.Column).Editor = numEditKingaku
            CType(grdDt42.Cols(2), C1.Win.C1FlexGrid.Column).Editor = numEditKingaku

            '選択中分類データテーブルの取得
            dtChB = basZaiBunseki.Select_tmChuBunrui(cboGyoushu.SelectedValue)
            ' Uses whatever industry the combo selected right after binding, because the saved or
            ' linked industry code is assigned to cboGyoushu only later. The default
            ' middle-classification code is also taken from this list.
            If dtChB Is Nothing Then
                Exit Sub
            End If

            '選択中分類がある場合
            If dtChB.Rows.Count > 0 Then
                ' Same code/name layout as the other combos.
                cboChuBunrui.DataSource = dtChB
                cboChuBunrui.ListColumns(0).Visible = False
                cboChuBunrui.ListColumns(1).Width = cboChuBunrui.Width
                cboChuBunrui.TextSubItemIndex = 1
                cboChuBunrui.ValueSubItemIndex = 0
            Else
                ' With the list emptied, the later fallback to index 0 finds no items and leaves
                ' nothing selected.
                cboChuBunrui.DataSource = Nothing
                cboChuBunrui.Items.Clear()
            End If

            '開始年の取得
            curTmpNumber = Long.Parse(fpParams.datCalcKijyunYmd.Year)

            '算出期数の取得
            intRen = Integer.Parse(dtDtRenp(0).KiSuu)

            '決算年月（開始）の取得
            renStartYear = Long.Parse(Mid(dtDtRenp(0).KessanYmdStart, 1, 4))

            '決算年月（終了）の取得
            renEndYear = Long.Parse(Mid(dtDtRenp(0).KessanYmdEnd, 1, 4))

            ' 終了月数の算定
            renEndTuki = Long.Parse(Mid(dtDtRenp(0).KessanYmdEnd, 6, 2))

            ' 開始年後方２年後の決算年から計算基準年月を抽出
            If renStartYear = curTmpNumber Then
                '開始年に計算基準年が含まれているとき

                ' 計算基準年
                renXyear = renStartYear
            Else
                '開始年に計算基準年が含まれていないとき

                ' 計算基準年を求める
                renXyear = DateAdd("m", renEndTuki * -1, fpParams.datCalcKijyunYmd).Year
            End If

            ' 計算基準年
            mintStartNen = renXyear

            ' Shifts the period number by the year gap. With RenKeiKiNoTouKi = 10 and a computed
            ' year two below the start year, the period is 8. Two above gives 12.
            If renXyear = renStartYear Then
                ' 決算年と計算基準の年が等しい
                ' 取得した期数が基準年月に対する施設会社期数
                curRenkBunsekiKi = dtRenki(0).RenKeiKiNoTouKi
            ElseIf renXyear < renStartYear Then
                ' 計算年が少ない場合
                ' 取得した期数は連携ファイル開始年を元に求められる基準年月施設期数より多い
                curRenkBunsekiKi = dtRenki(0).RenKeiKiNoTouKi - (renStartYear - renXyear)
            Else
                ' 計算年が大きい場合
                ' 取得した期数は連携ファイル開始年を元に求められる基準年月施設期数より少ない
                curRenkBunsekiKi = dtRenki(0).RenKeiKiNoTouKi + (renXyear - renStartYear)
            End If

            ' 初期フィールド表示数
            intStartField = System.Convert.ToInt32(curRenkBunsekiKi)

            ' シート（年）期数を算定
            arrList(4) = GetDspKiString(dtRenki, curRenkBunsekiKi)
            ' Labels run from oldest to newest; with curRenkBunsekiKi 8, arrList(0) to arrList(4)
            ' take periods 4 to 8. The year gap before this comes from the base date. If its year
            ' differs from the closing start year, the date is moved back by the closing end
            ' month, read from characters 6–7 of KessanYmdEnd. With end month 3, a base date in
            ' March falls into the previous December.
            arrList(3) = GetDspKiString(dtRenki, curRenkBunsekiKi - 1)
            arrList(2) = GetDspKiString(dtRenki, curRenkBunsekiKi - 2)
            arrList(1) = GetDspKiString(dtRenki, curRenkBunsekiKi - 3)
            ' When curRenkBunsekiKi is below 5, subtracting 4 gives zero or a negative period
            ' number, which is passed to GetDspKiString as it is.
            arrList(0) = GetDspKiString(dtRenki, curRenkBunsekiKi - 4)

            ' 期中データ採用区分が「1」以外の場合、
            ' 開始期は１減らす
            If dtDtBs(0).KityuDataSaiyouKbnCd.Equals("1") Then
                ' For example, KiSuu 5 gives a start period of 5 with code "1" and 4 otherwise;
                ' only the exact string "1" counts.
                intStartki = intRen
            Else
                intStartki = intRen - 1
            End If

            '初期抽出パターン
            '財務指標ヘッダーに値が設定されていない場合
            If dtMsZaiH.Rows.Count = 0 Then
                '業種コード、規模コードを連携法人データから取得する
                strRenkGyousyuCd = dtDtRenk(0).GyoushuCd.Trim
                ' Only the linked codes are trimmed; the saved-header values in the other branch
                ' are used as stored.
                strRenkJuugyoinsuCd = dtDtRenk(0).JuugyouinsuCd.Trim
                ' With no middle-classification rows the code is left empty, matching the empty
                ' case above, which only clears the combo.
                strChuBunruiCd = If(dtChB.Rows.Count > 0, dtChB(0).ObjCd, String.Empty)
                ' Defaults to the industry/size basis when no header is saved.
                strJugyoinChuBunruiKbn = "1"
            Else
                '業種・規模コード、中分類コードを設定値から取得する
                strRenkGyousyuCd = dtMsZaiH(0).GyoushuCd
                ' All four values, including the basis flag, come from row 0 of the saved header,
                ' so a saved "2" switches to the middle-classification standards and radio button.
                strRenkJuugyoinsuCd = dtMsZaiH(0).JuugyouinsuCd
                strChuBunruiCd = dtMsZaiH(0).ChuBunruiCd
                strJugyoinChuBunruiKbn = dtMsZaiH(0).JugyoinChuBunruiKbn
            End If

            '財務指標明細データテーブルの作成
            dtDtMsZm = MakeDataTble_ZaimuShihyoMei(intStartField,
                                                   intStartki,
                                                   dtDtBs(0).HoujinPlSelKbnCd,
                                                   mdtRenKgBS,
                                                   mdtRenKgPL,
                                                   dtMkasi,
                                                   dtZaiSho)

            '業種別の場合
            If strJugyoinChuBunruiKbn = "1" Then
                '基準値の設定
                SetGyoushubetsuHyoujunchi(strRenkGyousyuCd,
                                          strRenkJuugyoinsuCd,
                                          mintStartNen,
                                          dtZaiSho,
                                          dtDtMsZm)
            Else
                '基準値の設定
                SetGyoushubetsuHyoujunchiChuBunrui(strRenkGyousyuCd,
                                                   strChuBunruiCd,
                                                   mintStartNen,
                                                   dtZaiShoChu,
                                                   dtDtMsZm)
            End If


            '条件設定（業種、規模コード）
            cboGyoushu.SelectedValue = strRenkGyousyuCd
            ' Set from the same codes that the standards above were built with.
            cboKibo.SelectedValue = strRenkJuugyoinsuCd

            ' The radio buttons follow the same flag that chose the standards above.
            If strJugyoinChuBunruiKbn = "1" Then
                rdoKibo.Checked = True
            Else
                rdoChuBunrui.Checked = True
            End If
            cboChuBunrui.SelectedValue = strChuBunruiCd

            '中分類が選択されていない場合
            If cboChuBunrui.SelectedIndex < 0 And cboChuBunrui.Items.Count > 0 Then
                ' Covers a code that is empty or not in the list. And evaluates both conditions
                ' every time.
                cboChuBunrui.SelectedIndex = 0
            End If

            '作成した財務指標明細データテーブルを、
            '表示用の財務指標明細データテーブルにセット
            mdtZaiBunseki.Clear()
            ' Copied before the saved detail values are applied below. mdtZaiBunseki therefore
            ' keeps the computed values of rows 2, 9 and 10, while the grids show the saved ones.
            For i = 0 To dtDtMsZm.Rows.Count - 1
                mdtZaiBunseki.ImportRow(dtDtMsZm.Rows(i))
            Next

            '決算時連携金額データテーブルの取得
            dtZaiBk = basZaiBunseki.Select_tdZaimuShihyoMei(fpParams.strLicenseNo,
                                                            fpParams.decBunsekiRenban,
                                                            "2",
                                                            fpParams.strKinGakuTaniCd)
            ' Nothing and zero rows both leave the computed values untouched; unlike the fetches
            ' above, neither ends the load.
            If dtZaiBk Is Nothing Then
            ElseIf dtZaiBk.Rows.Count = 0 Then
            Else
                ' Runs only when saved detail rows exist, and then dtZaiBk needs at least 11 rows.
                ' Rows 2 and 9 copy Sanshutsuchi unchanged, while row 10 also passes Sanshutsuchi
                ' through ChgMillionFromSen like the Keisanchi values.
                With dtDtMsZm(2)
                    '売上債権（INT）
                    .Keisanchi1_5 = ChgMillionFromSen(dtZaiBk(2).Keisanchi1_5)
                    ' The five period columns, _5 down to _1, are each converted the same way.
                    .Keisanchi1_4 = ChgMillionFromSen(dtZaiBk(2).Keisanchi1_4)
                    .Keisanchi1_3 = ChgMillionFromSen(dtZaiBk(2).Keisanchi1_3)
                    .Keisanchi1_2 = ChgMillionFromSen(dtZaiBk(2).Keisanchi1_2)
                    .Keisanchi1_1 = ChgMillionFromSen(dtZaiBk(2).Keisanchi1_1)
                    .Sanshutsuchi_5 = dtZaiBk(2).Sanshutsuchi_5
                    .Sanshutsuchi_4 = dtZaiBk(2).Sanshutsuchi_4
                    .Sanshutsuchi_3 = dtZaiBk(2).Sanshutsuchi_3
                    .Sanshutsuchi_2 = dtZaiBk(2).Sanshutsuchi_2
                    .Sanshutsuchi_1 = dtZaiBk(2).Sanshutsuchi_1
                End With
                '売上高総利益率（INT）
                With dtDtMsZm(9)
                    ' Row 9 takes both Keisanchi1 and Keisanchi2 from the saved row, row 2 only
                    ' Keisanchi1, and row 10 only Keisanchi2.
                    .Keisanchi1_5 = ChgMillionFromSen(dtZaiBk(9).Keisanchi1_5)
                    .Keisanchi1_4 = ChgMillionFromSen(dtZaiBk(9).Keisanchi1_4)
                    .Keisanchi1_3 = ChgMillionFromSen(dtZaiBk(9).Keisanchi1_3)
                    .Keisanchi1_2 = ChgMillionFromSen(dtZaiBk(9).Keisanchi1_2)
                    .Keisanchi1_1 = ChgMillionFromSen(dtZaiBk(9).Keisanchi1_1)
                    .Keisanchi2_5 = ChgMillionFromSen(dtZaiBk(9).Keisanchi2_5)
                    .Keisanchi2_4 = ChgMillionFromSen(dtZaiBk(9).Keisanchi2_4)
                    .Keisanchi2_3 = ChgMillionFromSen(dtZaiBk(9).Keisanchi2_3)
                    .Keisanchi2_2 = ChgMillionFromSen(dtZaiBk(9).Keisanchi2_2)
                    .Keisanchi2_1 = ChgMillionFromSen(dtZaiBk(9).Keisanchi2_1)
                    .Sanshutsuchi_5 = dtZaiBk(9).Sanshutsuchi_5
                    .Sanshutsuchi_4 = dtZaiBk(9).Sanshutsuchi_4
                    .Sanshutsuchi_3 = dtZaiBk(9).Sanshutsuchi_3
                    .Sanshutsuchi_2 = dtZaiBk(9).Sanshutsuchi_2
                    .Sanshutsuchi_1 = dtZaiBk(9).Sanshutsuchi_1
                End With
                With dtDtMsZm(10)
                    '売上高売上総利益率（INT）
                    .Keisanchi2_5 = ChgMillionFromSen(dtZaiBk(10).Keisanchi2_5)
                    .Keisanchi2_4 = ChgMillionFromSen(dtZaiBk(10).Keisanchi2_4)
                    .Keisanchi2_3 = ChgMillionFromSen(dtZaiBk(10).Keisanchi2_3)
                    .Keisanchi2_2 = ChgMillionFromSen(dtZaiBk(10).Keisanchi2_2)
                    .Keisanchi2_1 = ChgMillionFromSen(dtZaiBk(10).Keisanchi2_1)
                    .Sanshutsuchi_5 = ChgMillionFromSen(dtZaiBk(10).Sanshutsuchi_5)
                    .Sanshutsuchi_4 = ChgMillionFromSen(dtZaiBk(10).Sanshutsuchi_4)
                    .Sanshutsuchi_3 = ChgMillionFromSen(dtZaiBk(10).Sanshutsuchi_3)
                    .Sanshutsuchi_2 = ChgMillionFromSen(dtZaiBk(10).Sanshutsuchi_2)
                    .Sanshutsuchi_1 = ChgMillionFromSen(dtZaiBk(10).Sanshutsuchi_1)
                End With
            End If


            'Gridの書式を設定
            SetGridStyle()

            '期数をセット
            For i = 0 To arrList.Count() - 1
                ' Row 0 of each grid is skipped, so the five labels fill rows 1 to 5 of column 0
                ' in all twelve grids, after SetGridStyle has run.
                grdDt11.SetData(i + 1, 0, arrList(i))
                grdDt21.SetData(i + 1, 0, arrList(i))
                grdDt22.SetData(i + 1, 0, arrList(i))
                grdDt23.SetData(i + 1, 0, arrList(i))
                grdDt24.SetData(i + 1, 0, arrList(i))
                grdDt31.SetData(i + 1, 0, arrList(i))
                grdDt32.SetData(i + 1, 0, arrList(i))
                grdDt33.SetData(i + 1, 0, arrList(i))
                grdDt34.SetData(i + 1, 0, arrList(i))
                grdDt41.SetData(i + 1, 0, arrList(i))
                grdDt42.SetData(i + 1, 0, arrList(i))
                grdDt43.SetData(i + 1, 0, arrList(i))
            Next

            'タイトル設定
            lblTitle11.Text = "Ⅰ．" & dtDtMsZm(0).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(0).ZaimuShihyouNmsl & "）"
            lblTitle21.Text = "Ⅱ．" & dtDtMsZm(1).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(1).ZaimuShihyouNmsl & "）"
            lblTitle22.Text = "Ⅲ．" & dtDtMsZm(2).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(2).ZaimuShihyouNmsl & "）"
            lblTitle23.Text = "Ⅳ．" & dtDtMsZm(3).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(3).ZaimuShihyouNmsl & "）"
            lblTitle24.Text = "Ⅴ．" & dtDtMsZm(4).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(4).ZaimuShihyouNmsl & "）"
            lblTitle31.Text = "Ⅵ．" & dtDtMsZm(5).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(5).ZaimuShihyouNmsl & "）"
            lblTitle32.Text = "Ⅶ．" & dtDtMsZm(6).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(6).ZaimuShihyouNmsl & "）"
            lblTitle33.Text = "Ⅷ．" & dtDtMsZm(7).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(7).ZaimuShihyouNmsl & "）"
            lblTitle34.Text = "Ⅸ．" & dtDtMsZm(8).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(8).ZaimuShihyouNmsl & "）"
            lblTitle41.Text = "Ⅹ．" & dtDtMsZm(9).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(9).ZaimuShihyouNmsl & "）"
            lblTitle42.Text = "Ⅺ．" & dtDtMsZm(10).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(10).ZaimuShihyouNmsl & "）"
            lblTitle43.Text = "Ⅻ．" & dtDtMsZm(11).ZaimuShihyouNml & _
                                   "　　（" & dtDtMsZm(11).ZaimuShihyouNmsl & "）"

            '表示
            SetGridData(grdDt11, dtDtMsZm(0), 1)
            ' Each grid shows the detail row whose index matches its title. The last argument is 1
            ' for grdDt11, 3 for grdDt41 and grdDt43, and 2 for the rest.
            SetGridData(grdDt21, dtDtMsZm(1), 2)
            SetGridData(grdDt22, dtDtMsZm(2), 2)
            SetGridData(grdDt23, dtDtMsZm(3), 2)
            SetGridData(grdDt24, dtDtMsZm(4), 2)
            SetGridData(grdDt31, dtDtMsZm(5), 2)
            SetGridData(grdDt32, dtDtMsZm(6), 2)
            SetGridData(grdDt33, dtDtMsZm(7), 2)
            SetGridData(grdDt34, dtDtMsZm(8), 2)
            SetGridData(grdDt41, dtDtMsZm(9), 3)
            SetGridData(grdDt42, dtDtMsZm(10), 2)
            SetGridData(grdDt43, dtDtMsZm(11), 3)


            '基準値の設定
            '必要基準値までを計算し直す
            SetGridHyoujunchiAll(dtDtMsZm)

            '条件を記憶
            mstrGyoushuSelectedValue = cboGyoushu.SelectedValue
            ' Recorded after every SelectedValue assignment, so these hold what the combos show
            ' rather than the requested codes.
            mstrKiboSelectedValue = cboKibo.SelectedValue

            '財務指標データテーブルの取得
            mdtZaiSho.Clear()
            ' Clear empties the old table, then the field is replaced by a copy holding dtZaiSho's
            ' structure and rows.
            mdtZaiSho = dtZaiSho.Copy

            '選択中分類コードを記憶
            mstrChuBunruiSelectedValue = cboChuBunrui.SelectedValue

            '選択された従業員区分を記憶
            If rdoKibo.Checked Then
                ' The stored flag is read back from the radio button rather than from
                ' strJugyoinChuBunruiKbn.
                mstrJugyoinChubunruiKbn = "1"
                rdoKibo.Focus()
            Else
                mstrJugyoinChubunruiKbn = "2"
                rdoChuBunrui.Focus()
            End If

            '中分類データテーブルの取得
            mdtZaiShoChu.Clear()
            ' The same replace-by-copy as mdtZaiSho.
            mdtZaiShoChu = dtZaiShoChu.Copy

            '色の背景を変更
            Set_ChengedColor_Panel()

            ''フォーカス設定
            SendKeys.Send("{TAB}")
            ' Tab followed by Shift+Tab moves focus on and back again, ending on the control
            ' focused above unless a handler moves it elsewhere.
            SendKeys.Send("+{TAB}")

            ' Repaints at once rather than waiting for the next paint.
            Refresh()

            ' Tooltips are set last, so any exception above leaves them unset.
            setToolTip()

        Catch ex As Exception
            ShowExErrorMsg(ex)
            ' Set before Close so the closing code can tell the load failed.
            mblnIsLoadError = True
            ' FormClosing runs inside this call, before the Finally clears blnChangedValue.
            ' mblnIsLoadError is what keeps the save prompt from appearing.
            Me.Close()
        Finally

            ' Reached on every path, including the silent exits above.
            mblnIsLoading = False
            ' Whatever the filling above did to blnChangedValue is reset, so the save prompt
            ' reflects only edits made after loading. An exception still leaves mblnIsLoading
            ' cleared.
            fpParams.blnChangedValue = False

        End Try
    End Sub

#End Region

#End Region

End Class
