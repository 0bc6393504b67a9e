' Fills the result grids of this form from typed calculation DataTables: grdRieki, grdHenreiRitu
' with its loss-ratio controls, grdResSimulation, grdHenreiKingaku and grdRiekiTaxSagaku. Each
' routine except the rate one resizes its grid to its fixed header rows plus one row per DataRow,
' then writes rows in table order, so grid order mirrors table order. Columns 1 to 10 get the ten
' yearly amounts after Common.ChgTaniKingaku scales them to the form-level unit code
' mstrDefKinGakuTaniCd. The item code goes into column mcintKaiyakunen_Maximum. Item names come
' from SelYouyakuKmkNml or SelUniqueKmkNml, chosen per row by KmkRefKbnCd.
Imports System.Math
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields

Partial Public Class frmZaiKyouka02
    Inherits RiskAnalysis.frmBaseForm

#Region "定数定義"
    '解約年度最大値
    '２行目に項目名称コードを設定
#End Region

#Region "メンバー変数"
#End Region


    '************************************************************************************************
    ' 機能　  : 保険分類内訳0:純利益算出画面  利益データ表示
    ' 返り値　: 無し
    '************************************************************************************************
    Private Sub DspSetRiekiSuii(ByVal vdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable, _
                               ByVal vstrHoujinPlSelKbnCd As String)

        ' declKingaku is reused for every cell of a row. It holds the converted value for columns
        ' 1 to 10 and the stored value for columns 13 to 22.
        Dim declKingaku As Decimal
        ' intRows is the grid row being written. It starts at the first non-fixed row and grows by
        ' one per DataRow, so DataRow i lands on grid row Rows.Fixed + i.
        Dim intRows As Integer
        ' strTargetYears holds the item name written to column 0 of the current row.
        Dim strTargetYears As String

        '行数初期設定
        grdRieki.Rows.Count = grdRieki.Rows.Fixed + vdtDspData.Rows.Count

        '初期行
        intRows = grdRieki.Rows.Fixed

        ' The grid was sized above to its fixed rows plus one row per DataRow, so the loop fills
        ' each data row exactly once. With an empty table the grid is cut back to its header rows
        ' and nothing is written. Example: with one fixed row and three DataRows, Count becomes 4
        ' and rows 1, 2 and 3 receive the data.
        For i As Integer = 0 To vdtDspData.Rows.Count - 1

            With vdtDspData(i)
                '項目名称	合計
                If .KmkRefKbnCd.Equals("1") Then
                    ' Category "1" rows take their name from the summary-item lookup, which also
                    ' depends on vstrHoujinPlSelKbnCd. Every other category value falls through to
                    ' the unique-item lookup.
                    strTargetYears = SelYouyakuKmkNml(.YouyakuKmkCd, vstrHoujinPlSelKbnCd)
                Else
                    strTargetYears = SelUniqueKmkNml(.ZaiUniqueKmkCd)
                End If
                ' Column 0 holds only the name. The code that identifies the row is written later
                ' to column mcintKaiyakunen_Maximum.
                grdRieki.SetData(intRows, 0, strTargetYears)

                '１年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku1, mstrDefKinGakuTaniCd)
                ' Columns 1 to 10 show years 1 to 10, with year k in column k, after
                ' ChgTaniKingaku scales the stored amount to the unit code in
                ' mstrDefKinGakuTaniCd.
                grdRieki.SetData(intRows, 1, declKingaku)
                ' Each converted cell is styled Lock right after its value is set, so all ten
                ' yearly cells of every row get the same style.
                Common.SetGridColorStyle(grdRieki, intRows, 1, Common.penmSetGridStyle.Lock)

                '２年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku2, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 2, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 2, Common.penmSetGridStyle.Lock)

                '３年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku3, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 3, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 3, Common.penmSetGridStyle.Lock)

                '４年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku4, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 4, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 4, Common.penmSetGridStyle.Lock)

                '５年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku5, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 5, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 5, Common.penmSetGridStyle.Lock)

                '６年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku6, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 6, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 6, Common.penmSetGridStyle.Lock)

                '７年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku7, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 7, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 7, Common.penmSetGridStyle.Lock)

                '８年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku8, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 8, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 8, Common.penmSetGridStyle.Lock)

                '９年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku9, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 9, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 9, Common.penmSetGridStyle.Lock)

                '１０年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku10, mstrDefKinGakuTaniCd)
                grdRieki.SetData(intRows, 10, declKingaku)
                Common.SetGridColorStyle(grdRieki, intRows, 10, Common.penmSetGridStyle.Lock)

                '１年後
                declKingaku = .KinGaku1
                ' Columns 13 to 22 receive the same ten amounts without unit conversion and
                ' without a style call. Year k therefore sits unconverted in column k + 12 beside
                ' its converted value in column k. Example: KinGaku3 goes scaled to column 3 and
                ' as stored to column 15.
                grdRieki.SetData(intRows, 13, declKingaku)

                '２年後
                declKingaku = .KinGaku2
                grdRieki.SetData(intRows, 14, declKingaku)

                '３年後
                declKingaku = .KinGaku3
                grdRieki.SetData(intRows, 15, declKingaku)

                '４年後
                declKingaku = .KinGaku4
                grdRieki.SetData(intRows, 16, declKingaku)

                '５年後
                declKingaku = .KinGaku5
                grdRieki.SetData(intRows, 17, declKingaku)

                '６年後
                declKingaku = .KinGaku6
                grdRieki.SetData(intRows, 18, declKingaku)

                '７年後
                declKingaku = .KinGaku7
                grdRieki.SetData(intRows, 19, declKingaku)

                '８年後
                declKingaku = .KinGaku8
                grdRieki.SetData(intRows, 20, declKingaku)

                '９年後
                declKingaku = .KinGaku9
                grdRieki.SetData(intRows, 21, declKingaku)

                '１０年後
                declKingaku = .KinGaku10
                ' Column 22 ends the unconverted block for year 10.
                grdRieki.SetData(intRows, 22, declKingaku)

                ' 要約科目CD/独自科目CD
                If .KmkRefKbnCd.Equals("1") Then
                    ' The code follows the same category test as the name: the summary code for
                    ' "1" and the unique code otherwise. Column mcintKaiyakunen_Maximum and column
                    ' 0 therefore describe the same item.
                    grdRieki.SetData(intRows, mcintKaiyakunen_Maximum, .YouyakuKmkCd)
                Else
                    ' Column 12, written next, stores KmkRefKbnCd itself, so the grid records
                    ' which kind of code the code column holds.
                    grdRieki.SetData(intRows, mcintKaiyakunen_Maximum, .ZaiUniqueKmkCd)
                End If

                '要約・独自区分
                grdRieki.SetData(intRows, 12, .KmkRefKbnCd)

            End With

            ' The row advances once per DataRow with no skipping, so every DataRow occupies
            ' exactly one grid row.
            intRows = intRows + 1

        Next

    End Sub

    '************************************************************************************************
    ' 機能　  : 0:純利益算出画面  返戻率データ表示
    ' 返り値　: 無し
    '************************************************************************************************
    Private Sub DspSetHenreiRitu(ByVal vstrHenreiRituCd As String, _
                                ByVal vdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable)

        ' declRitu holds each rate after Common.MathFloor with 0 is applied to it.
        Dim declRitu As Decimal
        Dim intRows As Integer

        ' The value 0 is only a start value. declRitu is read only after a match assigns it, so
        ' when no code matches, the controls and the grid keep whatever they showed before.
        declRitu = 0

        ' Linear scan for the first DataRow whose HenreiRituCd equals vstrHenreiRituCd.
        ' String.Equals compares ordinally and case-sensitively.
        For i As Integer = 0 To vdtDspData.Rows.Count - 1

            If vdtDspData(i).HenreiRituCd.Equals(vstrHenreiRituCd) Then

                ' The rate grid is not resized here, and the data always goes to grid row 1. The
                ' grid must therefore already contain row 1, and each call overwrites that same
                ' row.
                intRows = 1 '一覧の行設定

                With vdtDspData(i)
                    '損金率
                    declRitu = Common.MathFloor(.SonkinRitu, 0)
                    ' The floored loss ratio drives the numeric editor and, as an Integer, the
                    ' scroll bar, so both controls show the matched value.
                    numSonkinRitu.Value = declRitu
                    ' CInt rounds any fraction MathFloor leaves to the nearest even integer, and
                    ' it throws OverflowException outside the Integer range.
                    scrSonkinRitu.Value = CInt(declRitu)
                    grdHenreiRitu.SetData(intRows, 0, declRitu)

                    '１年
                    declRitu = Common.MathFloor(.Ritu1, 0)
                    ' Rates for years 1 to 10 occupy columns 0 to 9, so year k is in column k - 1.
                    ' This is one column left of the amount grids, where column 0 holds the name.
                    grdHenreiRitu.SetData(intRows, 0, declRitu)

                    '２年
                    declRitu = Common.MathFloor(.Ritu2, 0)
                    grdHenreiRitu.SetData(intRows, 1, declRitu)

                    '３年
                    declRitu = Common.MathFloor(.Ritu3, 0)
                    grdHenreiRitu.SetData(intRows, 2, declRitu)

                    '４年
                    declRitu = Common.MathFloor(.Ritu4, 0)
                    grdHenreiRitu.SetData(intRows, 3, declRitu)

                    '５年
                    declRitu = Common.MathFloor(.Ritu5, 0)
                    grdHenreiRitu.SetData(intRows, 4, declRitu)

                    '６年
                    declRitu = Common.MathFloor(.Ritu6, 0)
                    grdHenreiRitu.SetData(intRows, 5, declRitu)

                    '７年
                    declRitu = Common.MathFloor(.Ritu7, 0)
                    grdHenreiRitu.SetData(intRows, 6, declRitu)

                    '８年
                    declRitu = Common.MathFloor(.Ritu8, 0)
                    grdHenreiRitu.SetData(intRows, 7, declRitu)

                    '９年
                    declRitu = Common.MathFloor(.Ritu9, 0)
                    grdHenreiRitu.SetData(intRows, 8, declRitu)

                    '１０年
                    declRitu = Common.MathFloor(.Ritu10, 0)
                    ' After year 10 in column 9, column 10 receives the matched HenreiRituCd.
                    grdHenreiRitu.SetData(intRows, 9, declRitu)

                    ' 返戻率CD
                    grdHenreiRitu.SetData(intRows, 10, .HenreiRituCd)

                End With

                ' Exit For stops at the first match, so a duplicate code later in the table is
                ' never displayed.
                Exit For

            End If

        Next

    End Sub

    '************************************************************************************************
    ' 機能　  : 保険分類内訳0:純利益算出画面  解約返戻金額データ表示
    ' 返り値　: 無し
    '************************************************************************************************
    Private Sub DspSetSimulationSuii(ByVal vdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable, _
                                     ByVal vstrHoujinPlSelKbnCd As String)

        Dim declKingaku As Decimal
        Dim strTargetYears As String
        Dim intRows As Integer
        ' intBackColNo carries the style chosen for the whole row. It is reset to Enabled for
        ' every DataRow before the category test, so a Lock from the previous row never carries
        ' over.
        Dim intBackColNo As Integer

        '行数初期設定
        grdResSimulation.Rows.Count = grdResSimulation.Rows.Fixed + vdtDspData.Rows.Count

        '初期行
        intRows = grdResSimulation.Rows.Fixed

        ' Sizing and row mapping work as in DspSetRiekiSuii: DataRow i goes to grid row Rows.Fixed
        ' + i, and an empty table leaves only the header rows.
        For i As Integer = 0 To vdtDspData.Rows.Count - 1

            With vdtDspData(i)
                '適用年
                intBackColNo = Common.penmSetGridStyle.Enabled
                ' This grid tests for category "2" first. Only such rows use the unique-item name
                ' and can be locked; every other category value is named through the summary
                ' lookup.
                If .KmkRefKbnCd.Equals("2") Then
                    strTargetYears = SelUniqueKmkNml(.ZaiUniqueKmkCd)
                    ' Code "999" is the one unique item that stays Enabled; any other category "2"
                    ' row is locked in its name cell and all ten yearly cells. Example: "2" with
                    ' "999" stays Enabled, "2" with any other code becomes Lock, and "1" stays
                    ' Enabled.
                    If Not .ZaiUniqueKmkCd.Equals("999") Then
                        intBackColNo = Common.penmSetGridStyle.Lock
                        ' The name cell is styled only when the row is locked, so Enabled rows keep
                        ' whatever style column 0 already had.
                        Common.SetGridColorStyle(grdResSimulation, intRows, 0, intBackColNo)
                    End If
                Else
                    ' Summary-named rows keep the Enabled style, and no style call touches their
                    ' column 0.
                    strTargetYears = SelYouyakuKmkNml(.YouyakuKmkCd, vstrHoujinPlSelKbnCd)
                End If
                grdResSimulation.SetData(intRows, 0, strTargetYears)

                '１年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku1, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 1, declKingaku)
                ' Every yearly cell is styled with intBackColNo, so all ten cells of a row share
                ' the style decided above.
                Common.SetGridColorStyle(grdResSimulation, intRows, 1, intBackColNo)

                '２年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku2, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 2, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 2, intBackColNo)

                '３年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku3, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 3, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 3, intBackColNo)

                '４年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku4, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 4, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 4, intBackColNo)

                '５年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku5, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 5, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 5, intBackColNo)

                '６年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku6, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 6, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 6, intBackColNo)

                '７年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku7, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 7, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 7, intBackColNo)

                '８年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku8, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 8, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 8, intBackColNo)

                '９年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku9, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 9, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 9, intBackColNo)

                '１０年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku10, mstrDefKinGakuTaniCd)
                grdResSimulation.SetData(intRows, 10, declKingaku)
                Common.SetGridColorStyle(grdResSimulation, intRows, 10, intBackColNo)

                '１年後
                declKingaku = .KinGaku1
                ' As in DspSetRiekiSuii, columns 13 to 22 take the stored amounts unconverted, and
                ' no style is applied to them.
                grdResSimulation.SetData(intRows, 13, declKingaku)

                '２年後
                declKingaku = .KinGaku2
                grdResSimulation.SetData(intRows, 14, declKingaku)

                '３年後
                declKingaku = .KinGaku3
                grdResSimulation.SetData(intRows, 15, declKingaku)

                '４年後
                declKingaku = .KinGaku4
                grdResSimulation.SetData(intRows, 16, declKingaku)

                '５年後
                declKingaku = .KinGaku5
                grdResSimulation.SetData(intRows, 17, declKingaku)

                '６年後
                declKingaku = .KinGaku6
                grdResSimulation.SetData(intRows, 18, declKingaku)

                '７年後
                declKingaku = .KinGaku7
                grdResSimulation.SetData(intRows, 19, declKingaku)

                '８年後
                declKingaku = .KinGaku8
                grdResSimulation.SetData(intRows, 20, declKingaku)

                '９年後
                declKingaku = .KinGaku9
                grdResSimulation.SetData(intRows, 21, declKingaku)

                '１０年後
                declKingaku = .KinGaku10
                grdResSimulation.SetData(intRows, 22, declKingaku)

                ' 要約科目CD/独自科目CD
                If .KmkRefKbnCd.Equals("1") Then
                    ' The code column tests for "1", while the name test above tests for "2". For
                    ' a category that is neither, the name comes from the summary lookup but the
                    ' code written is ZaiUniqueKmkCd.
                    grdResSimulation.SetData(intRows, mcintKaiyakunen_Maximum, .YouyakuKmkCd)
                Else
                    grdResSimulation.SetData(intRows, mcintKaiyakunen_Maximum, .ZaiUniqueKmkCd)
                End If

                '要約・独自区分
                grdResSimulation.SetData(intRows, 12, .KmkRefKbnCd)

            End With

            ' The row advances once per DataRow, keeping each grid row aligned with its DataRow.
            intRows = intRows + 1

        Next

    End Sub

    '************************************************************************************************
    ' 機能　  : 保険分類内訳0:純利益算出画面  返戻金額データ表示
    ' 返り値　: 無し
    '************************************************************************************************
    Private Sub DspSetHenreiKingaku(ByVal vdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable)

        Dim declKingaku As Decimal
        Dim intRows As Integer
        Dim strTargetYears As String

        '行数初期設定
        grdHenreiKingaku.Rows.Count = grdHenreiKingaku.Rows.Fixed + vdtDspData.Rows.Count

        '初期行
        intRows = grdHenreiKingaku.Rows.Fixed

        ' Every row is named from the unique-item lookup whatever its category, and only the
        ' unique code is stored. This grid has no unconverted columns 13 to 22 and no category
        ' column 12.
        For i As Integer = 0 To vdtDspData.Rows.Count - 1

            With vdtDspData(i)
                '項目名称	合計
                strTargetYears = SelUniqueKmkNml(.ZaiUniqueKmkCd)
                grdHenreiKingaku.SetData(intRows, 0, strTargetYears)

                '１年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku1, mstrDefKinGakuTaniCd)
                ' Years 1 to 10 go to columns 1 to 10, scaled to mstrDefKinGakuTaniCd and styled
                ' Lock, the same as in grdRieki.
                grdHenreiKingaku.SetData(intRows, 1, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 1, Common.penmSetGridStyle.Lock)

                '２年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku2, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 2, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 2, Common.penmSetGridStyle.Lock)

                '３年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku3, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 3, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 3, Common.penmSetGridStyle.Lock)

                '４年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku4, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 4, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 4, Common.penmSetGridStyle.Lock)

                '５年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku5, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 5, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 5, Common.penmSetGridStyle.Lock)

                '６年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku6, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 6, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 6, Common.penmSetGridStyle.Lock)

                '７年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku7, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 7, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 7, Common.penmSetGridStyle.Lock)

                '８年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku8, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 8, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 8, Common.penmSetGridStyle.Lock)

                '９年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku9, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 9, declKingaku)
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 9, Common.penmSetGridStyle.Lock)

                '１０年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku10, mstrDefKinGakuTaniCd)
                grdHenreiKingaku.SetData(intRows, 10, declKingaku)
                ' Once year 10 is in place, the unique code goes to column
                ' mcintKaiyakunen_Maximum.
                Common.SetGridColorStyle(grdHenreiKingaku, intRows, 10, Common.penmSetGridStyle.Lock)

                ' 独自科目CD
                grdHenreiKingaku.SetData(intRows, mcintKaiyakunen_Maximum, .ZaiUniqueKmkCd)

            End With

            ' The row advances once per DataRow, so grid row Rows.Fixed + i shows DataRow i.
            intRows = intRows + 1

        Next

    End Sub

    '************************************************************************************************
    ' 機能　  : 保険分類内訳0:純利益算出画面  差額データ表示
    ' 返り値　: 無し
    '************************************************************************************************
    Private Sub DspSetRiekiTaxSagaku(ByVal vdtDspData As dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable)

        Dim declKingaku As Decimal
        Dim intRows As Integer
        Dim strTargetYears As String

        '行数初期設定
        grdRiekiTaxSagaku.Rows.Count = grdRiekiTaxSagaku.Rows.Fixed + vdtDspData.Rows.Count

        '初期行
        intRows = grdRiekiTaxSagaku.Rows.Fixed

        ' This routine has the same layout as DspSetHenreiKingaku: the unique-item name in column
        ' 0, ten converted and locked amounts in columns 1 to 10, and the unique code in column
        ' mcintKaiyakunen_Maximum. An empty table leaves only header rows.
        For i As Integer = 0 To vdtDspData.Rows.Count - 1

            With vdtDspData(i)
                '項目名称	合計
                strTargetYears = SelUniqueKmkNml(.ZaiUniqueKmkCd)
                grdRiekiTaxSagaku.SetData(intRows, 0, strTargetYears)

                '１年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku1, mstrDefKinGakuTaniCd)
                ' Each amount is scaled by ChgTaniKingaku before display. Unlike grdRieki, no
                ' unconverted copy is kept in this grid.
                grdRiekiTaxSagaku.SetData(intRows, 1, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 1, Common.penmSetGridStyle.Lock)

                '２年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku2, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 2, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 2, Common.penmSetGridStyle.Lock)

                '３年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku3, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 3, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 3, Common.penmSetGridStyle.Lock)

                '４年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku4, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 4, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 4, Common.penmSetGridStyle.Lock)

                '５年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku5, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 5, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 5, Common.penmSetGridStyle.Lock)

                '６年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku6, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 6, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 6, Common.penmSetGridStyle.Lock)

                '７年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku7, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 7, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 7, Common.penmSetGridStyle.Lock)

                '８年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku8, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 8, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 8, Common.penmSetGridStyle.Lock)

                '９年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku9, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 9, declKingaku)
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 9, Common.penmSetGridStyle.Lock)

                '１０年後
                declKingaku = Common.ChgTaniKingaku(.KinGaku10, mstrDefKinGakuTaniCd)
                grdRiekiTaxSagaku.SetData(intRows, 10, declKingaku)
                ' The Lock style on column 10 completes the row's ten locked yearly cells.
                Common.SetGridColorStyle(grdRiekiTaxSagaku, intRows, 10, Common.penmSetGridStyle.Lock)

                ' 独自科目CD
                grdRiekiTaxSagaku.SetData(intRows, mcintKaiyakunen_Maximum, .ZaiUniqueKmkCd)

            End With

            ' The row advances once per DataRow, so the last DataRow ends on the grid's final row.
            intRows = intRows + 1

        Next

    End Sub

End Class
