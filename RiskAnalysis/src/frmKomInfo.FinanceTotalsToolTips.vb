' Recomputes subtotal rows of the profit-and-loss grid grdPL and the balance-sheet grid grdBS, one
' column at a time, and sets up tooltip texts and display times for the form's controls. Each
' total routine reads fixed rows of one column and adds or subtracts them. It passes the result
' through Common.AdjustToMaxMin with the two digit-count arguments and writes it as formatted text
' into another row of the same column. Several totals read rows that other totals write, so
' callers must run them in dependency order for a column: on grdPL rows 19, 20, 23, then 25; on
' grdBS row 7 and the fixed-asset row before 13, row 18 before 21, and rows 13 and 21 before 23,
' which then feeds 25. setToolTip loads the static texts, choosing other keys when
' mdtBunH(0).FenraNorKbnCd is "DEMO". The MouseEnter handlers set the shared ToolTip1 AutoPopDelay
' for whichever control is entered.
Option Explicit On

Imports C1.Win.C1FlexGrid

Partial Public Class frmKomInfo
	Inherits frmBaseForm


	'************************************************************************************************
	' 機能      : 関数（PL項目）の合計を計算：営業外費用～期首項目を除く合計金額まで
	' 備考      : PL1の場合のみ。
	'           : 営業外費用～期首項目を除く合計金額まで
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_PL1_EigyoGaiHiyo(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		' Writes row 17 plus row 18 of column intTarget into row 19.
		' CalcZaimuSumKmk_PL1_KeijoRieki subtracts row 19, so this must run first for the same
		' column; for example, 300 and 200 leave 500 in row 19.
		Dim dcSum As Decimal = 0

		dcSum += GetGridValDec(grdPL, 17, intTarget)					'その他費用
		dcSum += GetGridValDec(grdPL, 18, intTarget)					'営業外費用合計

		' The stored value is whatever AdjustToMaxMin returns for the two digit counts, not
		' necessarily the raw sum; every total in this file goes through this same step.
		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		' The False argument tells C1FlexGrid not to coerce the value to the column's data type,
		' so the cell holds the formatted string itself. "#,0" adds group separators and no
		' decimal digits; under a comma-separator culture, 1234567 becomes "1,234,567".
		grdPL.SetData(19, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（PL項目）の合計を計算：経常利益
	' 備考      : PL1の場合のみ。
	'           : 経常利益
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_PL1_KeijoRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		' Row 20 = row 15 + row 16 − row 19. Because row 19 comes from
		' CalcZaimuSumKmk_PL1_EigyoGaiHiyo, that routine must already have run for this column;
		' for example, 1,000 + 50 − 500 = 550.
		Dim dcSum As Decimal = 0

		dcSum += GetGridValDec(grdPL, 15, intTarget)										'営業利益
		dcSum += GetGridValDec(grdPL, 16, intTarget)										'営業外収益合計
		dcSum -= GetGridValDec(grdPL, 19, intTarget)										'営業外費用合計

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		' Row 20 is the first term read by CalcZaimuSumKmk_PL1_ZeibikiMaeRieki, so it must be
		' written before that routine runs.
		grdPL.SetData(20, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（PL項目）の合計を計算：税引前利益
	' 備考      : PL1の場合のみ。
	'           : 税引前利益
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_PL1_ZeibikiMaeRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		' Row 23 = row 20 + row 21 − row 22, which relies on KeijoRieki having filled row 20 for
		' this column; for example, 550 + 30 − 80 = 500.
		Dim dcSum As Decimal = 0

		dcSum += GetGridValDec(grdPL, 20, intTarget)
		dcSum += GetGridValDec(grdPL, 21, intTarget)
		dcSum -= GetGridValDec(grdPL, 22, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		' Row 23 is the starting value for CalcZaimuSumKmk_PL1_ZeibikiGoRieki.
		grdPL.SetData(23, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（PL項目）の合計を計算：税引後利益
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_PL1_ZeibikiGoRieki(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		Dim dcSum As Decimal = 0

		' Row 25 = row 23 − row 24; for example, 500 − 150 = 350. This is the end of the PL chain,
		' and none of the routines here read row 25.
		dcSum += GetGridValDec(grdPL, 23, intTarget)
		dcSum -= GetGridValDec(grdPL, 24, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdPL.SetData(25, intTarget, dcSum.ToString("#,0"), False)

	End Sub

	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：流動資産計
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_RyudoSisanKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		' Sums rows 1 through 6 into row 7. None of these inputs is written by another routine
		' here, so this can run first; row 7 is then read by CalcZaimuSumKmk_BS_SisanKei.
		Dim dcSum As Decimal = 0

		dcSum += GetGridValDec(grdBS, 1, intTarget)
		dcSum += GetGridValDec(grdBS, 2, intTarget)
		dcSum += GetGridValDec(grdBS, 3, intTarget)
		dcSum += GetGridValDec(grdBS, 4, intTarget)
		dcSum += GetGridValDec(grdBS, 5, intTarget)
		dcSum += GetGridValDec(grdBS, 6, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(7, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：固定資産計
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_KoteiSisanKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		' The fixed-asset total is written to row GridRowZmBS.KoteiSisanKei, which
		' CalcZaimuSumKmk_BS_SisanKei reads.
		Dim dcSum As Decimal = 0

		' Only rows 8 through 10 go into this total; row 12, which SisanKei adds beside it, is not
		' part of it.
		dcSum += GetGridValDec(grdBS, 8, intTarget)
		dcSum += GetGridValDec(grdBS, 9, intTarget)
		dcSum += GetGridValDec(grdBS, 10, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(GridRowZmBS.KoteiSisanKei, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：資産計
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_SisanKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		' Rows 7 and 11 are written by the current-asset and fixed-asset totals, so
		' run those first for this column.
		Dim dcSum As Decimal = 0

		' Row 13 = row 7 + the fixed-asset row + row 12; for example, 600 + 300 + 100 = 1,000. Row
		' 13 then becomes the starting value for CalcZaimuSumKmk_BS_SonotaKabuSihon.
		dcSum += GetGridValDec(grdBS, 7, intTarget)
		dcSum += GetGridValDec(grdBS, GridRowZmBS.KoteiSisanKei, intTarget)
		dcSum += GetGridValDec(grdBS, 12, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(13, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：流動負債計
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_RyudoFusaiKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		Dim dcSum As Decimal = 0

		' Sums rows 14 through 17 into row 18. CalcZaimuSumKmk_BS_FusaiKei reads row 18, so this
		' must run before it.
		dcSum += GetGridValDec(grdBS, 14, intTarget)
		dcSum += GetGridValDec(grdBS, 15, intTarget)
		dcSum += GetGridValDec(grdBS, 16, intTarget)
		dcSum += GetGridValDec(grdBS, 17, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(18, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：負債計
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_FusaiKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		Dim dcSum As Decimal = 0

		' Row 21 = row 18 + row 19 + row 20. Both SonotaKabuSihon and FusaiJunsisanKei read row
		' 21, so this must run before either of them.
		dcSum += GetGridValDec(grdBS, 18, intTarget)
		dcSum += GetGridValDec(grdBS, 19, intTarget)
		dcSum += GetGridValDec(grdBS, 20, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(21, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：その他純資産
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_SonotaKabuSihon(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		Dim dcSum As Decimal = 0

		' Row 23 is a remainder rather than a sum: row 13 minus rows 21, 22 and 24. It takes up
		' whatever those three rows leave over and can go negative; for example, 1,000 − 600 − 100
		' − 50 = 250. SisanKei and FusaiKei must already have run for this column.
		dcSum += GetGridValDec(grdBS, 13, intTarget)
		dcSum -= GetGridValDec(grdBS, 21, intTarget)
		dcSum -= GetGridValDec(grdBS, 22, intTarget)
		dcSum -= GetGridValDec(grdBS, 24, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(23, intTarget, dcSum.ToString("#,0"), False)

	End Sub
	'************************************************************************************************
	' 機能      : 関数（BS項目）の合計を計算：負債純資産合計
	' 引数      : intTarget    [IN] 列（表の年月順を表す）
	' 			intKgKetaSeisu [IN]
	' 			intKgKetaShosu [IN]
	'************************************************************************************************
	Private Sub CalcZaimuSumKmk_BS_FusaiJunsisanKei(ByVal intTarget As Integer, ByVal intKgKetaSeisu As Integer, ByVal intKgKetaShosu As Integer)

		Dim dcSum As Decimal = 0

		' Because row 23 was derived as 13 − 21 − 22 − 24, this sum equals row 13 whenever
		' AdjustToMaxMin returns its inputs unchanged; for example, 600 + 100 + 250 + 50 = 1,000.
		dcSum += GetGridValDec(grdBS, 21, intTarget)
		dcSum += GetGridValDec(grdBS, 22, intTarget)
		dcSum += GetGridValDec(grdBS, 23, intTarget)
		dcSum += GetGridValDec(grdBS, 24, intTarget)

		dcSum = Common.AdjustToMaxMin(dcSum, intKgKetaSeisu, intKgKetaShosu)
		grdBS.SetData(25, intTarget, dcSum.ToString("#,0"), False)

	End Sub

	'************************************************************************************************
	' 機能      : コントロールにツールチップを設定します。
	' 返り値    : なし
	'************************************************************************************************
	Private Sub setToolTip()

		' Each text comes from Common.GetToolTipText by key with "1" as the second argument and is
		' trimmed before use. Exceptions here go back to the caller, whereas the MouseEnter
		' handlers below show theirs with Common.ShowExErrorMsg.
		Try
			With Me.ToolTip1
				'法人概要
				.SetToolTip(numJikkouZeiRitu, Common.GetToolTipText("KomInfo.Txt01", "1").Trim)								'実効税率
				.SetToolTip(datCalcKijyunYmd, Common.GetToolTipText("KomInfo.Txt03", "1").Trim)								'計算基準年月日

				' Reads element 0 of mdtBunH, so that array must hold at least one entry before
				' this runs. "DEMO" switches the corporate profile texts to keys Txt36 through
				' Txt43 instead of Txt04 through Txt11; in each branch both address memo boxes
				' share one key.
				If (mdtBunH(0).FenraNorKbnCd = "DEMO") Then
					'法人概要
					.SetToolTip(txtKomonsakiNml, Common.GetToolTipText("KomInfo.Txt36", "1").Trim)							'顧問先名称
					.SetToolTip(txtPostCdNms, Common.GetToolTipText("KomInfo.Txt37", "1").Trim)								'郵便番号
					.SetToolTip(txtAddr1Memo, Common.GetToolTipText("KomInfo.Txt38", "1").Trim)								'住所Ⅰメモ
					.SetToolTip(txtAddr2Memo, Common.GetToolTipText("KomInfo.Txt38", "1").Trim)								'住所Ⅱメモ
					.SetToolTip(txtTelNoNmm, Common.GetToolTipText("KomInfo.Txt39", "1").Trim)								'TEL NO
					.SetToolTip(txtFaxNoNmm, Common.GetToolTipText("KomInfo.Txt40", "1").Trim)								'FAX NO
					.SetToolTip(txtDHDaihyosyaNml, Common.GetToolTipText("KomInfo.Txt41", "1").Trim)							'代表者氏名
					.SetToolTip(txtDHDaihyosyaKana, Common.GetToolTipText("KomInfo.Txt42", "1").Trim)						'代表者氏名かな
					.SetToolTip(txtDHYakuSyokuNml, Common.GetToolTipText("KomInfo.Txt43", "1").Trim)							'代表者役職名称
				Else
					'法人概要
					.SetToolTip(txtKomonsakiNml, Common.GetToolTipText("KomInfo.Txt04", "1").Trim)							'顧問先名称
					.SetToolTip(txtPostCdNms, Common.GetToolTipText("KomInfo.Txt05", "1").Trim)								'郵便番号
					.SetToolTip(txtAddr1Memo, Common.GetToolTipText("KomInfo.Txt06", "1").Trim)								'住所Ⅰメモ
					.SetToolTip(txtAddr2Memo, Common.GetToolTipText("KomInfo.Txt06", "1").Trim)								'住所Ⅱメモ
					.SetToolTip(txtTelNoNmm, Common.GetToolTipText("KomInfo.Txt07", "1").Trim)								'TEL NO
					.SetToolTip(txtFaxNoNmm, Common.GetToolTipText("KomInfo.Txt08", "1").Trim)								'FAX NO
					.SetToolTip(txtDHDaihyosyaNml, Common.GetToolTipText("KomInfo.Txt09", "1").Trim)							'代表者氏名
					.SetToolTip(txtDHDaihyosyaKana, Common.GetToolTipText("KomInfo.Txt10", "1").Trim)						'代表者氏名かな
					.SetToolTip(txtDHYakuSyokuNml, Common.GetToolTipText("KomInfo.Txt11", "1").Trim)							'代表者役職名称
				End If

				'代表者情報
				.SetToolTip(optBirth, Common.GetToolTipText("KomInfo.Txt12", "1").Trim)										'生年月日優先指定
				' The two option buttons, the birth date and the age control all share Txt12, just
				' as optBirth_MouseEnter sets one delay for all four.
				.SetToolTip(optNenrei, Common.GetToolTipText("KomInfo.Txt12", "1").Trim)										'年齢優先指定
				.SetToolTip(datDHBirthYmd, Common.GetToolTipText("KomInfo.Txt12", "1").Trim)									'代表者生年月日
				.SetToolTip(numDHNenrei, Common.GetToolTipText("KomInfo.Txt12", "1").Trim)									'代表者年齢
				.SetToolTip(cboDHSeibetu, Common.GetToolTipText("KomInfo.Txt13", "1").Trim)									'代表者性別

				'役員情報・株式情報
				.SetToolTip(btnRowIns, Common.GetToolTipText("KomInfo.Txt16", "1").Trim)										'行追加
				.SetToolTip(btnRowDel, Common.GetToolTipText("KomInfo.Txt17", "1").Trim)										'行削除

				'決算情報
				If (mdtBunH(0).FenraNorKbnCd = "DEMO") Then
					' This repeats the DEMO test and picks Txt32 through Txt35 or Txt18 through
					' Txt21 for the period labels and founding date. The industry and company-size
					' keys below do not depend on it.
					.SetToolTip(lblKi, Common.GetToolTipText("KomInfo.Txt32", "1").Trim)										'期ラベル
					.SetToolTip(lblKessanKaishi, Common.GetToolTipText("KomInfo.Txt33", "1").Trim)							'決算開始日
					.SetToolTip(lblKessanShuryou, Common.GetToolTipText("KomInfo.Txt34", "1").Trim)							'決算終了日
					.SetToolTip(datSeturituYmd, Common.GetToolTipText("KomInfo.Txt35", "1").Trim)							'設立年月日
				Else
					.SetToolTip(lblKi, Common.GetToolTipText("KomInfo.Txt18", "1").Trim)										'期ラベル
					.SetToolTip(lblKessanKaishi, Common.GetToolTipText("KomInfo.Txt19", "1").Trim)							'決算開始日
					.SetToolTip(lblKessanShuryou, Common.GetToolTipText("KomInfo.Txt20", "1").Trim)							'決算終了日
					.SetToolTip(datSeturituYmd, Common.GetToolTipText("KomInfo.Txt21", "1").Trim)							'設立年月日
				End If
				.SetToolTip(cboGyoushu, Common.GetToolTipText("KomInfo.Txt22", "1").Trim)									'業種
				.SetToolTip(cboKibo, Common.GetToolTipText("KomInfo.Txt23", "1").Trim)										'企業規模
				'予測情報
				.SetToolTip(Panel3, Common.GetToolTipText("KomInfo.Txt24", "1").Trim)										'予測情報指定欄
				' Panel3 and five controls inside the forecast area share Txt24, matching
				' Panel3_MouseEnter, which handles all six.
				.SetToolTip(lblYosoku, Common.GetToolTipText("KomInfo.Txt24", "1").Trim)										'予測情報ラベル
				.SetToolTip(optYosokuYosan, Common.GetToolTipText("KomInfo.Txt24", "1").Trim)								'予測情報予算ラジオボタン
				.SetToolTip(optYosokuHirei, Common.GetToolTipText("KomInfo.Txt24", "1").Trim)								'予測情報比例ラジオボタン
				.SetToolTip(optKichuSinai, Common.GetToolTipText("KomInfo.Txt24", "1").Trim)								'期中を考慮しないラジオボタン
				.SetToolTip(optKichuSuru, Common.GetToolTipText("KomInfo.Txt24", "1").Trim)									'期中を考慮するラジオボタン
				.SetToolTip(btnBackToYosokuInit, Common.GetToolTipText("KomInfo.Txt25", "1").Trim)							'初期設定に戻すボタン
				.SetToolTip(numKiSuu, Common.GetToolTipText("KomInfo.Txt28", "1").Trim)										'表示する期数テキスト
				.SetToolTip(datKessanKaishi, Common.GetToolTipText("KomInfo.Txt29", "1").Trim)								'開始年月
				.SetToolTip(cboBsSelKbn, Common.GetToolTipText("KomInfo.Txt30", "1").Trim)									'BS選択区分
				.SetToolTip(cboPlSelKbn, Common.GetToolTipText("KomInfo.Txt31", "1").Trim)									'PL選択区分
			End With

			' Grid rows and columns are not controls, so their texts cannot be set through
			' ToolTip1.SetToolTip. They are stored in UserData on grdYakuin rows 1 and 2 and on
			' column 7 of grdBS and grdPL, and whatever shows grid tips must read them from there.
			grdYakuin.Rows(1).UserData = Common.GetToolTipText("KomInfo.Txt14", "1").Trim											'役員情報・役名
			grdYakuin.Rows(2).UserData = Common.GetToolTipText("KomInfo.Txt15", "1").Trim											'役員情報・氏名

			If (mdtBunH(0).FenraNorKbnCd = "DEMO") Then
				' A third DEMO test picks Txt44 or Txt26, and the same text goes to both financial
				' grids.
				grdBS.Cols(7).UserData = Common.GetToolTipText("KomInfo.Txt44", "1").Trim
				grdPL.Cols(7).UserData = Common.GetToolTipText("KomInfo.Txt44", "1").Trim
			Else
				grdBS.Cols(7).UserData = Common.GetToolTipText("KomInfo.Txt26", "1").Trim
				grdPL.Cols(7).UserData = Common.GetToolTipText("KomInfo.Txt26", "1").Trim
			End If

		Catch ex As Exception
			Throw ex
		End Try
	End Sub

	'常に、「コントロール名_MouseEnter」　という形でイベントを定義し、
	'処理内容に「ToolTip1.AutoPopDelay = Common.GetToolTipText("表示している画面のシート名.セクション名称").Trim」を記載する

	'*************************************************************
	' 法人概要contorol
	'*************************************************************
	''' <summary>
	''' 実効税率
	''' </summary>
	Private Sub numJikkouZeiRitu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles numJikkouZeiRitu.MouseEnter
		Try
			' ToolTip1 is one component shared by all controls, so each MouseEnter handler
			' overwrites AutoPopDelay (in milliseconds) just before that control's tip appears.
			' CDec followed by Convert.ToInt32 accepts fractional text and rounds halves to even,
			' so "2500.5" gives 2500 and "2501.5" gives 2502. Text that is not numeric or is out
			' of range throws, and the error is shown instead of escaping the handler.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec01", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 計算基準年月日
	''' </summary>
	Private Sub datCalcKijyunYmd_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles datCalcKijyunYmd.MouseEnter
		Try
			' Each Sec key uses the same number as the Txt key that setToolTip gives this control,
			' here 03.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec03", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 顧問先名称
	''' </summary>
	Private Sub txtKomonsakiNml_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKomonsakiNml.MouseEnter
		Try
			' Sec04 is used whether or not the DEMO texts are active, so demo mode changes only
			' the wording for the profile controls, not how long the tip stays up.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec04", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 郵便番号
	''' </summary>
	Private Sub txtPostCdNms_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPostCdNms.MouseEnter
		Try
			' Pairs with Txt05, or Txt37 in demo mode, for the postal code box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec05", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 住所メモ
	''' </summary>
	Private Sub txtAddrMemo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddr1Memo.MouseEnter, txtAddr2Memo.MouseEnter
		Try
			' A single handler serves both address memo boxes, matching their shared text key.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec06", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' TELNO
	''' </summary>
	Private Sub txtTelNoNmm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTelNoNmm.MouseEnter
		Try
			' Sec07 is paired with the phone number box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec07", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' FAXNO
	''' </summary>
	Private Sub txtFaxNoNmm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFaxNoNmm.MouseEnter
		Try
			' Sec08 is paired with the fax number box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec08", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 代表者名称
	''' </summary>
	Private Sub txtDHDaihyosyaNml_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDHDaihyosyaNml.MouseEnter
		Try
			' Sec09 is paired with the representative name box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec09", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 代表者名称かな
	''' </summary>
	Private Sub txtDHDaihyosyaKana_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDHDaihyosyaKana.MouseEnter
		Try
			' Sec10 is paired with the representative kana box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec10", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 代表者役職名称
	''' </summary>
	Private Sub txtDHYakuSyokuNml_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDHYakuSyokuNml.MouseEnter
		Try
			' Sec11 is paired with the representative title box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec11", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub


	'*************************************************************
	' 代表者情報control群
	'*************************************************************
	''' <summary>
	'''  生年月日と年齢オプションボタンマウスOVER
	''' </summary>
	Private Sub optBirth_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBirth.MouseEnter, optNenrei.MouseEnter, datDHBirthYmd.MouseEnter, numDHNenrei.MouseEnter
		Try
			' One handler covers the two option buttons, the date and the age control, so all four
			' get the Sec12 delay.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec12", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 代表者性別
	''' </summary>
	Private Sub cboDHSeibetu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDHSeibetu.MouseEnter
		Try
			' Sec13 is paired with the gender combo box and its Txt13 text.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec13", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub


	'*************************************************************
	' 役員情報・株式情報control
	'*************************************************************
	''' <summary>
	''' 行追加
	''' </summary>
	Private Sub btnRowIns_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowIns.MouseEnter
		Try
			' Sec16 matches the Txt16 text for the row-add button.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec16", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 行削除
	''' </summary>
	Private Sub btnRowDel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRowDel.MouseEnter
		Try
			' Sec17 matches the Txt17 text for the row-delete button.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec17", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub


	'*************************************************************
	'決算情報control
	'*************************************************************
	''' <summary>
	''' 期
	''' </summary>
	Private Sub lblKi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblKi.MouseEnter
		Try
			' Sec18 applies in both modes, even when the label's text came from Txt32.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec18", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 決算開始日
	''' </summary>
	Private Sub lblKessanKaishi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblKessanKaishi.MouseEnter
		Try
			' Sec19 applies in both modes, even when the label's text came from Txt33.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec19", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 決算終了日
	''' </summary>
	Private Sub lblKessanShuryou_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblKessanShuryou.MouseEnter
		Try
			' Sec20 applies in both modes, even when the label's text came from Txt34.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec20", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 設立年月日
	''' </summary>
	Private Sub datSeturituYmd_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles datSeturituYmd.MouseEnter
		Try
			' Sec21 applies in both modes, even when the date's text came from Txt35.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec21", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 業種
	''' </summary>
	Private Sub cboGyoushu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGyoushu.MouseEnter
		Try
			' Sec22 is paired with the industry combo box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec22", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 企業規模
	''' </summary>
	Private Sub cboKibo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKibo.MouseEnter
		Try
			' Sec23 is paired with the company-size combo box.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec23", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 予測情報
	''' </summary>
	Private Sub Panel3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.MouseEnter, optKichuSinai.MouseEnter, optKichuSuru.MouseEnter, optYosokuHirei.MouseEnter, optYosokuYosan.MouseEnter, lblYosoku.MouseEnter
		Try
			' Six controls in the forecast area share this handler, so they all get the Sec24
			' delay.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec24", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 予測情報内　初期設定に戻すボタン
	''' </summary>
	Private Sub btnBackToYosokuInit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackToYosokuInit.MouseEnter
		Try
			' Sec25 is paired with the Txt25 text for the reset-forecast button.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec25", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	''' <summary>
	''' 次へボタン
	''' </summary>
	Private Sub btnNext_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.MouseEnter
		Try
			' btnNext gets a tip only while the panel pnlKmInfo_Zaimu is visible; its text is
			' decided here on each entry instead of in setToolTip.
			If Me.pnlKmInfo_Zaimu.Visible Then
				'リンク情報に指定がなければツールチップを表示させる
				If Me.ToolTip1.GetToolTip(Me.btnNext).Equals("") Then
					Me.ToolTip1.SetToolTip(btnNext, Common.GetToolTipText("KomInfo.Txt27", "1").Trim)
				End If
			Else
				' While the panel is hidden the tip is cleared. This leaves it empty, so the next
				' entry with the panel visible applies Txt27 again and replaces any text set
				' earlier.
				Me.ToolTip1.SetToolTip(btnNext, "")
			End If
			' The delay is set in both branches, even when the tip text has just been cleared.
			Me.ToolTip1.AutoPopDelay = System.Convert.ToInt32(CDec(Common.GetToolTipText("KomInfo.Sec27", "1")))
		Catch ex As Exception
			Common.ShowExErrorMsg(ex)
		End Try
	End Sub

End Class
