' Copies what the form shows in its result grids and input controls into rows of the typed
' dstZaiKyouka02 tables, and handles a few input and tooltip events. The five routines that read
' whole grids each clear their target table, then walk the grid's non-fixed rows in order, writing
' one row per grid row with a RowNo counting from 1, the license and analysis keys from fpParams,
' and amounts parsed from fixed column positions. GetDspHead builds the single header row from the
' numeric controls, while GetDspHenreiRitu replaces one rate row instead of rebuilding its table.
' CvTypeChangeHenreiRitu runs GetDspHenreiRitu before DspSetHenreiRitu, so the rate display reads
' the refreshed row. The remaining handlers round the rate input to a step of 5 and adjust the
' display time of the shared ToolTip1.
Partial Public Class frmZaiKyouka02
    Inherits frmBaseForm

#Region "利益総額表示用データ取得"
    ''' <summary>
    ''' 利益総額表示用データ取得
    ''' </summary>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspRiekiSuii(ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable)

        ' Scratch value reused for each of the ten amount columns; between assignments it holds
        ' only the cell parsed last.
        Dim decGakuWork As Decimal
        ' RowNo sequence, separate from the grid index: the first row after the fixed header rows
        ' gets RowNo 1, so with two fixed rows grid row 2 becomes RowNo 1 and grid row 6 becomes
        ' RowNo 5.
        Dim intCounter As Integer = 1

        ' Emptying the table first makes each call rebuild it from the grid; without this, rows
        ' from earlier calls would stay beside the new ones.
        rdtDspData.Clear()

        '利益推移データ取得
        For i As Integer = grdRieki.Rows.Fixed To grdRieki.Rows.Count - 1

            ' NewRow only creates a detached row with the table's schema; it joins the table at
            ' Rows.Add once every column is set.
            Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIRow = rdtDspData.NewTDZAIKYOUKACALCRIEKIRow()

            With dtrDspData
                ' Every row of one call carries the same license number and analysis serial from
                ' fpParams, so the rows differ only by RowNo and their grid content.
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                ' Detail rows always get the edit code "2", while the header row in GetDspHead
                ' takes its code from the caller.
                .RenkeiEditKbnCd = "2"
                .RowNo = intCounter
                ' Column 12 holds the item reference class, and its value decides which of the two
                ' item-code fields is filled below.
                .KmkRefKbnCd = grdRieki.GetData(i, 12).ToString()

                '項目区分が要約の場合、要約項目コード
                If .KmkRefKbnCd.Equals("1") Then
                    ' Class "1" stores the grid's code column (index mcintKaiyakunen_Maximum) as
                    ' the summary item code and nulls the unique item code; any other string takes
                    ' the Else branch.
                    .YouyakuKmkCd = grdRieki.GetData(i, mcintKaiyakunen_Maximum).ToString()
                    .SetZaiUniqueKmkCdNull()
                Else
                    .SetYouyakuKmkCdNull()
                    ' Either way exactly one of the two item-code fields is set and the other is
                    ' null.
                    .ZaiUniqueKmkCd = grdRieki.GetData(i, mcintKaiyakunen_Maximum).ToString()
                End If

                '金額
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 13).ToString())
                ' Columns 13 to 22 map in order to KinGaku1 to KinGaku10 with no unit conversion;
                ' Decimal.Parse reads the cell text in the current culture and throws on empty or
                ' non-numeric text, which ends the rebuild with only the rows added so far left in
                ' the cleared table.
                .KinGaku1 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 14).ToString())
                .KinGaku2 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 15).ToString())
                .KinGaku3 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 16).ToString())
                .KinGaku4 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 17).ToString())
                .KinGaku5 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 18).ToString())
                .KinGaku6 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 19).ToString())
                .KinGaku7 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 20).ToString())
                .KinGaku8 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 21).ToString())
                .KinGaku9 = decGakuWork
                decGakuWork = Decimal.Parse(grdRieki.GetData(i, 22).ToString())
                .KinGaku10 = decGakuWork

            End With

            '配列に追加
            rdtDspData.Rows.Add(dtrDspData)

            ' Advanced only after Rows.Add, so RowNo has no gaps across the grid rows.
            intCounter = intCounter + 1

        Next i

    End Sub

#End Region

#Region "変額率表示用データ取得"
    ''' <summary>
    ''' 変額率表示用データ取得
    ''' </summary>
    ''' <param name="vstrHenreiRituCd"></param>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspHenreiRitu(ByVal vstrHenreiRituCd As String, ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable)

        '配列から選択中の変額率コードと一致する行を削除する
        For i As Integer = 0 To rdtDspData.Rows.Count - 1

            ' Only the first row whose code matches is handled; when none matches, nothing is
            ' removed and a new row is still added below.
            If rdtDspData(i).HenreiRituCd.Equals(vstrHenreiRituCd) Then

                ' Delete removes a row added since the last AcceptChanges at once but only marks
                ' an unchanged row as deleted; the AcceptChanges call at the end of this method
                ' then drops the marked row for good.
                rdtDspData(i).Delete()

                ' Stopping at the first match keeps the loop from reading fields of a deleted row,
                ' which throws, or indexing past a collection that has just shrunk.
                Exit For

            End If

        Next i

        ' 時価指標普通推定で使用する以外は、表示に連携不要だったため処理見直し
        '選択中の変額率コードのデータを再度作成
        Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITURow = rdtDspData.NewTDZAIKYOUKACALCHENREIRITURow()
        ' Stays 1, so the replacement row is always built from grid row 1 of the rate grid,
        ' whatever other rows the grid holds.
        Dim intCounter As Integer = 1

        ' Only this one row is rebuilt; rows for other rate codes already in the table are kept
        ' untouched.
        With dtrDspData
            .LicenseNo = fpParams.strLicenseNo
            .BunsekiRenban = fpParams.decBunsekiRenban
            .RenkeiEditKbnCd = "2"
            ' The new row's code comes from grid column 10, not from vstrHenreiRituCd, so the
            ' removed row and the added row share a code only when those two values agree.
            .HenreiRituCd = grdHenreiRitu.GetData(intCounter, 10).ToString()
            ' The rate round-trips through text into a Decimal, so it fails in Decimal.Parse
            ' whenever the control's value does not format as a number.
            .SonkinRitu = Decimal.Parse(numSonkinRitu.Value.ToString())
            ' Grid columns 0 to 9 of row 1 become Ritu1 to Ritu10 in order.
            .Ritu1 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 0).ToString())
            .Ritu2 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 1).ToString())
            .Ritu3 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 2).ToString())
            .Ritu4 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 3).ToString())
            .Ritu5 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 4).ToString())
            .Ritu6 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 5).ToString())
            .Ritu7 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 6).ToString())
            .Ritu8 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 7).ToString())
            .Ritu9 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 8).ToString())
            .Ritu10 = Decimal.Parse(grdHenreiRitu.GetData(intCounter, 9).ToString())

        End With

        '配列に追加
        rdtDspData.Rows.Add(dtrDspData)

        '削除処理を反映
        rdtDspData.AcceptChanges()

    End Sub

#End Region

#Region "時価指標普通推定シュミレーション表示用データ取得"
    ''' <summary>
    ''' 利益総額表示用データ取得
    ''' </summary>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspSimulationSuii(ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable)

        Dim decGakuWork As Decimal
        Dim intCounter As Integer = 1

        ' Same rebuild as GetDspRiekiSuii but reading grdResSimulation: column 12 picks the code
        ' field and columns 13 to 22 give unconverted amounts.
        rdtDspData.Clear()

        '利益推移データ取得
        For i As Integer = grdResSimulation.Rows.Fixed To grdResSimulation.Rows.Count - 1

            Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONRow = rdtDspData.NewTDZAIKYOUKACALCSIMULATIONRow()

            With dtrDspData
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "2"
                .RowNo = intCounter
                ' Class "1" again means a summary item code; any other value fills the unique item
                ' code.
                .KmkRefKbnCd = grdResSimulation.GetData(i, 12).ToString()

                '項目区分が要約の場合、要約項目コード
                If .KmkRefKbnCd.Equals("1") Then
                    .YouyakuKmkCd = grdResSimulation.GetData(i, mcintKaiyakunen_Maximum).ToString()
                    .SetZaiUniqueKmkCdNull()
                Else
                    .SetYouyakuKmkCdNull()
                    .ZaiUniqueKmkCd = grdResSimulation.GetData(i, mcintKaiyakunen_Maximum).ToString()
                End If

                '金額
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 13).ToString())
                ' Any unparsable cell in columns 13 to 22 throws and stops the loop with the table
                ' partly filled.
                .KinGaku1 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 14).ToString())
                .KinGaku2 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 15).ToString())
                .KinGaku3 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 16).ToString())
                .KinGaku4 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 17).ToString())
                .KinGaku5 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 18).ToString())
                .KinGaku6 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 19).ToString())
                .KinGaku7 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 20).ToString())
                .KinGaku8 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 21).ToString())
                .KinGaku9 = decGakuWork
                decGakuWork = Decimal.Parse(grdResSimulation.GetData(i, 22).ToString())
                .KinGaku10 = decGakuWork

            End With

            '配列に追加
            rdtDspData.Rows.Add(dtrDspData)

            ' Advanced only after Rows.Add, so RowNo has no gaps.
            intCounter = intCounter + 1

        Next i

    End Sub
