' Saves each panel of the form to the database through four save routines that share one sequence:
' validate the panel, build typed DataTable rows from the controls with RenkeiEditKbnCd "2", pass
' them to a Save_ routine, then replace the matching cached mdt table with a copy of what was
' saved and clear fpParams.blnChangedValue. Any failed check or save returns False at once, so the
' cache and the changed flag keep their earlier state. The officer save also renumbers grid rows
' and relinks entries in mdtTaiKos. The corporate save may reload and recalculate the financial
' grids.
Imports System.Data.SqlClient
Imports System.Math
Imports GrapeCity.Win.Editors

Partial Public Class frmKomInfo
    Inherits RiskAnalysis.frmBaseForm

#Region " メンバー変数 "

#End Region

    Private Function PanelSave_Daihyo() As Boolean
        ' Validation runs before any row is built, so a rejected input never reaches the save
        ' call.
        If Not Check_InputData_Daihyo() Then Return False

        Dim dtRkDhs As New dstKomInfo.TDRENKEIDAIHYOSYADataTable
        ' Exactly one row is built from the text boxes and combo, and it is the only row in
        ' dtRkDhs.
        Dim drRkDhs As dstKomInfo.TDRENKEIDAIHYOSYARow = dtRkDhs.NewTDRENKEIDAIHYOSYARow
        drRkDhs.LicenseNo = fpParams.strLicenseNo
        drRkDhs.BunsekiRenban = fpParams.decBunsekiRenban
        drRkDhs.RenkeiEditKbnCd = "2"
        drRkDhs.DaihyosyaNml = Common.ReplaceCtlChar(txtDHDaihyosyaNml.Text)
        drRkDhs.DaihyosyaKana = Common.ReplaceCtlChar(txtDHDaihyosyaKana.Text)
        drRkDhs.YakuSyokuNml = Common.ReplaceCtlChar(txtDHYakuSyokuNml.Text)

        '誕生日入力判定
        If optBirth.Checked Then
            ' The birth date is stored only when optBirth is checked, formatted as "yyyy/MM/dd",
            ' for example 7 March 1965 gives "1965/03/07". Otherwise an empty string is stored.
            drRkDhs.BirthYmd = CDate(datDHBirthYmd.Value).ToString("yyyy/MM/dd")
        Else
            drRkDhs.BirthYmd = String.Empty
        End If

        drRkDhs.Nenrei = numDHNenrei.Value
        drRkDhs.SeibetuCd = CStr(cboDHSeibetu.SelectedValue)

        dtRkDhs.Rows.Add(drRkDhs)

        ' On failure the method returns before the cache is replaced, so mdtRkDhs still matches
        ' the last successful save and the changed flag stays set.
        If Not Save_tdRenkeiDaihyosya(dtRkDhs) Then Return False

        SetYakuinLinkDaihyo()

        '更新したものをmdtOrgに加える（比較の為）
        mdtRkDhs.Clear()
        ' A copy of the saved table becomes the comparison baseline for detecting later edits.
        mdtRkDhs = CType(dtRkDhs.Copy, dstKomInfo.TDRENKEIDAIHYOSYADataTable)

        fpParams.blnChangedValue = False
        Return True
    End Function

    ''' <summary>
    ''' Only grid rows accepted by CheckGrdYakuinIsInput are saved, and they are numbered without
    ''' gaps. For example, if rows 1 and 3 are filled and row 2 is empty, they get YakuinRenBan 1
    ''' and 2.
    ''' </summary>
    Private Function PanelSave_Yakuin() As Boolean
        Dim blnResult As Boolean
        '代表者に紐付いている役員のIDを取得
        Dim sTaisyokuRenban As String = ""
        Dim decTaisyokuRenban As Decimal

        Dim dt As New dstKomInfo.TDRENKEIYAKUINDataTable

        blnResult = Check_InputData_Yakuin()
        If Not blnResult Then
            Return False
        End If

        Dim intYakuinRenban As Integer = 0

        Dim i As Integer
        ' The loop starts at 1, skipping grid row 0.
        For i = 1 To grdYakuin.Rows.Count - 1
            If CheckGrdYakuinIsInput(i) Then
                '連番
                intYakuinRenban += 1
                Dim dr As dstKomInfo.TDRENKEIYAKUINRow = dt.NewTDRENKEIYAKUINRow

                dr.LicenseNo = fpParams.strLicenseNo
                dr.BunsekiRenban = fpParams.decBunsekiRenban
                dr.RenkeiEditKbnCd = "2"
                dr.YakuinRenBan = CDec(intYakuinRenban)

                dr.YakuinNml = Common.ReplaceCtlChar(GetGridValStr(grdYakuin, i, 1))
                dr.YakuinKana = Common.ReplaceCtlChar(GetGridValStr(grdYakuin, i, 2))
                dr.SeibetuCd = GetGridValStr(grdYakuin, i, 3)

                dr.BirthYmd = Conv_InputYmd(GetGridValStr(grdYakuin, i, 4))
                dr.Nenrei = GetGridValStr(grdYakuin, i, 5)

                dr.YakuSyokuNml = Common.ReplaceCtlChar(GetGridValStr(grdYakuin, i, 6))

                dt.Rows.Add(dr)

                'タップから再分析した場合、連番を抜いておく
                sTaisyokuRenban = GetGridValStr(grdYakuin, i, 7)
                If Not sTaisyokuRenban.Equals(String.Empty) Then
                    Decimal.TryParse(sTaisyokuRenban, decTaisyokuRenban)
                    For j As Integer = 0 To mdtTaiKos.Count - 1
                        If mdtTaiKos(j).YakuinRenBan.Equals(decTaisyokuRenban) Then
                            mdtTaiKos(j).NewYakuinRenBan = CDec(intYakuinRenban)
                            Exit For
                        End If
                    Next
                End If

            End If
        Next

        If Not Save_tdRenkeiYakuin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2", dt, mdtTaiKos) Then
            Return False
        End If

        '更新
        intYakuinRenban = 0
        '連番の抜けを除く
        For i = 1 To grdYakuin.Rows.Count - 1
            If CheckGrdYakuinIsInput(i) Then
                '連番
                intYakuinRenban += 1
                grdYakuin.SetData(i, 7, intYakuinRenban, False)
            End If
        Next
        ' mdtTaiKos is reloaded from the database after the save. A Nothing result returns False
        ' after column 7 has already been rewritten.
        mdtTaiKos = basKomInfo.Select_tdTaishokuKouseki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")

        If mdtTaiKos Is Nothing Then
            Return False
        End If

        '更新したものを評価後退職金のmdtOrgに加える（比較の為）
        mdtRkYakuin.Clear()
        ' The saved officer rows become the comparison baseline for this panel.
        mdtRkYakuin = CType(dt.Copy, dstKomInfo.TDRENKEIYAKUINDataTable)

        fpParams.blnChangedValue = False
        Return True
    End Function

    Private Function PanelSave_Houjin() As Boolean

        Dim strBs As String = String.Empty
        Dim strPl As String = String.Empty
        Dim strKi As String = String.Empty

        If Not Check_InputData_Houjin() Then Return False

        Dim dtRkHjn As New dstKomInfo.TDRENKEIHOUJINDataTable
        Dim drRkHjn As dstKomInfo.TDRENKEIHOUJINRow = dtRkHjn.NewTDRENKEIHOUJINRow

        drRkHjn.LicenseNo = fpParams.strLicenseNo
        drRkHjn.BunsekiRenban = fpParams.decBunsekiRenban
        drRkHjn.RenkeiEditKbnCd = "2"

        ' Only during the first launch in this mode are the start date and period count taken from
        ' editable controls. Otherwise they come from labels.
        If mblnIsFirstDemoMode Then '体験版で分析中の初回起動か否か

            drRkHjn.KessanYmdStart = Conv_InputYmd(datKessanKaishi.Text)
            drRkHjn.KessanYmdEnd = Conv_InputYmd(lblKessanShuryou.Text)

            drRkHjn.KiSuu = numKiSuu.Value.ToString

            '#注意　必ず期数をBSPL選択区分より先にチェックする（逆に期数・BSPL選択区分のパス生成順序を入れ替えるとエラー発生）
            If Not mdtRkHjn(0).KiSuu.Equals(drRkHjn.KiSuu) Then
                strKi = drRkHjn.KiSuu
            End If

            ' If either the BS or the PL selection differs from mdtBunH, both values are captured
            ' together. An empty strBs later means the selections did not change.
            If Not mdtBunH(0).HoujinBsSelKbnCd.Equals(cboBsSelKbn.SelectedValue.ToString) _
                            Or Not mdtBunH(0).HoujinPlSelKbnCd.Equals(cboPlSelKbn.SelectedValue.ToString) Then
                strBs = cboBsSelKbn.SelectedValue.ToString
                strPl = cboPlSelKbn.SelectedValue.ToString
            End If
        Else
            drRkHjn.KessanYmdStart = Conv_InputYmd(lblKessanKaishi.Text)
            drRkHjn.KessanYmdEnd = Conv_InputYmd(lblKessanShuryou.Text)
            drRkHjn.KiSuu = lblKiSuu.Text
        End If

        ' A cleared establishment date is saved as an empty string rather than a formatted date.
        If datSeturituYmd.Value Is Nothing Then
            drRkHjn.SeturituYmd = String.Empty
        Else
            drRkHjn.SeturituYmd = CDate(datSeturituYmd.Value).ToString("yyyy/MM/dd")
        End If

        drRkHjn.GyoushuCd = CStr(cboGyoushu.SelectedValue)
        drRkHjn.JuugyouinsuCd = CStr(cboKibo.SelectedValue)

        dtRkHjn.Rows.Add(drRkHjn)

        If Not Save_tdRenkeiHoujin(dtRkHjn, strBs, strPl, strKi) Then Return False

        '更新したものをmdtOrgに加える（比較の為）
        mdtRkHjn.Clear()
        mdtRkHjn = CType(dtRkHjn.Copy, dstKomInfo.TDRENKEIHOUJINDataTable)
        ' mdtBunH is updated only when the selections changed and the save succeeded. strPl is
        ' always set together with strBs.
        If Not String.IsNullOrEmpty(strBs) Then
            mdtBunH(0).HoujinBsSelKbnCd = strBs
            mdtBunH(0).HoujinPlSelKbnCd = strPl
        End If

        'BsPl選択区分変更時は財務再表示し、数式を再計算
        If Not String.IsNullOrEmpty(strBs) Then
            Dim blnResult As Boolean

            ' mblnIsLoading is True only during PanelLoad_Zaimu and is reset before the result is
            ' checked, so a failed load does not leave it set.
            mblnIsLoading = True
            blnResult = PanelLoad_Zaimu()
            mblnIsLoading = False
            If Not blnResult Then Return False

            ' Unchecking first makes sure that setting Checked to True is a real change, so
            ' CheckedChanged is raised even if the box was already checked.
            If chkManualInput.Checked Then
                chkManualInput.Checked = False
            End If
            chkManualInput.Checked = True

            CalcZaimuSumKmk()

            '2年目（体験版1年目の途中からの顧問先も含む）以降での分析日付更新時に、財務情報がすでにパネルに表示されていれば対応列に期中の年度を入れる
        ElseIf mblnIsPnlZaimuShown And Not String.IsNullOrEmpty(strKi.Trim) Then
            Dim intKi As Integer = CInt(strKi)

            '期中列の設定（分析期間変更時）※期末には期中締日の値が残っているため、期中についてだけ表示を行う
            grdPL.SetData(0, 1, Common.FormatDispKi(intKi - 5, 12), False)
            grdPL.SetData(0, 2, Common.FormatDispKi(intKi - 4, 12), False)
            grdPL.SetData(0, 3, Common.FormatDispKi(intKi - 3, 12), False)
            grdPL.SetData(0, 4, Common.FormatDispKi(intKi - 2, 12), False)
            grdPL.SetData(0, 5, Common.FormatDispKi(intKi - 1, 12), False)
            grdPL.SetData(0, 6, Common.FormatDispKi(intKi, 12) & "　期中", False)

            '期中列の設定（分析期間変更時）※期末には期中締日の値が残っているため、期中についてだけ表示を行う
            grdBS.SetData(0, 1, Common.FormatDispKi(intKi - 5, 12), False)
            grdBS.SetData(0, 2, Common.FormatDispKi(intKi - 4, 12), False)
            grdBS.SetData(0, 3, Common.FormatDispKi(intKi - 3, 12), False)
            grdBS.SetData(0, 4, Common.FormatDispKi(intKi - 2, 12), False)
            grdBS.SetData(0, 5, Common.FormatDispKi(intKi - 1, 12), False)
            grdBS.SetData(0, 6, Common.FormatDispKi(intKi, 12) & "　期中", False)
        End If

        fpParams.blnChangedValue = False
        Return True
    End Function

    Private Function PanelSave_Zaimu() As Boolean
        Dim strKityuDataSaiyouKbnCd As String = String.Empty
        Dim strYosanHireiHaibunKbnCd As String = String.Empty
        Dim strSimulationStartKbn As String = String.Empty

        Dim dtRkKinPLModified As dstKomInfo.TDRENKEIKINGAKUDataTable
        Dim dtRkKinBSModified As dstKomInfo.TDRENKEIKINGAKUDataTable
        Dim i As Integer
        Dim blnIsReCalcBS As Boolean = False

        ' Validation runs before the cached tables are copied, so invalid input leaves them
        ' untouched.
        If Not Check_InputData_Zaimu() Then Return False

        '財務情報の金額の更新
        '連携金額PLの更新(連携区分-2のもの)
        dtRkKinPLModified = CType(mdtRkKinPLOrg.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

        For i = 1 To grdPL.Rows.Count - 1
            With dtRkKinPLModified(i - 1)
                .RenkeiEditKbnCd = "2"
                ' Grid columns map in reverse, with 7 to budget, 6 to mid-period, and 5 down to 1
                ' to Bf1 through Bf5. Each amount is converted with ChgYenTaniKingaku using the
                ' current unit code.
                .RenKeiKinYosan = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 7), fpParams.strKinGakuTaniCd)  '予算
                .RenKeiKinKityu = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 6), fpParams.strKinGakuTaniCd)  '期中
                .RenKeiKinBf1 = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 5), fpParams.strKinGakuTaniCd)  '期末
                .RenKeiKinBf2 = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 4), fpParams.strKinGakuTaniCd)  '1
                .RenKeiKinBf3 = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 3), fpParams.strKinGakuTaniCd)  '2
                .RenKeiKinBf4 = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 2), fpParams.strKinGakuTaniCd)  '3
                .RenKeiKinBf5 = Common.ChgYenTaniKingaku(GetGridValDec(grdPL, i, 1), fpParams.strKinGakuTaniCd)  '4
            End With
        Next

        '連携金額BSの更新
        dtRkKinBSModified = CType(mdtRkKinBSOrg.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

        ' The BS grid uses the same row offset and column mapping as PL.
        For i = 1 To grdBS.Rows.Count - 1
            With dtRkKinBSModified(i - 1)
                .RenkeiEditKbnCd = "2"
                .RenKeiKinYosan = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 7), fpParams.strKinGakuTaniCd)  '予算
                .RenKeiKinKityu = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 6), fpParams.strKinGakuTaniCd)  '期中
                .RenKeiKinBf1 = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 5), fpParams.strKinGakuTaniCd)  '期末
                .RenKeiKinBf2 = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 4), fpParams.strKinGakuTaniCd)  '1
                .RenKeiKinBf3 = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 3), fpParams.strKinGakuTaniCd)  '2
                .RenKeiKinBf4 = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 2), fpParams.strKinGakuTaniCd)  '3
                .RenKeiKinBf5 = Common.ChgYenTaniKingaku(GetGridValDec(grdBS, i, 1), fpParams.strKinGakuTaniCd)  '4
            End With
        Next

        ' The two option buttons become codes "1" or "2". The same codes are later written into
        ' mdtBunH.
        If optKichuSuru.Checked Then
            strKityuDataSaiyouKbnCd = "1"
        Else
            strKityuDataSaiyouKbnCd = "2"
        End If

        If optYosokuYosan.Checked Then
            strYosanHireiHaibunKbnCd = "1"
        Else
            strYosanHireiHaibunKbnCd = "2"
        End If

        ' The simulation start code is always "2" in this path.
        strSimulationStartKbn = "2"

        ' The recalculation flag is evaluated here and only passed through to the save call.
        blnIsReCalcBS = Check_InputData_ZaimuReCalc()

        If Not Save_tdRenkeiKingaku(fpParams.strLicenseNo, fpParams.decBunsekiRenban, dtRkKinPLModified,
                                dtRkKinBSModified, strKityuDataSaiyouKbnCd,
                                strYosanHireiHaibunKbnCd, strSimulationStartKbn, blnIsReCalcBS) Then Return False

        '連携金額PLの更新(連携区分-2のもの)
        mdtRkKinPL.Clear()
        ' The PL and BS caches are replaced only after the save succeeds.
        mdtRkKinPL = CType(dtRkKinPLModified.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

        '連携金額BSの更新(連携区分-2のもの)
        mdtRkKinBS.Clear()
        mdtRkKinBS = CType(dtRkKinBSModified.Copy, dstKomInfo.TDRENKEIKINGAKUDataTable)

        ' mdtBunH is updated to the codes just saved, keeping it in step with the database for
        ' later comparisons.
        mdtBunH(0).KityuDataSaiyouKbnCd = strKityuDataSaiyouKbnCd
        mdtBunH(0).YosanHireiHaibunKbnCd = strYosanHireiHaibunKbnCd
        mdtBunH(0).SimulationStartKbnCd = strSimulationStartKbn

        fpParams.blnChangedValue = False

        Return True
    End Function


End Class
