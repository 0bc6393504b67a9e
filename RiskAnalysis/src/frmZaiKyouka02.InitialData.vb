' Builds the initial contents of the screen's calculation tables, either from scratch for a new
' analysis or from saved rows for an existing one. In new mode, item amounts are first computed
' into a temporary table. One of three sets of item-code arrays is then chosen from the selection
' code, and each Make routine rebuilds a form-level linked table that the matching DspSet routine
' then shows. The three Calc routines then recompute with the effective tax rate. In edit mode,
' the header row fills the input controls, and each section is read twice: kind "1" goes into the
' form-level linked table, and kind "2" goes into a local table that is the one displayed. Both
' paths fill the same form-level mdtCALC...Renkei tables, so new-mode recalculation runs only
' after all six of them are rebuilt.
Imports System.Data.OleDb

Partial Public Class frmZaiKyouka02
    Inherits frmBaseForm

#Region " 変数定義 "
    '損益計算書資金収支計算書科目（タイプ１）

    '損益計算書資金収支計算書科目（タイプ２）

    '損益計算書資金収支計算書科目（タイプ３）


    '資金収支計算書科目（タイプ１）

    '資金収支計算書科目（タイプ２）

    '資金収支計算書科目（タイプ３）

    '返戻金額

    '所得・納付税額の算定基礎

    '解約損失

    '再計算時使用データテーブル

#End Region

#Region " 連携処理用データテーブル "
    '画面表示用データテーブル（税引後）
#End Region

#Region " コントロール "
#End Region

#Region " 新規モード時初期表示処理 "
    ''' <summary>
    ''' 新規モード時初期表示処理
    ''' </summary>
    ''' <param name="vstrHoujinPlSelKbnCd"></param>
    ''' <param name="vdecJikkouZeiRitu"></param>
    ''' <remarks></remarks>
    Private Sub SetDspDataNewMode(ByVal vstrHoujinPlSelKbnCd As String, _
                                  ByVal vdecJikkouZeiRitu As Decimal)
        'ローカル変数宣言
        Dim dtTDCALCKMKKINGAKUDefaultSkip As New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable

        ' Computes item amounts into dtTDCALCKMKKINGAKUDefaultSkip from the two selected combo
        ' values, the license number, the analysis serial and the default unit code. If this
        ' returns False, the routine ends at once: no table is rebuilt and the header is not
        ' reloaded.
        If Not CalcKmkKingaku.CalcKmkKmk("2", _
                                                       cboShiyouNensu.SelectedValue, _
                                                       cboShiyouchi.SelectedValue, _
                                                       fpParams.strLicenseNo, _
                                                       fpParams.decBunsekiRenban, _
                                                       mstrDefKinGakuTaniCd, _
                                                       dtTDCALCKMKKINGAKUDefaultSkip, _
                                                       True) Then Exit Sub

        ' Chooses which set of item arrays feeds the rebuild. Codes "3" to "5" share type 1, "6"
        ' uses type 2, and "7" and "8" use type 3. The refund-amount items are the same for every
        ' type. Any other code matches no case, so no table is rebuilt, but the header below is
        ' still reloaded.
        Select Case vstrHoujinPlSelKbnCd
            Case "3", "4", "5"
                Call SetInitDspDataCalc(vstrHoujinPlSelKbnCd, _
                                        vdecJikkouZeiRitu, _
                                        mcaryKmkRiekiSuii_Type1, _
                                        mcaryKmkSimulationSuii_Type1, _
                                        mcaryKmkHenreiKingaku, _
                                        mcaryKmkRiekiTaxSagaku_Type1, _
                                        mcaryKmkKaiyakuSonsitu_Type1, _
                                        dtTDCALCKMKKINGAKUDefaultSkip)
            ' Differs from the case above only in passing the type-2 arrays for the PL, cash flow,
            ' tax base and cancellation sections.
            Case "6"
                Call SetInitDspDataCalc(vstrHoujinPlSelKbnCd, _
                                        vdecJikkouZeiRitu, _
                                        mcaryKmkRiekiSuii_Type2, _
                                        mcaryKmkSimulationSuii_Type2, _
                                        mcaryKmkHenreiKingaku, _
                                        mcaryKmkRiekiTaxSagaku_Type2, _
                                        mcaryKmkKaiyakuSonsitu_Type2, _
                                        dtTDCALCKMKKINGAKUDefaultSkip)
            ' Both "7" and "8" get the type-3 arrays; the tax rate and the amount table are passed
            ' unchanged in every case.
            Case "7", "8"
                Call SetInitDspDataCalc(vstrHoujinPlSelKbnCd, _
                                        vdecJikkouZeiRitu, _
                                        mcaryKmkRiekiSuii_Type3, _
                                        mcaryKmkSimulationSuii_Type3, _
                                        mcaryKmkHenreiKingaku, _
                                        mcaryKmkRiekiTaxSagaku_Type3, _
                                        mcaryKmkKaiyakuSonsitu_Type3, _
                                        dtTDCALCKMKKINGAKUDefaultSkip)
        End Select
        'ヘッダデータ取得
        Call mdtCALCHEDRenkei.Clear()
        ' The header table is cleared first so that no rows from an earlier display remain when
        ' GetDspHead fills it with kind "1".
        Call GetDspHead("1", mdtCALCHEDRenkei)
    End Sub