#End Region

#Region "将来解約返戻金額表示用データ取得"
    ''' <summary>
    ''' 用データ取得
    ''' </summary>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspHenreiGaku(ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable)

        Dim decGakuWork As Decimal
        Dim intCounter As Integer = 1

        ' Cleared so each call rebuilds the table from grdHenreiKingaku alone.
        rdtDspData.Clear()

        '将来解約返戻金額データ取得
        For i As Integer = grdHenreiKingaku.Rows.Fixed To grdHenreiKingaku.Rows.Count - 1

            ' One table row per non-fixed grid row, in grid order.
            Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKURow = rdtDspData.NewTDZAIKYOUKACALCHENREIGAKURow()

            With dtrDspData
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "2"
                .RowNo = intCounter
                ' This table has no reference class, so the code column always fills the unique
                ' item code and no summary code is written.
                .ZaiUniqueKmkCd = grdHenreiKingaku.GetData(i, mcintKaiyakunen_Maximum).ToString()
                '金額
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 1).ToString())
                ' Amounts here start at grid column 1 rather than 13, and each passes through
                ' Common.ChgYenTaniKingaku with the form's unit code mstrDefKinGakuTaniCd before
                ' it is stored, as the header amounts are.
                .KinGaku1 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 2).ToString())
                .KinGaku2 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 3).ToString())
                .KinGaku3 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 4).ToString())
                .KinGaku4 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 5).ToString())
                .KinGaku5 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 6).ToString())
                .KinGaku6 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 7).ToString())
                .KinGaku7 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 8).ToString())
                .KinGaku8 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 9).ToString())
                .KinGaku9 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdHenreiKingaku.GetData(i, 10).ToString())
                .KinGaku10 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)

            End With

            '配列に追加
            rdtDspData.Rows.Add(dtrDspData)

            ' RowNo follows grid order starting at 1.
            intCounter = intCounter + 1

        Next i

    End Sub

#End Region

#Region "差額表示用データ取得"
    ''' <summary>
    ''' 差額表示用データ取得
    ''' </summary>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspSagaku(ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable)

        Dim decGakuWork As Decimal
        Dim intCounter As Integer = 1

        ' Cleared so the table mirrors grdRiekiTaxSagaku after each call.
        rdtDspData.Clear()

        '利益推移データ取得
        For i As Integer = grdRiekiTaxSagaku.Rows.Fixed To grdRiekiTaxSagaku.Rows.Count - 1

            Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKURow = rdtDspData.NewTDZAIKYOUKACALCSAGAKURow()

            With dtrDspData
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "2"
                .RowNo = intCounter
                ' As in GetDspHenreiGaku, the code column always fills the unique item code.
                .ZaiUniqueKmkCd = grdRiekiTaxSagaku.GetData(i, mcintKaiyakunen_Maximum).ToString()
                '金額
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 1).ToString())
                ' Columns 1 to 10 become KinGaku1 to KinGaku10, each passed through
                ' ChgYenTaniKingaku with mstrDefKinGakuTaniCd; a non-numeric cell throws before
                ' the conversion.
                .KinGaku1 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 2).ToString())
                .KinGaku2 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 3).ToString())
                .KinGaku3 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 4).ToString())
                .KinGaku4 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 5).ToString())
                .KinGaku5 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 6).ToString())
                .KinGaku6 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 7).ToString())
                .KinGaku7 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 8).ToString())
                .KinGaku8 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 9).ToString())
                .KinGaku9 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)
                decGakuWork = Decimal.Parse(grdRiekiTaxSagaku.GetData(i, 10).ToString())
                .KinGaku10 = Common.ChgYenTaniKingaku(decGakuWork, mstrDefKinGakuTaniCd)

            End With

            '配列に追加
            rdtDspData.Rows.Add(dtrDspData)

            ' RowNo follows grid order starting at 1.
            intCounter = intCounter + 1

        Next i

    End Sub

