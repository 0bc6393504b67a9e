' Builds the financial-indicator detail table for this form and sets the form's section,
' input-area and link colours. MakeDataTble_ZaimuShihyoMei walks the indicator category rows and
' seeds each new row with SetDefData_TDZAIMUSHIHYOMEIRow. It then calls GetKeisanKomokuGaku once
' per term to fill the Keisanchi1, Keisanchi2 and Keisanchi3 columns from the vdtRenKgBS or
' vdtRenKgPL amount tables. SetSanshutsuchi, or a specialised calculator for codes 10 to 12, turns
' those terms into the Sanshutsuchi value for each period. Every row carries five periods: suffix
' 1 is the displayed period and suffix 5 is four periods earlier, and all steps keep that suffix
' alignment. The default fill must run before any term is written, because it zeroes the same
' columns the terms land in.
Option Explicit On
Option Strict On

Imports System.Math
Imports System.String
Partial Public Class frmZaiBunseki
    Inherits RiskAnalysis.frmBaseForm

    ''' <summary>
    ''' SetLabelColor(Me) colours the whole form first. The specific assignments that follow run
    ''' after it, so for these labels, panels and links they are what finally shows, whatever the
    ''' blanket call set.
    ''' </summary>
    Private Sub SetColors()
        SetLabelColor(Me)

        lblOperationMark.BackColor = SetSectionColor01()
        lblOperation.ForeColor = SetSectionColor01()

        pnlBunruiSel.BackColor = SetInpAreaBackColor()
        pnlGyoushuDai.BackColor = SetInpAreaBackColor()
        pnlGyoushuChu.BackColor = SetInpAreaBackColor()
        pnlKibo.BackColor = SetInpAreaBackColor()

        lblSettei.BackColor = SetSectionColor01()

        lblTitle10.BackColor = SetSectionColor01()
        lblTitle20.BackColor = SetSectionColor01()
        lblTitle30.BackColor = SetSectionColor01()
        lblTitle40.BackColor = SetSectionColor01()

        LinkGroup10.LinkColor = SetLinkColor()
        LinkGroup20.LinkColor = SetLinkColor()
        LinkGroup30.LinkColor = SetLinkColor()
        LinkGroup40.LinkColor = SetLinkColor()

    End Sub
    ''' <summary>
    ''' Returns a new table with exactly one row per vdtZaiShoKbn row, in the same order. Each row's
    ''' indicator is chosen by an exact string match on the category's ObjCd, so only "1" through
    ''' "12" are recognised; any other code, such as "01" or "13", still yields a row, but it holds
    ''' only defaults and names. vintZaimuKisuu and vstrHoujinPlSelKbnCd are passed unchanged to
    ''' every term lookup.
    ''' </summary>
    Private Function MakeDataTble_ZaimuShihyoMei(ByVal vintDispKisuu As Integer, _
                                                 ByVal vintZaimuKisuu As Integer, _
                                                 ByVal vstrHoujinPlSelKbnCd As String, _
                                                 ByVal vdtRenKgBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable, _
                                                 ByVal vdtRenKgPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable, _
                                                 ByVal vdtZaiShoKbn As dstZaiBunseki.TMZAIMUSHIHYOKBNDataTable, _
                                                 ByVal vdtZaiSho As dstZaiBunseki.TMZAIMUSHIHYODataTable) As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
        Dim mdtrSakuseiRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow
        Dim mdtZaiShoMei As dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
        Dim i As Integer
        Dim dcmSaidaiKingaku As Decimal

        dcmSaidaiKingaku = 1000

        ' Each call creates its own table, so tables returned by earlier calls are not changed by
        ' a later build.
        mdtZaiShoMei = New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable
        mdtZaiShoMei.Clear()

        ' If vdtZaiShoKbn has no rows, the loop body never runs and an empty table is returned.
        For i = 0 To vdtZaiShoKbn.Rows.Count - 1
            mdtrSakuseiRow = mdtZaiShoMei.NewTDZAIMUSHIHYOMEIRow

            ' This must come before the ObjCd branches. It zeroes all Keisanchi and Sanshutsuchi
            ' columns, so running it after the lookups would wipe the amounts just fetched.
            SetDefData_TDZAIMUSHIHYOMEIRow(vintDispKisuu, mdtrSakuseiRow)
            ' Names come straight from the category row, and the result caption comes from ObjNmm.
            ' These stay set even when no branch below matches.
            mdtrSakuseiRow.ZaimuShihyoKbn = vdtZaiShoKbn(i).ObjCd
            mdtrSakuseiRow.ZaimuShihyouNml = vdtZaiShoKbn(i).ObjNml
            mdtrSakuseiRow.ZaimuShihyouNmsl = vdtZaiShoKbn(i).ObjNmsl
            mdtrSakuseiRow.SanshutsuchiNml = vdtZaiShoKbn(i).ObjNmm

            ' Code 1 has a single term, JunSisan, and shows the converted amount itself rather
            ' than a ratio, so SetSanshutsuchi is not called.
            If vdtZaiShoKbn(i).ObjCd.Equals("1") Then
                mdtrSakuseiRow.Keisanchi1Nml = "自己資本額"
                mdtrSakuseiRow.Keisanchi2Nml = String.Empty
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                ' JunSisan is built as item 13 minus item 21 of the BS table, for each of the five
                ' periods.
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.JunSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                'UPD 2013/10/16 START 資産額の金額出力が金額入力の上1ケタ分になってしまう不具合への対応
                mdtrSakuseiRow.Sanshutsuchi_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_5)
                'UPD 2013/10/16 END 資産額の金額出力が金額入力の上1ケタ分になってしまう不具合への対応
                mdtrSakuseiRow.Sanshutsuchi_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_4)
                mdtrSakuseiRow.Sanshutsuchi_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_3)
                mdtrSakuseiRow.Sanshutsuchi_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_2)
                mdtrSakuseiRow.Sanshutsuchi_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_1)

                ' Keisanchi1 is overwritten only after every Sanshutsuchi has been derived from
                ' the raw Keisanchi1, so both columns end up showing the same converted amount.
                ' Putting this block before the conversions would convert the values twice.
                mdtrSakuseiRow.Keisanchi1_5 = mdtrSakuseiRow.Sanshutsuchi_5
                mdtrSakuseiRow.Keisanchi1_4 = mdtrSakuseiRow.Sanshutsuchi_4
                mdtrSakuseiRow.Keisanchi1_3 = mdtrSakuseiRow.Sanshutsuchi_3
                mdtrSakuseiRow.Keisanchi1_2 = mdtrSakuseiRow.Sanshutsuchi_2
                mdtrSakuseiRow.Keisanchi1_1 = mdtrSakuseiRow.Sanshutsuchi_1

            End If
            ' Code 2 gives JunSisan over SoSihon, times 100. For example, item 13 = 500 and item
            ' 21 = 300 give (500 − 300) / 500 × 100 = 40.
            If vdtZaiShoKbn(i).ObjCd.Equals("2") Then
                mdtrSakuseiRow.Keisanchi1Nml = "純資産"
                mdtrSakuseiRow.Keisanchi2Nml = "総資本"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.JunSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                ' SoSihon goes into column 2 and is read as item 13 alone, the same item that
                ' JunSisan starts from.
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.SoSihon, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If

            ' Code 3 gives YurisiFusai (items 16 + 19) over JunSisan (item 13 − item 21), times
            ' 100.
            If vdtZaiShoKbn(i).ObjCd.Equals("3") Then
                mdtrSakuseiRow.Keisanchi1Nml = "有利子負債"
                mdtrSakuseiRow.Keisanchi2Nml = "自己資本"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.YurisiFusai, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.JunSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' Both terms are converted with ChgMillionFromSen before SetSanshutsuchi runs. The
                ' Keisanchi columns therefore show converted figures, and the ratio is taken from
                ' those converted figures, not from the raw amounts.
                mdtrSakuseiRow.Keisanchi1_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_5)
                mdtrSakuseiRow.Keisanchi1_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_4)
                mdtrSakuseiRow.Keisanchi1_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_3)
                mdtrSakuseiRow.Keisanchi1_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_2)
                mdtrSakuseiRow.Keisanchi1_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_1)
                mdtrSakuseiRow.Keisanchi2_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_5)
                mdtrSakuseiRow.Keisanchi2_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_4)
                mdtrSakuseiRow.Keisanchi2_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_3)
                mdtrSakuseiRow.Keisanchi2_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_2)
                mdtrSakuseiRow.Keisanchi2_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_1)

                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If

            ' Code 4 gives item 7 over item 18 of the BS table, times 100, with no conversion. For
            ' example, 300 over 200 gives 150.
            If vdtZaiShoKbn(i).ObjCd.Equals("4") Then
                mdtrSakuseiRow.Keisanchi1Nml = "流動資産"
                mdtrSakuseiRow.Keisanchi2Nml = "流動負債"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.RyudoSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.RyudoFusai, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If
            ' Code 5 gives KoteiSisan (item 11) over JunSisan (item 13 − item 21), times 100.
            If vdtZaiShoKbn(i).ObjCd.Equals("5") Then
                mdtrSakuseiRow.Keisanchi1Nml = "固定資産"
                mdtrSakuseiRow.Keisanchi2Nml = "純資産"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.KoteiSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.JunSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If
            ' Code 6 takes both terms from the PL table. The item codes follow the pattern: for
            ' example, pattern 1 divides item 20 by item 1, and pattern 2 divides item 19 by item
            ' 5.
            If vdtZaiShoKbn(i).ObjCd.Equals("6") Then
                mdtrSakuseiRow.Keisanchi1Nml = "経常利益"
                mdtrSakuseiRow.Keisanchi2Nml = "売上高"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.KeijoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.UriageDaka, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' This runs only after both terms are set; a zero sales figure in any period gives
                ' 0 for that period.
                SetSanshutsuchi(mdtrSakuseiRow)
            End If
            ' Code 7 divides a PL term (ZeibikiGoRieki) by a BS-derived term (JunSisan) for the
            ' same period suffix.
            If vdtZaiShoKbn(i).ObjCd.Equals("7") Then
                mdtrSakuseiRow.Keisanchi1Nml = "税引後当期純利益"
                mdtrSakuseiRow.Keisanchi2Nml = "純資産"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.ZeibikiGoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.JunSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If
            ' Code 8 uses SoSihonSisan, which GetKeisanKomokuGaku handles exactly like SoSihon
            ' (item 13). Codes 2 and 8 therefore share the same denominator.
            If vdtZaiShoKbn(i).ObjCd.Equals("8") Then
                mdtrSakuseiRow.Keisanchi1Nml = "経常利益"
                mdtrSakuseiRow.Keisanchi2Nml = "総資本（総資産）"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.KeijoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.SoSihonSisan, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If
            ' Code 9 gives ZeibikiGoRieki over UriageDaka, both read from the PL table.
            If vdtZaiShoKbn(i).ObjCd.Equals("9") Then
                mdtrSakuseiRow.Keisanchi1Nml = "税引後当期純利益"
                mdtrSakuseiRow.Keisanchi2Nml = "売上高"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.ZeibikiGoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                ' The form's own mdtRenKgBS field is passed as the BS table here. The UriageDaka
                ' case reads only the PL table, so which BS table is given does not change the
                ' result.
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.UriageDaka, _
                                    vstrHoujinPlSelKbnCd, _
                                    Me.mdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' 産出値の設定をする
                SetSanshutsuchi(mdtrSakuseiRow)
            End If
            ' Code 10 fills all three columns. Column 2 comes from ToukiGenkaSyokyaku, which
            ' GetKeisanKomokuGaku sets to 0 for every period without a lookup. The value is
            ' derived by SetSanshutsuchiForSyokanNensu rather than the percentage helper.
            If vdtZaiShoKbn(i).ObjCd.Equals("10") Then
                mdtrSakuseiRow.Keisanchi1Nml = "有利子負債"
                mdtrSakuseiRow.Keisanchi2Nml = "当期減価償却額"
                mdtrSakuseiRow.Keisanchi3Nml = "営業利益"
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.YurisiFusai, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                ' ToukiGenkaSyokyaku reads no table at all, so the mdtRenKgBS field passed here
                ' has no effect.
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.ToukiGenkaSyokyaku, _
                                    vstrHoujinPlSelKbnCd, _
                                    Me.mdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' EigyoRieki reads only the PL table, so the BS argument is again irrelevant. The
                ' term goes into column 3 because the last argument is 3.
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.EigyoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    Me.mdtRenKgBS, _
                                    vdtRenKgPL, _
                                    3)
                ' All three columns are converted with ChgMillionFromSen before
                ' SetSanshutsuchiForSyokanNensu sees them. Column 2 is converted too, even though
                ' it holds zeros.
                mdtrSakuseiRow.Keisanchi1_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_5)
                mdtrSakuseiRow.Keisanchi1_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_4)
                mdtrSakuseiRow.Keisanchi1_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_3)
                mdtrSakuseiRow.Keisanchi1_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_2)
                mdtrSakuseiRow.Keisanchi1_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_1)
                mdtrSakuseiRow.Keisanchi2_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_5)
                mdtrSakuseiRow.Keisanchi2_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_4)
                mdtrSakuseiRow.Keisanchi2_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_3)
                mdtrSakuseiRow.Keisanchi2_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_2)
                mdtrSakuseiRow.Keisanchi2_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_1)
                mdtrSakuseiRow.Keisanchi3_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi3_5)
                mdtrSakuseiRow.Keisanchi3_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi3_4)
                mdtrSakuseiRow.Keisanchi3_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi3_3)
                mdtrSakuseiRow.Keisanchi3_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi3_2)
                mdtrSakuseiRow.Keisanchi3_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi3_1)
                ' 産出値の設定
                SetSanshutsuchiForSyokanNensu(mdtrSakuseiRow, False)
            End If
            ' Code 11 pairs ZeibikiGoRieki with the always-zero ToukiGenkaSyokyaku term. It
            ' finishes through SetSanshutsuchiForCashFlow rather than SetSanshutsuchi.
            If vdtZaiShoKbn(i).ObjCd.Equals("11") Then
                mdtrSakuseiRow.Keisanchi1Nml = "税引後当期純利益"
                mdtrSakuseiRow.Keisanchi2Nml = "当期減価償却額"
                mdtrSakuseiRow.Keisanchi3Nml = String.Empty
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.ZeibikiGoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.ToukiGenkaSyokyaku, _
                                    vstrHoujinPlSelKbnCd, _
                                    Me.mdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                ' Both columns are converted before the cash-flow calculator runs, matching the
                ' order used for code 10.
                mdtrSakuseiRow.Keisanchi1_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_5)
                mdtrSakuseiRow.Keisanchi1_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_4)
                mdtrSakuseiRow.Keisanchi1_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_3)
                mdtrSakuseiRow.Keisanchi1_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_2)
                mdtrSakuseiRow.Keisanchi1_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi1_1)
                mdtrSakuseiRow.Keisanchi2_5 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_5)
                mdtrSakuseiRow.Keisanchi2_4 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_4)
                mdtrSakuseiRow.Keisanchi2_3 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_3)
                mdtrSakuseiRow.Keisanchi2_2 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_2)
                mdtrSakuseiRow.Keisanchi2_1 = ChgMillionFromSen(mdtrSakuseiRow.Keisanchi2_1)
                ' キャッシュフローの産出値
                SetSanshutsuchiForCashFlow(mdtrSakuseiRow, False)
            End If
            ' Code 12 takes all three terms from the PL table and applies no ChgMillionFromSen
            ' conversion, unlike codes 10 and 11.
            If vdtZaiShoKbn(i).ObjCd.Equals("12") Then
                mdtrSakuseiRow.Keisanchi1Nml = "営業利益"
                mdtrSakuseiRow.Keisanchi2Nml = "受取利息・配当金"
                mdtrSakuseiRow.Keisanchi3Nml = "支払利息・割引料"
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.EigyoRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    vdtRenKgBS, _
                                    vdtRenKgPL, _
                                    1)
                ' EigyoGaiRieki and SiharaiRisoku read only the PL table, so passing mdtRenKgBS
                ' for them does not affect the amounts.
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.EigyoGaiRieki, _
                                    vstrHoujinPlSelKbnCd, _
                                    Me.mdtRenKgBS, _
                                    vdtRenKgPL, _
                                    2)
                GetKeisanKomokuGaku(mdtrSakuseiRow, _
                                    vintDispKisuu, _
                                    vintZaimuKisuu, _
                                    enmKeisanKomoku.SiharaiRisoku, _
                                    vstrHoujinPlSelKbnCd, _
                                    Me.mdtRenKgBS, _
                                    vdtRenKgPL, _
                                    3)
                ' 金利環境の産出値
                SetSanshutsuchiForInterest(mdtrSakuseiRow, False)
            End If

            ' The row is added whether or not a branch matched, so the output row count always
            ' equals the input row count.
            mdtZaiShoMei.Rows.Add(mdtrSakuseiRow)
        Next

        Return mdtZaiShoMei
    End Function

    ''' <summary>
    ''' Seeds a detail row with keys from fpParams, edit code "1", blank names, zero amounts and
    ''' empty standard values for all five periods. The standard-value caption is set to fixed text.
    ''' Although its prefix suggests a string, vstrKisuu is an Integer; the caller passes the
    ''' displayed period number.
    ''' </summary>
    Private Sub SetDefData_TDZAIMUSHIHYOMEIRow(ByVal vstrKisuu As Integer, _
                                               ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow)
        ' キー項目
        rdtrRow.LicenseNo = fpParams.strLicenseNo
        rdtrRow.BunsekiRenban = fpParams.decBunsekiRenban

        rdtrRow.RenkeiEditKbnCd = "1" ' 1:非連携

        ' 連携項目
        rdtrRow.ZaimuShihyoKbn = String.Empty
        rdtrRow.ZaimuShihyouNml = String.Empty
        rdtrRow.Keisanchi1Nml = String.Empty
        rdtrRow.Keisanchi2Nml = String.Empty
        rdtrRow.SanshutsuchiNml = String.Empty
        ' Only the caption is filled here; the per-period standard values stay empty in this file.
        rdtrRow.GyoushubetsuHyoujunchiNml = "業種別標準値"


        ' Period numbers count back from vstrKisuu. For example, vstrKisuu = 30 gives KiSuu_5
        ' through KiSuu_1 = 26, 27, 28, 29, 30, so suffix 1 is always the displayed period.
        rdtrRow.KiSuu_5 = vstrKisuu - 4
        rdtrRow.Keisanchi1_5 = 0
        rdtrRow.Keisanchi2_5 = 0
        rdtrRow.Sanshutsuchi_5 = 0
        rdtrRow.GyoushubetsuHyoujunchi_5 = String.Empty
        rdtrRow.KiSuu_4 = vstrKisuu - 3
        rdtrRow.Keisanchi1_4 = 0
        rdtrRow.Keisanchi2_4 = 0
        rdtrRow.Sanshutsuchi_4 = 0
        rdtrRow.GyoushubetsuHyoujunchi_4 = String.Empty
        rdtrRow.KiSuu_3 = vstrKisuu - 2
        rdtrRow.Keisanchi1_3 = 0
        rdtrRow.Keisanchi2_3 = 0
        rdtrRow.Sanshutsuchi_3 = 0
        rdtrRow.GyoushubetsuHyoujunchi_3 = String.Empty
        rdtrRow.KiSuu_2 = vstrKisuu - 1
        rdtrRow.Keisanchi1_2 = 0
        rdtrRow.Keisanchi2_2 = 0
        rdtrRow.Sanshutsuchi_2 = 0
        rdtrRow.GyoushubetsuHyoujunchi_2 = String.Empty
        rdtrRow.KiSuu_1 = vstrKisuu
        rdtrRow.Keisanchi1_1 = 0
        rdtrRow.Keisanchi2_1 = 0
        rdtrRow.Sanshutsuchi_1 = 0
        rdtrRow.GyoushubetsuHyoujunchi_1 = String.Empty

        'add start  2012/03/28
        '統計・公表-日経
        '追加列３について
        rdtrRow.Keisanchi3Nml = String.Empty
        ' Zeroing column 3 here leaves Keisanchi3 at 0 for indicators that fill only one or two
        ' terms.
        rdtrRow.Keisanchi3_5 = 0
        rdtrRow.Keisanchi3_4 = 0
        rdtrRow.Keisanchi3_3 = 0
        rdtrRow.Keisanchi3_2 = 0
        rdtrRow.Keisanchi3_1 = 0
        'add end  2012/03/28
    End Sub

    ''' <summary>
    ''' Fetches one term for all five periods and writes it into one Keisanchi column of rdtrRow.
    ''' The item code comes from vintKeisanKomoku and, for PL terms, from a pattern derived from
    ''' vstrHoujinPlSelKbnCd. BS terms always use fixed codes. Only the chosen column is written, so
    ''' a row built in several calls keeps its earlier terms.
    ''' </summary>
    Private Sub GetKeisanKomokuGaku(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, _
                                    ByVal vintDispKisuu As Integer, _
                                    ByVal vintZaimuKisuu As Integer, _
                                    ByVal vintKeisanKomoku As enmKeisanKomoku, _
                                    ByVal vstrHoujinPlSelKbnCd As String, _
                                    ByVal vdtRenKgBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable, _
                                    ByVal vdtRenKgPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable, _
                                    ByVal vintSetKomokuNum As Integer)
        Dim strKoumokuCd As String
        Dim mKingakuTmp As RenKingaku   '金額を設定する構造体
        Dim mKingaku1 As RenKingaku
        Dim mKingaku2 As RenKingaku
        Dim intPatten As Integer  '科目コード比較パターン{1:個別・連結、2:公報主要、3:日経主要}

        strKoumokuCd = String.Empty
        ' All three holders start as new RenKingaku values. A case that skips a lookup, or a
        ' vintKeisanKomoku matching no case, copies the fresh mKingaku1 as it is.
        mKingakuTmp = New RenKingaku
        mKingaku1 = New RenKingaku
        mKingaku2 = New RenKingaku

        ' Codes 3, 4 and 5 map to pattern 1, code 6 maps to pattern 2, and every other value,
        ' including 1 and 2, maps to pattern 3. A Nothing code throws here, because Equals is
        ' called on it.
        If vstrHoujinPlSelKbnCd.Equals("3") Or _
           vstrHoujinPlSelKbnCd.Equals("4") Or _
           vstrHoujinPlSelKbnCd.Equals("5") Then    '1:個別,2:公報主要,3:日経主要,4:連結,5:連結簡便,6:個別簡便
            intPatten = 1
        ElseIf vstrHoujinPlSelKbnCd.Equals("6") Then
            intPatten = 2
        Else
            intPatten = 3
        End If

        ' Patterns 1 and 3 share item codes for most PL terms, while pattern 2 is usually one
        ' lower (15→14, 20→19, 16→15, 17→16). Sales and the after-tax profit terms do not follow
        ' this rule.
        Select Case vintKeisanKomoku
            Case enmKeisanKomoku.EigyoRieki  '営業利益
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "15"
                    Case 2
                        strKoumokuCd = "14"
                    Case 3
                        strKoumokuCd = "15"
                End Select
                ' GetKingaku returns a RenKingaku whose Kingaku5 to Kingaku1 are copied at the end
                ' into the matching _5 to _1 columns.
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            Case enmKeisanKomoku.KeijoRieki   '経常利益
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "20"
                    Case 2
                        strKoumokuCd = "19"
                    Case 3
                        strKoumokuCd = "20"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            ' BS terms ignore the pattern: fixed item 11 is read from vdtRenKgBS.
            Case enmKeisanKomoku.KoteiSisan  '固定資産
                strKoumokuCd = "11"
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)

            ' JunSisan is item 13 minus item 21 for each period. For example, 1,000 − 650 gives
            ' 350. If item 21 exceeds item 13, the negative result is kept as it is.
            Case enmKeisanKomoku.JunSisan   '純資産
                strKoumokuCd = "13"
                mKingakuTmp = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)
                strKoumokuCd = "21"
                mKingaku2 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)
                mKingaku1.Kingaku5 = mKingakuTmp.Kingaku5 - mKingaku2.Kingaku5
                mKingaku1.Kingaku4 = mKingakuTmp.Kingaku4 - mKingaku2.Kingaku4
                mKingaku1.Kingaku3 = mKingakuTmp.Kingaku3 - mKingaku2.Kingaku3
                mKingaku1.Kingaku2 = mKingakuTmp.Kingaku2 - mKingaku2.Kingaku2
                mKingaku1.Kingaku1 = mKingakuTmp.Kingaku1 - mKingaku2.Kingaku1
            ' SoSihon and SoSihonSisan both read item 13 unchanged.
            Case enmKeisanKomoku.SoSihon, enmKeisanKomoku.SoSihonSisan  '総資本
                strKoumokuCd = "13"
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)
            ' This case uses the same item codes as ZeibikiGoRieki: 25, 24 and 23 for patterns 1,
            ' 2 and 3.
            Case enmKeisanKomoku.ToukiJunRieki  '当期純利益
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "25"
                    Case 2
                        strKoumokuCd = "24"
                    Case 3
                        strKoumokuCd = "23"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            ' Sales is the one PL term where pattern 2 uses a higher code (5) than patterns 1 and
            ' 3 (1).
            Case enmKeisanKomoku.UriageDaka  '売上高
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "1"
                    Case 2
                        strKoumokuCd = "5"
                    Case 3
                        strKoumokuCd = "1"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            ' Pattern 2 assigns no real item code for this term or for Hankanhi below; GetKingaku
            ' receives whatever was set.
            Case enmKeisanKomoku.UriageSorieki   '売上総利益
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "10"
                    Case 2
                        strKoumokuCd = ""
                    Case 3
                        strKoumokuCd = "10"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            Case enmKeisanKomoku.Hankanhi   '販売管理費
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "14"
                    Case 2
                        strKoumokuCd = ""
                    Case 3
                        strKoumokuCd = "14"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            ' Fusai is item 21 alone, the same item that JunSisan subtracts.
            Case enmKeisanKomoku.Fusai   '負債
                strKoumokuCd = "21"
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)
            ' RyudoSisan is item 7 and RyudoFusai is item 18, both from the BS table and
            ' independent of the pattern.
            Case enmKeisanKomoku.RyudoSisan   '流動資産
                strKoumokuCd = "7"
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)
            Case enmKeisanKomoku.RyudoFusai   '流動負債
                strKoumokuCd = "18"
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)
            ' The same three codes as ToukiJunRieki, so the two terms always produce identical
            ' amounts.
            Case enmKeisanKomoku.ZeibikiGoRieki       '税引後当期純利益
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "25"
                    Case 2
                        strKoumokuCd = "24"
                    Case 3
                        strKoumokuCd = "23"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
            ' YurisiFusai is the per-period sum of BS items 16 and 19. For example, 200 + 300
            ' gives 500. Both helpers are declared inside this case, so they are fresh on every
            ' call.
            Case enmKeisanKomoku.YurisiFusai
                Dim mKingaku2TankiKabusiki As RenKingaku = New RenKingaku
                Dim mKingaku3Kortk As RenKingaku = New RenKingaku

                'UPD 2013/10/04 短期借入金科目が2013/04/01より名称が「借入金」となったため
                strKoumokuCd = "16"
                mKingaku2TankiKabusiki = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)

                strKoumokuCd = "19"     ' 2015/08/13 UPD
                mKingaku3Kortk = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgBS)

                mKingaku1.Kingaku5 = mKingaku2TankiKabusiki.Kingaku5 + mKingaku3Kortk.Kingaku5
                mKingaku1.Kingaku4 = mKingaku2TankiKabusiki.Kingaku4 + mKingaku3Kortk.Kingaku4
                mKingaku1.Kingaku3 = mKingaku2TankiKabusiki.Kingaku3 + mKingaku3Kortk.Kingaku3
                mKingaku1.Kingaku2 = mKingaku2TankiKabusiki.Kingaku2 + mKingaku3Kortk.Kingaku2
                mKingaku1.Kingaku1 = mKingaku2TankiKabusiki.Kingaku1 + mKingaku3Kortk.Kingaku1
            ' No lookup happens for this term. All five periods are fixed at 0, so codes 10 and 11
            ' always see a zero second term.
            Case enmKeisanKomoku.ToukiGenkaSyokyaku
                mKingaku1.Kingaku5 = 0 'UPD 2013/10/04 (5期前～の科目が2013/04/01よりゼロとなったため)
                mKingaku1.Kingaku4 = 0 'UPD 2013/10/04 (5期前～の科目が2013/04/01よりゼロとなったため)
                mKingaku1.Kingaku3 = 0 'UPD 2013/10/04 (5期前～の科目が2013/04/01よりゼロとなったため)
                mKingaku1.Kingaku2 = 0 'UPD 2013/10/04 (5期前～の科目が2013/04/01よりゼロとなったため)
                mKingaku1.Kingaku1 = 0 'UPD 2013/10/04 (5期前～の科目が2013/04/01よりゼロとなったため)
            ' The pattern 2 code is one lower than in patterns 1 and 3, matching the shift noted
            ' above.
            Case enmKeisanKomoku.EigyoGaiRieki
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "16"
                    Case 2
                        strKoumokuCd = "15"
                    Case 3
                        strKoumokuCd = "16"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)

            ' Again 17 for patterns 1 and 3 and 16 for pattern 2, read from the PL table.
            Case enmKeisanKomoku.SiharaiRisoku
                Select Case intPatten
                    Case 1
                        strKoumokuCd = "17"
                    Case 2
                        strKoumokuCd = "16"
                    Case 3
                        strKoumokuCd = "17"
                End Select
                mKingaku1 = GetKingaku(vintDispKisuu, vintZaimuKisuu, strKoumokuCd, vdtRenKgPL)
        End Select

        ' 1 selects Keisanchi1 and 2 selects Keisanchi2; the final branch takes 3 and any other
        ' value.
        If vintSetKomokuNum = 1 Then
            rdtrRow.Keisanchi1_5 = mKingaku1.Kingaku5
            rdtrRow.Keisanchi1_4 = mKingaku1.Kingaku4
            rdtrRow.Keisanchi1_3 = mKingaku1.Kingaku3
            rdtrRow.Keisanchi1_2 = mKingaku1.Kingaku2
            rdtrRow.Keisanchi1_1 = mKingaku1.Kingaku1
        ElseIf vintSetKomokuNum = 2 Then
            rdtrRow.Keisanchi2_5 = mKingaku1.Kingaku5
            rdtrRow.Keisanchi2_4 = mKingaku1.Kingaku4
            rdtrRow.Keisanchi2_3 = mKingaku1.Kingaku3
            rdtrRow.Keisanchi2_2 = mKingaku1.Kingaku2
            rdtrRow.Keisanchi2_1 = mKingaku1.Kingaku1
        Else
            rdtrRow.Keisanchi3_5 = mKingaku1.Kingaku5           'add 2012/03/28
            rdtrRow.Keisanchi3_4 = mKingaku1.Kingaku4           'add 2012/03/28
            rdtrRow.Keisanchi3_3 = mKingaku1.Kingaku3           'add 2012/03/28
            rdtrRow.Keisanchi3_2 = mKingaku1.Kingaku2           'add 2012/03/28
            rdtrRow.Keisanchi3_1 = mKingaku1.Kingaku1           'add 2012/03/28
        End If

    End Sub

    ''' <summary>
    ''' Computes Sanshutsuchi for each period as Keisanchi1 / Keisanchi2 × a scale, then passes the
    ''' ratio through AdjustToMaxMin. The scale is 100 unless ovblnKaitenRitu is True, in which case
    ''' it is 1. Every caller in this file omits the flag, so all of them get the ×100 form.
    ''' </summary>
    Private Sub SetSanshutsuchi(ByRef rdtrRow As dstZaiBunseki.TDZAIMUSHIHYOMEIRow, _
                             Optional ByVal ovblnKaitenRitu As Boolean = False)
        Dim dcmKijun As Decimal

        dcmKijun = 0
        ' With the flag True, 150 over 600 stays 0.25; without it, the same inputs give 25.
        If ovblnKaitenRitu = False Then
            dcmKijun = 100
        Else
            dcmKijun = 1
        End If

        ' Only an exact zero denominator is caught, and it yields 0 instead of a division by zero.
        ' A negative denominator divides normally and gives a negative ratio.
        If rdtrRow.Keisanchi2_5 = 0 Then
            rdtrRow.Sanshutsuchi_5 = 0
        Else
            ' The ratio enters AdjustToMaxMin with arguments 11 and 2 before it is stored. For
            ' example, Keisanchi1_5 = 150 and Keisanchi2_5 = 600 give 25 going in.
            rdtrRow.Sanshutsuchi_5 = AdjustToMaxMin(rdtrRow.Keisanchi1_5 / rdtrRow.Keisanchi2_5 * dcmKijun, 11, 2)

        End If

        ' Each period is checked separately, so a zero denominator in one period does not affect
        ' the others.
        If rdtrRow.Keisanchi2_4 = 0 Then
            rdtrRow.Sanshutsuchi_4 = 0
        Else
            rdtrRow.Sanshutsuchi_4 = AdjustToMaxMin(rdtrRow.Keisanchi1_4 / rdtrRow.Keisanchi2_4 * dcmKijun, 11, 2)
        End If

        If rdtrRow.Keisanchi2_3 = 0 Then
            rdtrRow.Sanshutsuchi_3 = 0
        Else
            rdtrRow.Sanshutsuchi_3 = AdjustToMaxMin(rdtrRow.Keisanchi1_3 / rdtrRow.Keisanchi2_3 * dcmKijun, 11, 2)
        End If

        If rdtrRow.Keisanchi2_2 = 0 Then
            rdtrRow.Sanshutsuchi_2 = 0
        Else
            rdtrRow.Sanshutsuchi_2 = AdjustToMaxMin(rdtrRow.Keisanchi1_2 / rdtrRow.Keisanchi2_2 * dcmKijun, 11, 2)
        End If

        If rdtrRow.Keisanchi2_1 = 0 Then
            rdtrRow.Sanshutsuchi_1 = 0
        Else
            ' Suffix 1 is the displayed period, the same one that SetDefData labels with vstrKisuu
            ' itself.
            rdtrRow.Sanshutsuchi_1 = AdjustToMaxMin(rdtrRow.Keisanchi1_1 / rdtrRow.Keisanchi2_1 * dcmKijun, 11, 2)
        End If

    End Sub
End Class