#End Region

#Region " 新規モード時初期表示（計算）処理 "
    ''' <summary>
    ''' ***新規モード時初期表示（計算）処理***
    ''' </summary>
    ''' <param name="vstrHoujinPlSelKbnCd">法人・個人区分コード</param>
    ''' <param name="vdecJikkouZeiRitu">実効税率</param>
    ''' <remarks>
    ''' ※処理概要　　：損益計算書,返戻率,資金収支計算書,返戻金額,所得・納付税額,解約控除後の貸借対照表の再計算を行う
    ''' </remarks>
    Private Sub SetInitDspDataCalc(ByVal vstrHoujinPlSelKbnCd As String, _
                                   ByVal vdecJikkouZeiRitu As Decimal, _
                                   ByVal varyKmkRiekiSuii As String()(), _
                                   ByVal varyKmkSimulationSuii As String()(), _
                                   ByVal varyKmkHenreiKingaku As String()(), _
                                   ByVal varyKmkRiekiTaxSagaku As String()(), _
                                   ByVal varyKmkKaiyakuSonsitu As String()(), _
                                   ByVal vdtTDCALCKMKKINGAKU As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable)
        '損益計算書の再計算処理
        Call MakeRiekiSuii(varyKmkRiekiSuii, _
                           vdtTDCALCKMKKINGAKU, _
                           mdtCALCRIEKIRenkei)
        ' Each section follows the same pattern. A Make routine rebuilds a form-level table from
        ' the item arrays, and DspSet then shows that same table, so the screen reflects the rows
        ' just built. The PL and cash-flow displays also take the selection code.
        Call DspSetRiekiSuii(mdtCALCRIEKIRenkei, _
                             vstrHoujinPlSelKbnCd)

        '返戻率の再計算処理
        Call MakeHenreiRitu("1", _
                            mdtTMHENREIRITU, _
                            mdtCALCHENREIRITURenkei)
        ' The refund-rate master is copied twice, once as kind "1" into the linked table and once
        ' as kind "2" into the modified table, so both start with identical rates.
        Call MakeHenreiRitu("2", _
                            mdtTMHENREIRITU, _
                            mdtCALCHENREIRITUShusei)
        ' Only the kind "1" copy is shown, filtered by the refund type currently selected in the
        ' combo.
        Call DspSetHenreiRitu(cboHenreiType.SelectedValue, _
                              mdtCALCHENREIRITURenkei)

        '資金収支計算書の再計算処理
        Call MakeSimulationSuii(varyKmkSimulationSuii, _
                                vdtTDCALCKMKKINGAKU, _
                                mdtCALCSIMULATIONRenkei)
        ' The cash-flow table is built from the same amount table as the PL, so an item code
        ' present in both gets the same starting figure.
        Call DspSetSimulationSuii(mdtCALCSIMULATIONRenkei, _
                                  vstrHoujinPlSelKbnCd)

        '返戻金額の再計算処理
        Call MakeHenreiKingaku(varyKmkHenreiKingaku, _
                               mdtCALCHENREIGAKURenkei)
        ' The refund-amount and tax-base builders take no amount table; their rows start at zero.
        Call DspSetHenreiKingaku(mdtCALCHENREIGAKURenkei)

        '所得・納付税額の算定基礎の再計算処理
        Call MakeRiekiTaxSagaku(varyKmkRiekiTaxSagaku, _
                                mdtCALCSAGAKURenkei)
        ' Shows the tax-base table just rebuilt; like the refund amounts, it has no separate
        ' recalculation call below.
        Call DspSetRiekiTaxSagaku(mdtCALCSAGAKURenkei)
        '解約損失控除後の貸借対照表の再計算処理
        Call MakeKaiyakuSonsitu(varyKmkKaiyakuSonsitu, _
                                mdtCALCKAIYAKURenkei)
        ' The cancellation table is built with zero amounts only; its figures are left to
        ' CalcKaiyakuSonsitu at the end.
        Call DspSetKaiyakuSonsitu(mdtCALCKAIYAKURenkei, _
                                  vstrHoujinPlSelKbnCd)
        '再計算処理
        Call CalcRiekiSuii(vdecJikkouZeiRitu)
        ' Runs after CalcRiekiSuii and before CalcKaiyakuSonsitu. All three recalculations come
        ' last, after every table above exists, and each takes the same effective tax rate.
        Call CalcSimulationSuii(vdecJikkouZeiRitu)
        Call CalcKaiyakuSonsitu(vdecJikkouZeiRitu)
    End Sub