#End Region

#Region "解約時Result取得・設定"
    ''' <summary>
    ''' 解約時Result取得・設定
    ''' </summary>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspKaiyaku(ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable)

        Dim decGakuWork As Decimal
        Dim intCounter As Integer = 1

        ' Cleared so the table mirrors grdSonsitu after each call.
        rdtDspData.Clear()

        '解約時Resultデータ取得
        For i As Integer = grdSonsitu.Rows.Fixed To grdSonsitu.Rows.Count - 1

            Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKURow = rdtDspData.NewTDZAIKYOUKACALCKAIYAKURow()

            With dtrDspData
                .LicenseNo = fpParams.strLicenseNo
                .BunsekiRenban = fpParams.decBunsekiRenban
                .RenkeiEditKbnCd = "2"
                .RowNo = intCounter
                ' Column 12 chooses between summary code ("1") and unique code, as in
                ' GetDspRiekiSuii.
                .KmkRefKbnCd = grdSonsitu.GetData(i, 12).ToString()

                '項目区分が要約の場合、要約項目コード
                If .KmkRefKbnCd.Equals("1") Then
                    .YouyakuKmkCd = grdSonsitu.GetData(i, mcintKaiyakunen_Maximum).ToString()
                    .SetZaiUniqueKmkCdNull()
                Else
                    .SetYouyakuKmkCdNull()
                    .ZaiUniqueKmkCd = grdSonsitu.GetData(i, mcintKaiyakunen_Maximum).ToString()
                End If

                '金額
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 13).ToString())
                ' Columns 13 to 22 are stored unconverted, unlike the tax-difference and
                ' surrender-amount tables.
                .KinGaku1 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 14).ToString())
                .KinGaku2 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 15).ToString())
                .KinGaku3 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 16).ToString())
                .KinGaku4 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 17).ToString())
                .KinGaku5 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 18).ToString())
                .KinGaku6 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 19).ToString())
                .KinGaku7 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 20).ToString())
                .KinGaku8 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 21).ToString())
                .KinGaku9 = decGakuWork
                decGakuWork = Decimal.Parse(grdSonsitu.GetData(i, 22).ToString())
                .KinGaku10 = decGakuWork

            End With

            '配列に追加
            rdtDspData.Rows.Add(dtrDspData)

            ' RowNo follows grid order starting at 1.
            intCounter = intCounter + 1

        Next i

    End Sub
#End Region

#Region "HEADデータ取得"
    ''' <summary>
    ''' HEADデータ取得
    ''' </summary>
    ''' <param name="vstrRenkeiEditKbnCd"></param>
    ''' <param name="rdtDspData"></param>
    ''' <remarks></remarks>
    Private Sub GetDspHead(ByVal vstrRenkeiEditKbnCd As String, ByRef rdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable)

        ' The header table is reduced to exactly the one row added at the end of this method.
        rdtDspData.Clear()

        ' All header values are written to this detached row before it is added.
        Dim dtrDspData As dstZaiKyouka02.TDZAIKYOUKACALCHEDRow = rdtDspData.NewTDZAIKYOUKACALCHEDRow()

        With dtrDspData
            .LicenseNo = fpParams.strLicenseNo
            .BunsekiRenban = fpParams.decBunsekiRenban
            ' Unlike the detail tables, the edit code is supplied by the caller.
            .RenkeiEditKbnCd = vstrRenkeiEditKbnCd
            ' The usage-years and usage codes are copied from form fields as they stand at call
            ' time.
            .ShiyouNensuCd = mstrShiyouNensuCd
            .ShiyouchiCd = mstrShiyouchiCd
            '年保険料
            .NenHokenryou = Common.ChgYenTaniKingaku(numNenHokenryou.Value, mstrDefKinGakuTaniCd)
            ' The year and the two FutanHokenRitu rates are stored unconverted, while every amount
            ' field passes through ChgYenTaniKingaku with mstrDefKinGakuTaniCd.
            .KaiyakuNen = numKaiyakunen.Value
            ' SelectedValue is stored as is; the Kai fields below repeat the same set of values
            ' from the second block of controls.
            .HenreiRituCd = cboHenreiType.SelectedValue
            '保険料累計
            .HokenRuikei = Common.ChgYenTaniKingaku(numHokenRuikei.Value, mstrDefKinGakuTaniCd)
            '返戻金
            .HenreiGaku = Common.ChgYenTaniKingaku(numHenreiGaku.Value, mstrDefKinGakuTaniCd)
            '設定値当初
            .SetuzeiGaku = Common.ChgYenTaniKingaku(numSetuzeiGaku.Value, mstrDefKinGakuTaniCd)
            '設定値当初
            .FutanHokenGaku = Common.ChgYenTaniKingaku(numFutanHokenGaku.Value, mstrDefKinGakuTaniCd)
            '負担保険料率当初
            .FutanHokenRitu = numFutanHokenRitu.Value
            '基本の欄
            '保険料累計当初
            .HokenRuikeiKai = Common.ChgYenTaniKingaku(numHokenRuikeiKai.Value, mstrDefKinGakuTaniCd)
            '返戻金
            .HenreiGakuKai = Common.ChgYenTaniKingaku(numHenreiGakuKai.Value, mstrDefKinGakuTaniCd)
            '設定値当初
            .SetuzeiGakuKai = Common.ChgYenTaniKingaku(numSetuzeiGakuKai.Value, mstrDefKinGakuTaniCd)
            '設定値当初
            .FutanHokenGakuKai = Common.ChgYenTaniKingaku(numFutanHokenGakuKai.Value, mstrDefKinGakuTaniCd)
            '負担保険料率当初
            .FutanHokenRituKai = numFutanHokenRituKai.Value

        End With

        '配列に追加
        rdtDspData.Rows.Add(dtrDspData)

    End Sub

#End Region

#Region "シリアル変更"
    ''' <summary>
    ''' 変額率の表示をシリアル変更する
    ''' </summary>
    ''' <param name="rdtCALCHENREIRITU">表示データが設定されたDataTable</param>
    ''' <remarks></remarks>
    Private Sub CvTypeChangeHenreiRitu(ByRef rdtCALCHENREIRITU As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable)

        '表示データを取得
        Call GetDspHenreiRitu(mstrDspCvTypeValue, rdtCALCHENREIRITU)

        '変額率欄のデータをセット
        Call DspSetHenreiRitu(cboHenreiType.SelectedValue, rdtCALCHENREIRITU)

    End Sub
