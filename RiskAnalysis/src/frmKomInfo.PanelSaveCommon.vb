' This partial form class saves the condition-settings panel and supplies shared helpers for the
' rest of the form. PanelSave_Joken validates the input, builds a one-row condition table, saves
' it through basKomInfo, and then refreshes dependent data. When the calculation base date
' changed, it recalculates representative and officer ages and reloads budget amounts; when the
' amount unit changed, it redraws the financial grids. mdtRkZtJk keeps the previously saved
' conditions until the very end, so every old-versus-new comparison must run before it is
' overwritten. The helpers compare values as text to colour changed controls or grid cells, read
' grid cells without failing on null, and set the title, focus and navigation buttons for
' whichever panel is visible.
Option Strict On
Option Explicit On

Partial Public Class frmKomInfo
    Inherits frmBaseForm

#Region "条件設定"

    ''' <summary>
    ''' 条件設定パネルの内容を保存します
    ''' </summary>
    Private Function PanelSave_Joken() As Boolean
        '入力チェック
        If Check_InputData_Joken() = False Then
            ' A failed input check returns False before anything is built or saved, so no cached
            ' table and no fpParams value is touched.
            Return False
        End If

        ' The new table holds exactly one row with the edited conditions; it is compared with the
        ' still-old mdtRkZtJk below and becomes the new mdtRkZtJk at the end.
        Dim dstRkZtJk_Tbl As New dstKomInfo.TDRENKEIZENTEIJOKENDataTable
        Dim dstRkZtJk_Row As dstKomInfo.TDRENKEIZENTEIJOKENRow = dstRkZtJk_Tbl.NewTDRENKEIZENTEIJOKENRow

        '計算基準日の変更内容を保存します
        With dstRkZtJk_Row
            .LicenseNo = fpParams.strLicenseNo                  'ライセンスNo
            .BunsekiRenban = fpParams.decBunsekiRenban          '分析連番
            ' The edit-kind code and the amount-unit code are fixed to "2" on every save, so the
            ' unit-change branch further down runs only when the stored unit code was something
            ' other than "2".
            .RenkeiEditKbnCd = "2"                              '連携項目編集区分コード
            .JikkouZeiRitu = numJikkouZeiRitu.Value.ToString    '実行税率
            .KinGakuTaniCd = "2"                                '金額単位コード
            ' The date is stored as "yyyy/MM/dd" text, and later checks compare it with
            ' mdtRkZtJk(0).CalcKijyunYmd by plain string equality, so an equal date written in
            ' another format would count as changed.
            .CalcKijyunYmd = CDate(datCalcKijyunYmd.Value).ToString("yyyy/MM/dd")      '計算基準日
        End With
        ' The row must be in the table before the table is passed to the save call and before
        ' dstRkZtJk_Tbl(0) is read below.
        dstRkZtJk_Tbl.Rows.Add(dstRkZtJk_Row)

        '決算開始年月日、決算終了年月日の取得
        Dim strKessanKaishi As String = Conv_InputYmd(lblKessanKaishi.Text)
        ' An empty converted fiscal start or end date later blocks the reload of budget amounts,
        ' even when the base date changed.
        Dim strKessanShuryou As String = Conv_InputYmd(lblKessanShuryou.Text)

        '連携前提条件に変更箇所を保存します
        If basKomInfo.Save_tdRenkeiZenteiJoken(dstRkZtJk_Tbl, mdtRkZtJk, strKessanKaishi, strKessanShuryou) = False Then
            Return False
        End If

        '代表者一覧、役員一覧に表示されている役員の「年齢」を画面の計算基準日で再計算します。
        If mdtRkZtJk(0).CalcKijyunYmd.Equals(dstRkZtJk_Row.CalcKijyunYmd) = False Then
            ' The representative age is recalculated from the birth date only when that option is
            ' checked; otherwise the entered age stays as it is.
            If optBirth.Checked = True Then
                numDHNenrei.Value = Common.CalcNenrei(CDate(datCalcKijyunYmd.Value), CDate(datDHBirthYmd.Value))
                '役員リンク対象の代表者情報を取得して連携テーブル(TDRENKEIDAIHYOSYA)を更新
                SetYakuinLinkDaihyo()
                '対象の代表者情報の更新処理を行います。
                If mdtRkDhs.Rows.Count > 0 Then
                    Dim dstRkDhs As New dstKomInfo.TDRENKEIDAIHYOSYADataTable
                    ' The work is done on a copy, so if the database update fails the cached
                    ' mdtRkDhs stays unchanged. Only the first row's age is updated.
                    dstRkDhs = CType(mdtRkDhs.Copy, dstKomInfo.TDRENKEIDAIHYOSYADataTable)
                    dstRkDhs(0).Nenrei = CDec(numDHNenrei.Value)
                    '連携代表者テーブルの年齢を更新します
                    If basKomInfo.UpdNenrei_tdRenkeiDaihyosya(dstRkDhs) = False Then
                        ' A failure here leaves the condition row already saved but mdtRkZtJk and
                        ' fpParams still holding the old values.
                        Return False
                    End If

                    mdtRkDhs.Clear()
                    ' The cache is replaced with the updated copy only after the database update
                    ' has succeeded.
                    mdtRkDhs = CType(dstRkDhs.Copy, dstKomInfo.TDRENKEIDAIHYOSYADataTable)
                End If
            End If

            '役員一覧の「年齢」を画面の計算基準日で再計算します。
            For i As Integer = 2 To grdYakuin.Rows.Count - 1
                If CheckGrdYakuinIsInput(i) Then   '行中にデータがある場合のみ処理を行う
                    ' Column 4 holds the birth date. Rows whose converted birth date is empty keep
                    ' the age shown in column 5.
                    Dim strYakuinBirthYmd As String = Conv_InputYmd(GetGridValStr(grdYakuin, i, 4))
                    If String.IsNullOrEmpty(strYakuinBirthYmd) = False Then
                        Dim intYakuinNenrei As Integer = 0
                        intYakuinNenrei = Common.CalcNenrei(CDate(datCalcKijyunYmd.Value), CDate(strYakuinBirthYmd))
                        ' The recalculated age is written into column 5, which the loop below
                        ' reads back into the officer table.
                        grdYakuin.SetData(i, 5, intYakuinNenrei, False)

                    End If
                End If
            Next

            '役員の年齢が変わった時に連携役員一覧を更新しないといけません
            If mdtRkYakuin.Rows.Count > 0 Then
                Dim dstRkYkn As New dstKomInfo.TDRENKEIYAKUINDataTable

                ' A copy of the officer cache is updated so that mdtRkYakuin changes only if the
                ' database update succeeds.
                dstRkYkn = CType(mdtRkYakuin.Copy, dstKomInfo.TDRENKEIYAKUINDataTable)
                For i As Integer = 1 To grdYakuin.Rows.Count - 1
                    If CheckGrdYakuinIsInput(i) Then '行中にデータがある場合のみ処理を行う
                        ' Column 7 holds the officer serial number. It is matched against
                        ' YakuinRenBan, the first match wins, and grid rows with no matching table
                        ' row are skipped.
                        Dim strYakuinRenban As String = GetGridValStr(grdYakuin, i, 7)

                        For j As Integer = 0 To dstRkYkn.Rows.Count - 1
                            If dstRkYkn(j).YakuinRenBan = CDec(strYakuinRenban) Then
                                ' The age is taken back from column 5 as text, so the value
                                ' recalculated above is what gets saved.
                                dstRkYkn(j).Nenrei = GetGridValStr(grdYakuin, i, 5)
                                Exit For
                            End If
                        Next
                    End If
                Next

                '連携役員一覧の年齢を更新します
                If basKomInfo.UpdNenrei_tdRenkeiYakuin(dstRkYkn) = False Then
                    ' On failure, the grid already shows the new ages while the cached officer
                    ' table and mdtRkZtJk keep their old values.
                    Return False
                End If

                mdtRkYakuin.Clear()
                ' The cache now matches what was written to the database.
                mdtRkYakuin = CType(dstRkYkn.Copy, dstKomInfo.TDRENKEIYAKUINDataTable)
            End If
        End If

        'デモ企業以外で計算基準日が変更され、決算開始年月日・決算終了年月日がある場合の対応
        If mdtBunH(0).FenraNorKbnCd <> "DEMO" AndAlso mdtRkZtJk(0).CalcKijyunYmd.Equals(dstRkZtJk_Tbl(0).CalcKijyunYmd) = False And Not String.IsNullOrEmpty(strKessanKaishi) And Not String.IsNullOrEmpty(strKessanShuryou) Then
            '来期予実フラグ「前年実績」の連携金額情報をDB値で上書取得する
            Dim datKinBS1 As dstKomInfo.TDRENKEIKINGAKUDataTable = basKomInfo.Select_tdRenkeiKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, 1D, "2")

            '取得結果がNothingのときは、強制終了
            If datKinBS1 Is Nothing Then
                ' A Nothing result ends the save with False, even though the condition row has
                ' already been saved.
                Return False
            End If

            Dim datKinBS0 As dstKomInfo.TDRENKEIKINGAKUDataTable = basKomInfo.Select_tdRenkeiKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, 1D, "1")

            '取得結果がNothingのときは、強制終了
            If datKinBS0 Is Nothing Then
                Return False
            End If

            '保持する前年実績・実績のテーブルの更新(ｂグリッドセットに備える)
            mdtRkKinPLOrg.Clear()
            ' These original tables are also the "before" values that Set_ChengedColor_Panel uses
            ' when it colours the financial grids.
            mdtRkKinPLOrg = CType(datKinBS1.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)
            mdtRkKinBSOrg.Clear()
            mdtRkKinBSOrg = CType(datKinBS0.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

            ' Column 7 is redrawn only if the financial panel has not been shown yet. Once it has
            ' been shown, the grid keeps the user's entries.
            If mblnIsPnlZaimuShown = False Then
                '計算基準日の変更があった場合、各金額セルを「計算基準日、金額単位」で再計算し表示する
                For i As Integer = 1 To mdtRkKinPLOrg.Rows.Count

                    ' Grid row i maps to table row i - 1, because grid rows are counted from 1
                    ' here and table rows from 0.
                    Dim datKinPLRowOrg As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinPLOrg.Item(i - 1)
                    '前年実績・実績ともに、ラインとしては表示されている
                    '当期予算（予算）
                    If optYosokuYosan.Checked = True Then
                        ' The option button chooses the plain budget amount or the proportionally
                        ' distributed one. ChgTaniKingaku converts the amount to the unit code,
                        ' and "#,0" adds group separators with no decimals, for example 1234567
                        ' becomes "1,234,567".
                        grdPL.SetData(i, 7, Common.ChgTaniKingaku(datKinPLRowOrg.RenKeiKinYosan, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                    Else
                        '当期予算（HB）
                        grdPL.SetData(i, 7, Common.ChgTaniKingaku(datKinPLRowOrg.RenKeiKinYosanHireiHaibun, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                    End If
                    datKinPLRowOrg = Nothing

                    Common.SetGridColorStyle(grdPL, i, 7, Common.penmSetGridStyle.ConfigStyle) 'readonlyにする

                Next
                For i As Integer = 1 To mdtRkKinBSOrg.Rows.Count

                    Dim datKinBSRowOrg As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinBSOrg.Item(i - 1)
                    '前年実績・実績ともに、ラインとしては表示されている
                    '当期予算（予算）
                    If optYosokuYosan.Checked = True Then
                        grdBS.SetData(i, 7, Common.ChgTaniKingaku(datKinBSRowOrg.RenKeiKinYosan, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                    Else
                        '当期予算（HB）
                        grdBS.SetData(i, 7, Common.ChgTaniKingaku(datKinBSRowOrg.RenKeiKinYosanHireiHaibun, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                    End If
                    datKinBSRowOrg = Nothing

                    Common.SetGridColorStyle(grdBS, i, 7, Common.penmSetGridStyle.ConfigStyle) 'readonlyにする

                Next

                '財務情報の合計を再計算する
                CalcZaimuSumKmk()
            End If
        End If

        '金額単位が変更になった時は、各数値を再表示します。
        If mdtRkZtJk(0).KinGakuTaniCd.Equals(dstRkZtJk_Tbl(0).KinGakuTaniCd) = False Then
            '表示している財務情報のPL情報を連携金額情報のDatTableの情報で更新します。
            For i As Integer = 1 To mdtRkKinPLOrg.Rows.Count
                '金額単位変更処理にしたがって再表示
                '前期前年比5
                Dim datKinPLRowOrg5 As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinPLOrg.Item(i - 1)
                grdPL.SetData(i, 1, Common.ChgTaniKingaku(datKinPLRowOrg5.RenKeiKinBf5, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比4
                grdPL.SetData(i, 2, Common.ChgTaniKingaku(datKinPLRowOrg5.RenKeiKinBf4, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比3
                grdPL.SetData(i, 3, Common.ChgTaniKingaku(datKinPLRowOrg5.RenKeiKinBf3, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比2
                grdPL.SetData(i, 4, Common.ChgTaniKingaku(datKinPLRowOrg5.RenKeiKinBf2, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比1
                grdPL.SetData(i, 5, Common.ChgTaniKingaku(datKinPLRowOrg5.RenKeiKinBf1, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期（期末）
                grdPL.SetData(i, 6, Common.ChgTaniKingaku(datKinPLRowOrg5.RenKeiKinKityu, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                datKinPLRowOrg5 = Nothing
            Next

            '表示している財務情報のBS情報を連携金額情報のDatTableの情報で更新し、表示します。
            For i As Integer = 1 To mdtRkKinBSOrg.Rows.Count
                '金額単位変更処理にしたがって再表示
                '前期前年比5
                Dim datKinBSRowOrg5 As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinBSOrg.Item(i - 1)
                grdBS.SetData(i, 1, Common.ChgTaniKingaku(datKinBSRowOrg5.RenKeiKinBf5, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比4
                grdBS.SetData(i, 2, Common.ChgTaniKingaku(datKinBSRowOrg5.RenKeiKinBf4, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比3
                grdBS.SetData(i, 3, Common.ChgTaniKingaku(datKinBSRowOrg5.RenKeiKinBf3, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比2
                grdBS.SetData(i, 4, Common.ChgTaniKingaku(datKinBSRowOrg5.RenKeiKinBf2, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期前年比1
                grdBS.SetData(i, 5, Common.ChgTaniKingaku(datKinBSRowOrg5.RenKeiKinBf1, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                '前期（期末）
                grdBS.SetData(i, 6, Common.ChgTaniKingaku(datKinBSRowOrg5.RenKeiKinKityu, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)
                datKinBSRowOrg5 = Nothing
            Next

            ' Column 7 comes from the original tables when the panel has not been shown yet.
            ' Otherwise it comes from the working tables mdtRkKinPL and mdtRkKinBS, which hold the
            ' edited values.
            If mblnIsPnlZaimuShown = False Then
                For i As Integer = 1 To mdtRkKinPLOrg.Rows.Count
                    '金額単位変更処理にしたがって再表示
                    Dim datKinPLRowOrg As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinPLOrg.Item(i - 1)

                    '来期予実フラグに応じて当期予算の金額をセット
                    If optYosokuYosan.Checked = True Then
                        grdPL.SetData(i, 7, Common.ChgTaniKingaku(datKinPLRowOrg.RenKeiKinYosan, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)  'P/L情報（当期予算/予算）
                    Else
                        grdPL.SetData(i, 7, Common.ChgTaniKingaku(datKinPLRowOrg.RenKeiKinYosanHireiHaibun, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)  'P/L情報（当期予算/HB）
                    End If
                    datKinPLRowOrg = Nothing

                    Common.SetGridColorStyle(grdPL, i, 7, Common.penmSetGridStyle.ConfigStyle) 'readonlyにする

                Next
                For i As Integer = 1 To mdtRkKinBSOrg.Rows.Count
                    '金額単位変更処理にしたがって再表示
                    Dim datKinBSRowOrg As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinBSOrg.Item(i - 1)

                    '来期予実フラグに応じて当期予算の金額をセット
                    If optYosokuYosan.Checked = True Then
                        grdBS.SetData(i, 7, Common.ChgTaniKingaku(datKinBSRowOrg.RenKeiKinYosan, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)  'B/S情報（当期予算/予算）
                    Else
                        grdBS.SetData(i, 7, Common.ChgTaniKingaku(datKinBSRowOrg.RenKeiKinYosanHireiHaibun, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)  'B/S情報（当期予算/HB）
                    End If
                    datKinBSRowOrg = Nothing

                    Common.SetGridColorStyle(grdBS, i, 7, Common.penmSetGridStyle.ConfigStyle) 'readonlyにする

                Next
            Else '財務情報パネルが表示済の場合
                ' This branch reads RenKeiKinYosan from the working tables without checking the
                ' forecast option.
                For i As Integer = 1 To mdtRkKinPL.Rows.Count
                    '金額単位変更処理にしたがって再表示
                    grdPL.SetData(i, 7, Common.ChgTaniKingaku(mdtRkKinPL(i - 1).RenKeiKinYosan, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)  'P/L情報
                Next
                For i As Integer = 1 To mdtRkKinBS.Rows.Count
                    '金額単位変更処理にしたがって再表示
                    grdBS.SetData(i, 7, Common.ChgTaniKingaku(mdtRkKinBS(i - 1).RenKeiKinYosan, dstRkZtJk_Tbl(0).KinGakuTaniCd).ToString("#,0"), False)  'B/S情報
                Next
            End If

            '財務情報の合計を再計算する
            CalcZaimuSumKmk()

            ' The allowed range of the financial input box follows the new unit, so entries stay
            ' within what that unit allows.
            numZaimuKg.MaxValue = Common.GetNumMaxValue(dstRkZtJk_Tbl(0).KinGakuTaniCd)
            numZaimuKg.MinValue = Common.GetNumMinValue(dstRkZtJk_Tbl(0).KinGakuTaniCd)

        End If
        lblKingakuTani.Text = Common.GetKinGakuTaniLbl("2")
        ' The digit count for amounts is taken from the saved unit code. Other code on the form
        ' reads it from mintKingakuKetaSu.
        mintKingakuKetaSu = Common.GetKingakuKetaSu(dstRkZtJk_Tbl(0).KinGakuTaniCd)

        '全体更新
        mdtRkZtJk.Clear()
        ' The cached conditions are replaced only now. Any comparison against the old values must
        ' come before this point.
        mdtRkZtJk = CType(dstRkZtJk_Tbl.Copy, dstKomInfo.TDRENKEIZENTEIJOKENDataTable)
        ' fpParams mirrors the saved values. Set_ChengedColor_Panel converts original amounts with
        ' fpParams.strKinGakuTaniCd, so the unit must be stored here for later colouring to be
        ' correct.
        fpParams.blnChangedValue = False        '変更フラグ
        fpParams.decJikkouZeiRitu = CDec(numJikkouZeiRitu.Value)
        fpParams.strKinGakuTaniCd = "2"
        fpParams.datCalcKijyunYmd = CDate(datCalcKijyunYmd.Value)

        ' True is returned only after every database update that ran has succeeded.
        Return True
    End Function

#End Region

#Region "共通"

    ''' <summary>
    ''' 変更があった場合は色を変える(Control)
    ''' </summary>
    ''' <param name="vobjValue1"></param>　前回値
    ''' <param name="vobjValue2"></param>  現在の値
    ''' <param name="rctlControl"></param> 変更するコントロール
    Private Sub Set_ChengedColor(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlControl As Control)
        ' Nothing and DBNull both become an empty string, so a null database value and an empty
        ' text box count as unchanged.
        Dim strValue1 As String = String.Empty
        Dim strValue2 As String = String.Empty

        If vobjValue1 IsNot Nothing And vobjValue1 IsNot DBNull.Value Then
            strValue1 = vobjValue1.ToString
        End If
        If vobjValue2 IsNot Nothing And vobjValue2 IsNot DBNull.Value Then
            strValue2 = vobjValue2.ToString
        End If

        '比較
        If strValue1.Equals(strValue2) = False Then
            ' Values are compared by their ToString text, so Decimal 10 and 10.0 give "10" and
            ' "10.0" and count as changed.
            rctlControl.BackColor = Common.SetChangedBackColor()

        Else
            ' Equal values reset the control to white, which clears colouring left over from an
            ' earlier check.
            rctlControl.BackColor = Color.White

        End If
    End Sub

    ''' <summary>
    ''' 変更があった場合は色を変える(C)
    ''' </summary>
    ''' <param name="vobjValue1"></param>　前回値
    ''' <param name="vobjValue2"></param>  現在の値
    ''' <param name="rctlGrid"></param> 変更するコントロール
    ''' <param name="vintRow"></param> 行
    ''' <param name="vintCol"></param> 列
    Private Sub Set_ChengedColorGrid(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer)
        ' This follows the same null and text-comparison rules as Set_ChengedColor, but it styles
        ' one grid cell instead of a control's background.
        Dim strValue1 As String = String.Empty
        Dim strValue2 As String = String.Empty

        If vobjValue1 IsNot Nothing And vobjValue1 IsNot DBNull.Value Then
            strValue1 = vobjValue1.ToString
        End If
        If vobjValue2 IsNot Nothing And vobjValue2 IsNot DBNull.Value Then
            strValue2 = vobjValue2.ToString
        End If

        '比較
        If strValue1.Equals(strValue2) = False Then
            Common.SetGridColorStyle(rctlGrid, vintRow, vintCol, Common.penmSetGridStyle.Change)

        Else
            ' Unchanged cells get ConfigStyle back, which removes the Change style set by an
            ' earlier call.
            Common.SetGridColorStyle(rctlGrid, vintRow, vintCol, Common.penmSetGridStyle.ConfigStyle)
        End If
    End Sub

    ''' <summary>
    ''' グリッドの値を文字列型で返す
    ''' </summary>
    ''' <param name="vctlGrid"></param>
    ''' <param name="vintRow"></param>
    ''' <param name="vintCol"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetGridValStr(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As String

        ' An empty or null cell gives an empty string, so callers can test it with
        ' String.IsNullOrEmpty instead of checking for null.
        If vctlGrid(vintRow, vintCol) Is Nothing Then
            Return String.Empty
        End If
        If vctlGrid(vintRow, vintCol) Is DBNull.Value Then
            Return String.Empty
        End If
        Return vctlGrid(vintRow, vintCol).ToString()

    End Function

    ''' <summary>
    ''' グリッドの値を数値型で返す
    ''' </summary>
    ''' <param name="vctlGrid"></param>
    ''' <param name="vintRow"></param>
    ''' <param name="vintCol"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetGridValDec(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As Decimal

        If vctlGrid(vintRow, vintCol) Is Nothing Then
            Return 0
        End If
        If vctlGrid(vintRow, vintCol) Is DBNull.Value Then
            Return 0
        End If

        Dim decReturn As Decimal = 0
        ' A cell that does not parse gives 0. Text written with "#,0", such as "1,234", parses to
        ' 1234 in a culture whose group separator is a comma.
        Decimal.TryParse(vctlGrid(vintRow, vintCol).ToString(), decReturn)

        Return decReturn

    End Function

    ''' <summary>
    ''' 操作に対するタイトル表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetOperationTitle()
        ' The title is the operation prefix plus the name of the first visible panel, checked in
        ' this order. If none is visible, only the prefix is shown.
        lblOperation.Text = mstrDspOperation     '操作
        lblKingakuTani.Visible = False
        If pnlKmInfo_Kmnsk.Visible = True Then
            lblOperation.Text += "名称/所在地"
        ElseIf pnlKmInfo_Daihyo.Visible = True Then
            lblOperation.Text += "代表者情報"
        ElseIf pnlKmInfo_Yakuin.Visible = True Then
            lblOperation.Text += "役員情報"
        ElseIf pnlKmInfo_Houjin.Visible = True Then
            lblOperation.Text += "法人情報"
        ElseIf pnlKmInfo_Zaimu.Visible = True Then
            lblOperation.Text += "財務情報"
            ' The amount-unit label appears only on the financial panel. When the save button is
            ' hidden, the label moves to that button's horizontal position.
            If btnSave.Visible = False Then
                lblKingakuTani.Left = btnSave.Left
            End If
            lblKingakuTani.Visible = True
        ElseIf pnlKmInfo_Joken.Visible = True Then
            lblOperation.Text += "条件設定"
        End If

    End Sub

    ''' <summary>
    ''' 初期フォーカスを設定します
    ''' </summary>
    Private Sub SefDefFocus()
        ' The panels are checked in the same order as in SetOperationTitle, and the first visible
        ' one decides which control gets focus.
        If pnlKmInfo_Kmnsk.Visible = True Then
            txtKomonsakiNml.Focus()
        ElseIf pnlKmInfo_Daihyo.Visible = True Then
            txtDHDaihyosyaNml.Focus()
        ElseIf pnlKmInfo_Yakuin.Visible = True Then
            grdYakuin.Focus()
        ElseIf pnlKmInfo_Houjin.Visible = True Then
            ' In first demo mode the corporate panel starts on the period-count field instead of
            ' the founding date.
            If mblnIsFirstDemoMode Then
                numKiSuu.Focus()
            Else
                datSeturituYmd.Focus()
            End If
        ElseIf pnlKmInfo_Zaimu.Visible = True Then
            grdPL.Focus()
        ElseIf pnlKmInfo_Joken.Visible = True Then
            numJikkouZeiRitu.Focus()
        End If

        ' Tab and then Shift+Tab are sent to the active window, moving focus forward one control
        ' and back again.
        SendKeys.Send("{TAB}")
        SendKeys.Send("+{TAB}")

    End Sub

    ''' <summary>
    ''' 戻るボタン・次へボタンの状態を変更
    ''' </summary>
    ''' <remarks>
    ''' 戻るボタンは条件設定以外で有効とし、
    ''' 条件設定パネルの場合のみ無効にします。
    ''' </remarks>
    Private Sub Change_PrevNextBtnState()
        '戻るボタンのセット
        If pnlKmInfo_Joken.Visible = True Then
            ' The previous button is hidden, not just disabled, while the conditions panel is
            ' shown.
            btnPrevious.Visible = False
        Else
            btnPrevious.Visible = True
        End If

        '次へボタンのセット
        If pnlKmInfo_Zaimu.Visible = True Then
            ' Only the financial panel relabels the next button to start the simulation; every
            ' other panel uses the save-and-next text.
            btnNext.Text = "シミュレーション開始"
        Else
            btnNext.Text = "保存して次へ"
        End If
    End Sub

    ''' <summary>
    ''' 編集中のパネルの入力値を確認し、変更されている項目の背景色を変えます
    ''' </summary>
    ''' <remarks>編集項目がDB値と変わっている場合は、その項目の背景色を設定します。</remarks>
    Private Sub Set_ChengedColor_Panel()
        ' The four decimals hold the current and original column-7 values for PL and for BS during
        ' the comparisons below.
        Dim decValue1 As Decimal = 0        'PL情報エリア
        Dim decValue2 As Decimal = 0        'PL情報エリア
        Dim decValue3 As Decimal = 0        'BS情報エリア
        Dim decValue4 As Decimal = 0        'BS情報エリア
        'ラジオボタンのリンク先のパネル状態
        Select Case ScreenSel
            ' ScreenSel codes: "1" conditions, "2" name/address, "3" representative, "4" officers,
            ' "5" corporate, "6" financial. Code "3" does nothing, and officer colouring happens
            ' after the grid is filled.
            Case "2"
#Region "名称/所在"
                'デモの場合、変更項目は強調しないものとするためまず判定する
                If mdtBunH(0).FenraNorKbnCd = "DEMO" Then
                    ' For a demo company no change is highlighted on this panel, so the method
                    ' ends here.
                    Exit Sub
                End If

                '//////////////////////////////////////////////////
                ' 変更されている項目を探してその背景色を変えます
                '//////////////////////////////////////////////////
                '・企業名称
                Set_ChengedColor(txtKomonsakiNml.Text, mdtRkKmSkOrg(0).KomonsakiNml, CType(txtKomonsakiNml, Control))
                '・郵便番号
                Set_ChengedColor(txtPostCdNms.Text, mdtRkKmSkOrg(0).PostCdNms, CType(txtPostCdNms, Control))
                '・住所１
                Set_ChengedColor(txtAddr1Memo.Text, mdtRkKmSkOrg(0).Addr1Memo, CType(txtAddr1Memo, Control))
                '・住所２
                Set_ChengedColor(txtAddr2Memo.Text, mdtRkKmSkOrg(0).Addr2Memo, CType(txtAddr2Memo, Control))
                '・電話番号
                Set_ChengedColor(txtTelNoNmm.Text, mdtRkKmSkOrg(0).TelNoNmm, CType(txtTelNoNmm, Control))
                '・FAX番号
                Set_ChengedColor(txtFaxNoNmm.Text, mdtRkKmSkOrg(0).FaxNoNmm, CType(txtFaxNoNmm, Control))
#End Region
            Case "3"
#Region "代表者情報"
#End Region
            Case "4"
#Region "役員情報"
                'グリッドセットを行う都合上、グリッドの読込後に背景色の解析・設定が必要になるため
                'グリッドセット後の処理に一切をまかせる。
#End Region
            Case "5"
#Region "法人情報"
                'デモの場合、変更項目は強調しないものとするためまず判定する
                If mdtBunH(0).FenraNorKbnCd = "DEMO" Then
                    Exit Sub
                End If

                '//////////////////////////////////////////////////
                ' 変更されている項目を探してその背景色を変えます
                '//////////////////////////////////////////////////

                '  設立年月日
                Dim strSetsuYmd As String = String.Empty

                ' An empty date picker gives an empty string, which matches a null stored founding
                ' date.
                If datSeturituYmd.Value Is Nothing Then
                    strSetsuYmd = String.Empty
                Else
                    strSetsuYmd = CDate(datSeturituYmd.Value).ToString("yyyy/MM/dd")
                End If
                ' The formatted "yyyy/MM/dd" text is compared with the stored value as a string,
                ' so the stored value must use the same format to count as unchanged.
                Set_ChengedColor(strSetsuYmd, mdtRkHjnOrg(0).SeturituYmd, CType(datSeturituYmd, Control))

#End Region
            Case "6"
#Region "財務情報"

                'デモ企業の場合は何も処理を行わない
                If mdtBunH(0).FenraNorKbnCd = "DEMO" Then
                    Exit Sub
                End If

                '//////////////////////////////////////////////////
                ' 変更されている項目を探してその背景色を変えます
                '//////////////////////////////////////////////////
                '(PL情報)
                For i As Integer = 1 To mdtRkKinPLOrg.Rows.Count()
                    '現在の値 
                    decValue1 = GetGridValDec(grdPL, i, 7)

                    Dim datKinPLRowOrg As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinPLOrg(i - 1)
                    '変更前の値
                    If optYosokuYosan.Checked = True Then
                        ' The original amount is converted with the unit in fpParams, so it is
                        ' compared in the same unit that the grid displays.
                        decValue2 = Common.ChgTaniKingaku(datKinPLRowOrg.RenKeiKinYosan, fpParams.strKinGakuTaniCd)
                    Else
                        decValue2 = Common.ChgTaniKingaku(datKinPLRowOrg.RenKeiKinYosanHireiHaibun, fpParams.strKinGakuTaniCd)
                    End If

                    datKinPLRowOrg = Nothing

                    '行が編集可能な場合のみ背景色を変える
                    If grdPL.Rows(i).AllowEditing = True Then
                        Set_ChengedColorGrid(decValue1, decValue2, grdPL, i, 7)
                    End If

                Next
                '(BS情報)
                For i As Integer = 1 To mdtRkKinBSOrg.Rows.Count()
                    '現在の値 
                    decValue3 = GetGridValDec(grdBS, i, 7)
                    Dim datKinBSRowOrg As dstKomInfo.TDRENKEIKINGAKURow = mdtRkKinBSOrg(i - 1)

                    '変更前の値
                    If optYosokuYosan.Checked = True Then
                        decValue4 = Common.ChgTaniKingaku(datKinBSRowOrg.RenKeiKinYosan, fpParams.strKinGakuTaniCd)
                    Else
                        decValue4 = Common.ChgTaniKingaku(datKinBSRowOrg.RenKeiKinYosanHireiHaibun, fpParams.strKinGakuTaniCd)
                    End If

                    datKinBSRowOrg = Nothing

                    '行が編集可能な場合のみ背景色を変える
                    If grdBS.Rows(i).AllowEditing = True Then
                        Set_ChengedColorGrid(decValue3, decValue4, grdBS, i, 7)
                    End If

                Next

#End Region
            ' The conditions panel has no demo check, so the tax rate is coloured for demo
            ' companies too.
            Case "1"
#Region "条件設定"
                '//////////////////////////////////////////////////
                ' 変更されている項目を探してその背景色を変えます
                '//////////////////////////////////////////////////

                '「実行税率」使用できる状況にない場合も色を付けることになる
                Set_ChengedColor(numJikkouZeiRitu.Value, mdtRkZtJkOrg(0).JikkouZeiRitu, CType(numJikkouZeiRitu, Control))
#End Region

        End Select

    End Sub


#End Region


End Class