#End Region

#Region " 初期表示用データテーブル作成処理群 "
    ''' <summary>
    ''' 初期表示用データテーブル作成処理（損益計算書 PL）
    ''' </summary>
    ''' <param name="rdtCALCRIEKIRenkei"></param>
    ''' <remarks></remarks>
    Private Sub MakeRiekiSuii(ByVal varyKmkInfo As String()(), _
                              ByVal vdtTDCALCKMKKINGAKU As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable, _
                              ByRef rdtCALCRIEKIRenkei As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable)
        'ローカル変数宣言
        Dim drwTDCALCKMKKINGAKUSelect() As DataRow = Nothing    '検索後の対象行をセットする
        ' Row numbers start at 1 and increase by one per item, so RowNo follows the order of the
        ' item arrays.
        Dim intRowNo As Integer = 0
        Dim drwNew As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIRow    '計算結果表示用データ行

        '一覧クリア
        Call rdtCALCRIEKIRenkei.Clear()


        '必要分テーブルにセットする
        intRowNo = 1
        ' varyKmkInfo is jagged: index 0 holds item codes and index 1 holds the matching reference
        ' kind codes. The loop length comes from index 0, so index 1 must be at least as long or
        ' an index exception is thrown. An empty code list leaves the table cleared and empty.
        For i As Integer = 0 To varyKmkInfo(0).Length - 1
            drwNew = rdtCALCRIEKIRenkei.NewTDZAIKYOUKACALCRIEKIRow
            With drwNew
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "1"
                .RowNo = intRowNo
                ' The reference kind is stored on every row so later code can tell summary items
                ' from unique items.
                .KmkRefKbnCd = varyKmkInfo(1)(i)
                .KinGaku1 = 0
                .KinGaku2 = 0
                .KinGaku3 = 0
                .KinGaku4 = 0
                .KinGaku5 = 0
                .KinGaku6 = 0
                .KinGaku7 = 0
                .KinGaku8 = 0
                .KinGaku9 = 0
                .KinGaku10 = 0
                ' Kind "2" rows carry the code as a unique item code and keep zero amounts; every
                ' other kind is treated as a summary item code and looks up its amount. For
                ' example, codes {"A","B"} with kinds {"1","2"} give row 1 with YouyakuKmkCd "A"
                ' and a looked-up amount, and row 2 with ZaiUniqueKmkCd "B" and zeros.
                If (varyKmkInfo(1)(i).Equals("2")) Then
                    .YouyakuKmkCd = String.Empty
                    .ZaiUniqueKmkCd = varyKmkInfo(0)(i)
                Else
                    ' The filter matches the KmkCd column exactly. When nothing matches, the ten
                    ' amounts stay at the zero set above.
                    drwTDCALCKMKKINGAKUSelect = vdtTDCALCKMKKINGAKU.Select("KmkCd = '" & varyKmkInfo(0)(i) & "'")
                    .YouyakuKmkCd = varyKmkInfo(0)(i)
                    .ZaiUniqueKmkCd = String.Empty
                    If drwTDCALCKMKKINGAKUSelect.Length > 0 Then
                        ' Only the first matching row is used. Its second column (index 1) is
                        ' copied into all ten amount columns, so every period starts with the same
                        ' figure: a looked-up 500 gives KinGaku1 through KinGaku10 all equal to
                        ' 500.
                        .KinGaku1 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku2 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku3 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku4 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku5 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku6 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku7 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku8 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku9 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku10 = drwTDCALCKMKKINGAKUSelect(0)(1)
                    End If
                End If
            End With
            ' The row is added only after every column is set, so each row enters the table
            ' complete.
            rdtCALCRIEKIRenkei.Rows.Add(drwNew)

            intRowNo = intRowNo + 1
        Next
    End Sub


    ''' <summary>
    ''' 初期表示用データテーブル作成処理（返戻率（適用・基本））
    ''' </summary>
    ''' <param name="rdtCALCHENREIRITURenkei"></param>
    ''' <remarks></remarks>
    Private Sub MakeHenreiRitu(ByVal vstrRenkeiEditKbnCd As String, _
                               ByVal vdtTMHENREIRITU As dstZaiKyouka02.TMHENREIRITUDataTable, _
                               ByRef rdtCALCHENREIRITURenkei As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable)
        'ローカル変数宣言
        Dim intRowNo As Integer = 0
        Dim drwNew As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITURow      '計算結果表示用データ行

        '一覧クリア
        Call rdtCALCHENREIRITURenkei.Clear()

        intRowNo = 1
        ' The row count comes from vdtTMHENREIRITU, but the values are read by index from the
        ' form's mdtTMHENREIRITU field. Both calls in this file pass that same field, so the two
        ' match. The kind code is the only column that differs between the linked and modified
        ' copies.
        For i As Integer = 0 To vdtTMHENREIRITU.Rows.Count - 1
            drwNew = rdtCALCHENREIRITURenkei.NewTDZAIKYOUKACALCHENREIRITURow
            With drwNew
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = vstrRenkeiEditKbnCd
                ' Each master row is copied column for column: the refund-rate code, the loss rate
                ' and the ten period rates.
                .HenreiRituCd = mdtTMHENREIRITU(i).HenreiRituCd
                .SonkinRitu = mdtTMHENREIRITU(i).SonkinRitu
                .Ritu1 = mdtTMHENREIRITU(i).Ritu1
                .Ritu2 = mdtTMHENREIRITU(i).Ritu2
                .Ritu3 = mdtTMHENREIRITU(i).Ritu3
                .Ritu4 = mdtTMHENREIRITU(i).Ritu4
                .Ritu5 = mdtTMHENREIRITU(i).Ritu5
                .Ritu6 = mdtTMHENREIRITU(i).Ritu6
                .Ritu7 = mdtTMHENREIRITU(i).Ritu7
                .Ritu8 = mdtTMHENREIRITU(i).Ritu8
                .Ritu9 = mdtTMHENREIRITU(i).Ritu9
                .Ritu10 = mdtTMHENREIRITU(i).Ritu10
            End With
            ' Rows are added in master order, so the copy keeps the same order as the master.
            rdtCALCHENREIRITURenkei.Rows.Add(drwNew)

            intRowNo = intRowNo + 1
        Next
    End Sub

    ''' <summary>
    ''' 初期表示用データテーブル作成処理（資金収支計算書 SS）
    ''' </summary>
    ''' <param name="rdtCALCSIMULATIONRenkei"></param>
    ''' <remarks></remarks>
    Private Sub MakeSimulationSuii(ByVal varyKmkInfo As String()(), _
                                   ByVal vdtTDCALCKMKKINGAKU As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable, _
                                   ByRef rdtCALCSIMULATIONRenkei As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable)
        'ローカル変数宣言
        Dim drwTDCALCKMKKINGAKUSelect() As DataRow = Nothing    '検索後の対象行をセットする
        Dim intRowNo As Integer = 0
        Dim drwNew As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONRow    '計算結果表示用データ行

        '一覧クリア
        Call rdtCALCSIMULATIONRenkei.Clear()

        '必要分テーブルにセットする
        intRowNo = 1
        ' Same construction as MakeRiekiSuii, applied to the cash-flow table: one row per code in
        ' index 0, numbered from 1, with index 1 required to be at least as long.
        For i As Integer = 0 To varyKmkInfo(0).Length - 1
            drwNew = rdtCALCSIMULATIONRenkei.NewTDZAIKYOUKACALCSIMULATIONRow
            With drwNew
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "1"
                .RowNo = intRowNo
                .KmkRefKbnCd = varyKmkInfo(1)(i)
                .KinGaku1 = 0
                .KinGaku2 = 0
                .KinGaku3 = 0
                .KinGaku4 = 0
                .KinGaku5 = 0
                .KinGaku6 = 0
                .KinGaku7 = 0
                .KinGaku8 = 0
                .KinGaku9 = 0
                .KinGaku10 = 0
                ' Kind "2" again means a unique item with zero amounts; any other kind is stored
                ' as a summary item code and looked up by KmkCd.
                If (varyKmkInfo(1)(i).Equals("2")) Then
                    .YouyakuKmkCd = String.Empty
                    .ZaiUniqueKmkCd = varyKmkInfo(0)(i)
                Else
                    drwTDCALCKMKKINGAKUSelect = vdtTDCALCKMKKINGAKU.Select("KmkCd = '" & varyKmkInfo(0)(i) & "'")
                    .YouyakuKmkCd = varyKmkInfo(0)(i)
                    .ZaiUniqueKmkCd = String.Empty
                    ' With a match, the first row's second column fills all ten periods; without
                    ' one, they stay zero.
                    If drwTDCALCKMKKINGAKUSelect.Length > 0 Then
                        .KinGaku1 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku2 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku3 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku4 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku5 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku6 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku7 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku8 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku9 = drwTDCALCKMKKINGAKUSelect(0)(1)
                        .KinGaku10 = drwTDCALCKMKKINGAKUSelect(0)(1)
                    End If
                End If
            End With
            rdtCALCSIMULATIONRenkei.Rows.Add(drwNew)

            intRowNo = intRowNo + 1
        Next
    End Sub

    ''' <summary>
    ''' 初期表示用データテーブル作成処理（返戻金額）
    ''' </summary>
    ''' <param name="varyKmkInfo"></param>
    ''' <param name="rdtCALCHENREIGAKURenkei"></param>
    ''' <remarks></remarks>
    Private Sub MakeHenreiKingaku(ByVal varyKmkInfo As String()(), _
                                  ByRef rdtCALCHENREIGAKURenkei As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable)
        'ローカル変数宣言
        Dim intRowNo As Integer = 0
        Dim drwNew As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKURow    '計算結果表示用データ行

        '一覧クリア
        Call rdtCALCHENREIGAKURenkei.Clear()

        'テーブルに一行セットする
        intRowNo = 1
        ' A row is added for every code in index 0. Index 1 is not read, so each row holds only a
        ' unique item code and starts with all ten amounts at zero.
        For i As Integer = 0 To varyKmkInfo(0).Length - 1
            drwNew = rdtCALCHENREIGAKURenkei.NewTDZAIKYOUKACALCHENREIGAKURow
            With drwNew
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "1"
                .RowNo = intRowNo
                ' No reference kind or summary item code is set on these rows.
                .ZaiUniqueKmkCd = varyKmkInfo(0)(i)
                .KinGaku1 = 0
                .KinGaku2 = 0
                .KinGaku3 = 0
                .KinGaku4 = 0
                .KinGaku5 = 0
                .KinGaku6 = 0
                .KinGaku7 = 0
                .KinGaku8 = 0
                .KinGaku9 = 0
                .KinGaku10 = 0
            End With
            rdtCALCHENREIGAKURenkei.Rows.Add(drwNew)

            intRowNo = intRowNo + 1
        Next
    End Sub

    ''' <summary>
    ''' 初期表示用データテーブル作成処理（所得・納付税額の算定基礎）
    ''' </summary>
    ''' <param name="varyKmkInfo"></param>
    ''' <param name="rdtCALCSAGAKURenkei"></param>
    ''' <remarks></remarks>
    Private Sub MakeRiekiTaxSagaku(ByVal varyKmkInfo As String()(), _
                               ByRef rdtCALCSAGAKURenkei As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable)
        'ローカル変数宣言
        Dim intRowNo As Integer = 0
        Dim drwNew As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKURow      '計算結果表示用データ行

        '一覧クリア
        Call rdtCALCSAGAKURenkei.Clear()

        'テーブルに一行セットする
        intRowNo = 1
        ' Same as the refund amounts: one zero-filled row per code in index 0, numbered from 1,
        ' keyed only by the unique item code.
        For i As Integer = 0 To varyKmkInfo(0).Length - 1
            drwNew = rdtCALCSAGAKURenkei.NewTDZAIKYOUKACALCSAGAKURow
            With drwNew
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "1"
                .RowNo = intRowNo
                .ZaiUniqueKmkCd = varyKmkInfo(0)(i)
                .KinGaku1 = 0
                .KinGaku2 = 0
                .KinGaku3 = 0
                .KinGaku4 = 0
                .KinGaku5 = 0
                .KinGaku6 = 0
                .KinGaku7 = 0
                .KinGaku8 = 0
                .KinGaku9 = 0
                .KinGaku10 = 0
            End With
            rdtCALCSAGAKURenkei.Rows.Add(drwNew)

            intRowNo = intRowNo + 1
        Next
    End Sub

    ''' <summary>
    ''' 初期表示用データテーブル作成処理（解約損失控除後のB/S）
    ''' </summary>
    ''' <param name="varyKmkInfo"></param>
    ''' <param name="rdtCALCKAIYAKURenkei"></param>
    ''' <remarks></remarks>
    Private Sub MakeKaiyakuSonsitu(ByVal varyKmkInfo As String()(), _
                                   ByRef rdtCALCKAIYAKURenkei As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable)
        'ローカル変数宣言
        Dim intRowNo As Integer = 0
        Dim Drow As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKURow   '計算結果表示用データ行

        '一覧クリア
        Call rdtCALCKAIYAKURenkei.Clear()

        '必要分テーブルにセットする
        intRowNo = 1
        ' The test here is on kind "1", the reverse of the PL and cash-flow builders. Kind "1"
        ' becomes a summary item code, and every other kind, including "2", becomes a unique item
        ' code. No amount table is consulted, so all ten amounts start at zero.
        For i As Integer = 0 To varyKmkInfo(0).Length - 1
            Drow = rdtCALCKAIYAKURenkei.NewTDZAIKYOUKACALCKAIYAKURow
            With Drow
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "1"
                .RowNo = intRowNo
                .KmkRefKbnCd = varyKmkInfo(1)(i)
                ' Reads KmkRefKbnCd back from the row just set, so it holds the same value as
                ' varyKmkInfo(1)(i).
                If (.KmkRefKbnCd.Equals("1")) Then
                    .YouyakuKmkCd = varyKmkInfo(0)(i)
                    .ZaiUniqueKmkCd = String.Empty
                Else
                    .YouyakuKmkCd = String.Empty
                    .ZaiUniqueKmkCd = varyKmkInfo(0)(i)
                End If
                .KinGaku1 = 0
                .KinGaku2 = 0
                .KinGaku3 = 0
                .KinGaku4 = 0
                .KinGaku5 = 0
                .KinGaku6 = 0
                .KinGaku7 = 0
                .KinGaku8 = 0
                .KinGaku9 = 0
                .KinGaku10 = 0
            End With

            rdtCALCKAIYAKURenkei.Rows.Add(Drow)

            intRowNo = intRowNo + 1
        Next
    End Sub
#End Region

#Region " 編集モード時初期表示処理 "
    ''' <summary>
    ''' 編集モード時初期表示処理
    ''' </summary>
    ''' <param name="vstrHoujinPlSelKbnCd">法人・法人PL選択区分コード</param>
    ''' <param name="vdecKiSuu">期数</param>
    ''' <remarks></remarks>
    ''' <histry>
    ''' 2012/12/11:   SetDspDataEditMode内に返戻率設定項目のControls.Addが存在していたためそれを削除
    ''' </histry>
    Private Sub SetDspDataEditMode(ByVal vstrHoujinPlSelKbnCd As String, _
                                   ByVal vdecKiSuu As Decimal)
        'ローカル変数宣言
        Dim intRowNo As Integer
        ' Holds the two burden rates after they are cut to whole numbers, before they go into the
        ' numeric inputs.
        Dim decFutanHokenRitu As Decimal
        Dim decFutanHokenRituKai As Decimal
        Dim dtZaiKyouka02Hed As dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable                          '計算結果表示用ヘッダデータテーブル
        Dim dtZaiKyouka02HenreiGaku As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable      '計算結果表示用返戻金額データテーブル
        Dim dtZaiKyouka02Kaiyaku As New dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable              '計算結果表示用解約金損失控除後の貸借対照表データテーブル
        Dim dtZaiKyouka02Rieki As New dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable                  '計算結果表示用損益計算書データテーブル
        Dim dtZaiKyouka02Sagaku As New dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable                '計算結果表示用所得・納付税額の算定基礎データテーブル
        Dim dtZaiKyouka02Shisan As New dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable            '計算結果表示用資金収支計算書データテーブル

        intRowNo = 0
        decFutanHokenRitu = 0
        decFutanHokenRituKai = 0

        '***ヘッダ***
        '計算結果表示用ヘッダデータテーブル
        dtZaiKyouka02Hed = New dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable

        ' The header is read with kind "2". If the read fails, the form is closed and nothing else
        ' loads. The code below reads Item(0) directly, so it relies on a successful read
        ' returning at least one row.
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcHed(fpParams.strLicenseNo, _
                                                        fpParams.decBunsekiRenban, _
                                                        "2", _
                                                        dtZaiKyouka02Hed) Then
            Me.Close()
            Exit Sub
        End If
        'コンボボックス表示位置の決定
        cboShiyouNensu.SelectedValue = dtZaiKyouka02Hed.Item(0).ShiyouNensuCd
        cboShiyouchi.SelectedValue = dtZaiKyouka02Hed.Item(0).ShiyouchiCd
        '入力した金額を表示するために単位変換を行う
        numNenHokenryou.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).NenHokenryou, mstrDefKinGakuTaniCd)
        numKaiyakunen.Value = dtZaiKyouka02Hed.Item(0).KaiyakuNen
        ' The cancellation year is written to both the numeric box and the scroll bar so the two
        ' controls start in step.
        scrKaiyakunen.Value = dtZaiKyouka02Hed.Item(0).KaiyakuNen

        cboHenreiType.SelectedValue = dtZaiKyouka02Hed.Item(0).HenreiRituCd
        ' mstrDspCvTypeValue keeps the saved refund-rate code alongside the combo selection.
        mstrDspCvTypeValue = dtZaiKyouka02Hed.Item(0).HenreiRituCd

        '入力した金額を表示するために単位変換を行う
        numHokenRuikei.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).HokenRuikei, mstrDefKinGakuTaniCd)
        numHenreiGaku.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).HenreiGaku, mstrDefKinGakuTaniCd)
        numSetuzeiGaku.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).SetuzeiGaku, mstrDefKinGakuTaniCd)
        numFutanHokenGaku.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).FutanHokenGaku, mstrDefKinGakuTaniCd)

        ' Common.MathFloor with 0 digits is applied before display; the same value goes into the
        ' numeric input.
        decFutanHokenRitu = Common.MathFloor(dtZaiKyouka02Hed.Item(0).FutanHokenRitu, 0)
        numFutanHokenRitu.Value = decFutanHokenRitu

        '入力した金額を表示するために単位変換を行う
        numHokenRuikeiKai.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).HokenRuikeiKai, mstrDefKinGakuTaniCd)
        numHenreiGakuKai.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).HenreiGakuKai, mstrDefKinGakuTaniCd)
        numSetuzeiGakuKai.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).SetuzeiGakuKai, mstrDefKinGakuTaniCd)
        numFutanHokenGakuKai.Value = Common.ChgTaniKingaku(dtZaiKyouka02Hed.Item(0).FutanHokenGakuKai, mstrDefKinGakuTaniCd)

        ' The second burden rate gets the same treatment with 0 digits as the first.
        decFutanHokenRituKai = Common.MathFloor(dtZaiKyouka02Hed.Item(0).FutanHokenRituKai, 0)
        numFutanHokenRituKai.Value = decFutanHokenRituKai

        '***損益計算書***
        '計算結果表示用損益計算書データテーブル（税引後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcRieki(fpParams.strLicenseNo, _
                                                          fpParams.decBunsekiRenban, _
                                                          "1", _
                                                          vstrHoujinPlSelKbnCd, _
                                                          mdtCALCRIEKIRenkei) Then Exit Sub

        '計算結果表示用損益計算書データテーブル（修正後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcRieki(fpParams.strLicenseNo, _
                                                          fpParams.decBunsekiRenban, _
                                                          "2", _
                                                          vstrHoujinPlSelKbnCd, _
                                                          dtZaiKyouka02Rieki) Then Exit Sub

        ' Each section reads kind "1" into the form-level linked table and kind "2" into a local
        ' table, and shows the kind "2" copy. A failed read exits at once without closing the
        ' form, so later sections keep whatever their tables held before.
        Call DspSetRiekiSuii(dtZaiKyouka02Rieki, vstrHoujinPlSelKbnCd)

        '***返戻率***
        '計算結果表示用返戻率データテーブル（適用）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcHenreiRitu(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban, _
                                                               "1", _
                                                               mdtCALCHENREIRITURenkei) Then Exit Sub

        '計算結果表示用返戻率データテーブル（修正後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcHenreiRitu(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban, _
                                                               "2", _
                                                               mdtCALCHENREIRITUShusei) Then Exit Sub

        ' Unlike new mode, the modified (kind "2") refund rates are shown. They are read into the
        ' form-level mdtCALCHENREIRITUShusei rather than into a local table.
        Call DspSetHenreiRitu(cboHenreiType.SelectedValue, mdtCALCHENREIRITUShusei)

        '***資金収支計算書***
        '計算結果表示用資金収支計算書データテーブル（税引後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcSimulation(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban, _
                                                               "1", _
                                                               vstrHoujinPlSelKbnCd, _
                                                               mdtCALCSIMULATIONRenkei) Then Exit Sub

        '計算結果表示用資金収支計算書データテーブル（修正後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcSimulation(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban, _
                                                               "2", _
                                                               vstrHoujinPlSelKbnCd, _
                                                               dtZaiKyouka02Shisan) Then Exit Sub
        ' As with the PL, the linked cash-flow rows stay in the form-level table, and only the
        ' modified rows are displayed.
        Call DspSetSimulationSuii(dtZaiKyouka02Shisan, vstrHoujinPlSelKbnCd)
        '２.２．返戻金額のコントロール初期表示

        '***返戻金額***
        '計算結果表示用返戻金額データテーブル
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcHenreiGaku(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban, _
                                                               "1", _
                                                               mdtCALCHENREIGAKURenkei) Then Exit Sub

        '計算結果表示用返戻金額データテーブル（修正後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcHenreiGaku(fpParams.strLicenseNo, _
                                                               fpParams.decBunsekiRenban, _
                                                               "2", _
                                                               dtZaiKyouka02HenreiGaku) Then Exit Sub
        ' The refund-amount section takes no selection code, either when reading or when
        ' displaying.
        Call DspSetHenreiKingaku(dtZaiKyouka02HenreiGaku)

        '***所得・納付税額の算定基礎***
        '計算結果表示用所得・納付税額の算定基礎データテーブル
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcSagaku(fpParams.strLicenseNo, _
                                                           fpParams.decBunsekiRenban, _
                                                           "1", _
                                                           mdtCALCSAGAKURenkei) Then Exit Sub

        '計算結果表示用所得・納付税額の算定基礎データテーブル（修正後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcSagaku(fpParams.strLicenseNo, _
                                                           fpParams.decBunsekiRenban, _
                                                           "2", _
                                                           dtZaiKyouka02Sagaku) Then Exit Sub
        ' The tax-base section is read and shown the same way as the refund amounts.
        Call DspSetRiekiTaxSagaku(dtZaiKyouka02Sagaku)

        '***解約損失控除後の貸借対照表***
        '計算結果表示用解約金損失控除後の貸借対照表データテーブル（税引後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcKaiyaku(fpParams.strLicenseNo, _
                                                            fpParams.decBunsekiRenban, _
                                                            "1", _
                                                            vstrHoujinPlSelKbnCd, _
                                                            mdtCALCKAIYAKURenkei) Then Exit Sub

        '計算結果表示用解約金損失控除後の貸借対照表データテーブル（修正後）
        If Not basZaiKyouka02.Select_tdZaiKyoukaCalcKaiyaku(fpParams.strLicenseNo, _
                                                            fpParams.decBunsekiRenban, _
                                                            "2", _
                                                            vstrHoujinPlSelKbnCd, _
                                                            dtZaiKyouka02Kaiyaku) Then Exit Sub
        ' Last section: reaching here means every read succeeded. No recalculation follows in edit
        ' mode, unlike SetInitDspDataCalc.
        Call DspSetKaiyakuSonsitu(dtZaiKyouka02Kaiyaku, vstrHoujinPlSelKbnCd)
    End Sub
#End Region

End Class