#End Region

    ''' <summary>
    ''' 変額率入力時、５単位になるよう丸める処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub numHenreiRitu_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles numHenreiRitu.Validated
        Dim n As Decimal
        Try

            ' An input with no value is left empty rather than rounded.
            If numHenreiRitu.Value.HasValue Then
                ' 変額率を５単位に丸める
                n = numHenreiRitu.Value
                ' Math.Round without a mode rounds halves to even, so 12 gives 2.4, then 2, then
                ' 10; 13 gives 2.6, then 3, then 15; 12.5 gives 2.5, then 2, then 10; and 17.5
                ' gives 3.5, then 4, then 20.
                numHenreiRitu.Value = Math.Round((n / 5D), 0) * 5D
            End If

        Catch ex As Exception
            ' Failures are shown to the user instead of leaving the event handler.
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub


    ''' <summary>ToolTipText設定</summary>
    ''' <remarks></remarks>
    Private Sub setToolTip()
        Try

            ' Controls in a pair (combo boxes, scroll bar with its numeric box, initial and Kai
            ' amount boxes) share one text key, so they show the same tip.
            With Me.ToolTip1
                ' Each looked-up text is trimmed before use, and every lookup here passes "1" as
                ' the second argument.
                .SetToolTip(Me.cboShiyouNensu, Common.GetToolTipText("ZaiKyouka02.Txt01", "1").Trim)
                .SetToolTip(Me.cboShiyouchi, Common.GetToolTipText("ZaiKyouka02.Txt01", "1").Trim)

                ' The scroll bar and the numeric box for the same rate show the same tip.
                .SetToolTip(Me.scrSonkinRitu, Common.GetToolTipText("ZaiKyouka02.Txt02", "1").Trim)
                .SetToolTip(Me.numSonkinRitu, Common.GetToolTipText("ZaiKyouka02.Txt02", "1").Trim)

                .SetToolTip(Me.numNenHokenryou, Common.GetToolTipText("ZaiKyouka02.Txt03", "1").Trim)

                ' The year box and its scroll bar share one tip text.
                .SetToolTip(Me.numKaiyakunen, Common.GetToolTipText("ZaiKyouka02.Txt04", "1").Trim)
                .SetToolTip(Me.scrKaiyakunen, Common.GetToolTipText("ZaiKyouka02.Txt04", "1").Trim)

                .SetToolTip(Me.cmdInitHenreiRitu, Common.GetToolTipText("ZaiKyouka02.Txt05", "1").Trim)

                ' Initial and Kai amount boxes reuse the keys Txt06 and Txt07.
                .SetToolTip(Me.numSetuzeiGaku, Common.GetToolTipText("ZaiKyouka02.Txt06", "1").Trim)
                .SetToolTip(Me.numFutanHokenGaku, Common.GetToolTipText("ZaiKyouka02.Txt07", "1").Trim)
                .SetToolTip(Me.numSetuzeiGakuKai, Common.GetToolTipText("ZaiKyouka02.Txt06", "1").Trim)
                .SetToolTip(Me.numFutanHokenGakuKai, Common.GetToolTipText("ZaiKyouka02.Txt07", "1").Trim)

            End With

        Catch ex As Exception
            ' Unlike the event handlers, this routine hands failures back to its caller instead of
            ' showing them.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' mouseEnter 設定したToolTipの表示時間を変更するのみ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboNen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShiyouchi.MouseEnter, cboShiyouNensu.MouseEnter
        Try
            ' ToolTip1 is shared, so this AutoPopDelay in milliseconds stays in force for every
            ' tip until another MouseEnter handler sets its own; the text is converted to Decimal
            ' and then Convert.ToInt32 rounds fractions to the nearest integer, halves to even.
            Me.ToolTip1.AutoPopDelay = Convert.ToInt32(CType(Common.GetToolTipText("ZaiKyouka02.Sec01", "1"), Decimal))
        Catch ex As Exception
            ' Text that is not numeric fails the conversion, is shown as an error, and leaves the
            ' previous delay in place.
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' mouseEnter 設定したToolTipの表示時間を変更するのみ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub sonkinRitu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles scrSonkinRitu.MouseEnter, numSonkinRitu.MouseEnter
        Try
            ' Switches the shared delay to the Sec02 setting when the pointer enters the rate
            ' scroll bar or its box.
            Me.ToolTip1.AutoPopDelay = Convert.ToInt32(CType(Common.GetToolTipText("ZaiKyouka02.Sec02", "1"), Decimal))
        Catch ex As Exception
            ' A conversion failure keeps the previous delay.
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' mouseEnter 設定したToolTipの表示時間を変更するのみ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub numNenHokenryou_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles numNenHokenryou.MouseEnter
        Try
            ' Switches the shared delay to the Sec03 setting for the annual premium box.
            Me.ToolTip1.AutoPopDelay = Convert.ToInt32(CType(Common.GetToolTipText("ZaiKyouka02.Sec03", "1"), Decimal))
        Catch ex As Exception
            ' A conversion failure keeps the previous delay.
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

End Class
