' Edits a two-sided table of book values (Boka), market values (Jika) and valuation percentages
' (HyokaWari), and derives from it the difference row and the header amounts numFukumiSoneki,
' numFukumiSon, numHojinzei and numHituyouHoshoGaku. grdBokaJika1 holds the asset rows and
' grdBokaJika2 the liability and net-asset rows. Detail records map to both grids as one list:
' grid1 row r uses index r - 1 and grid2 row r uses index r + 12. On Shown the figures come either
' from a saved "2" set or from freshly linked amounts, and the freshly computed figures become the
' "1" baseline in mdtRkJigBkJkHedOrg/MeiOrg. Edit handlers, guarded by mblnInitialize, refresh
' sums and set fpParams.blnChangedValue, which drives the save prompt on closing.
Imports RiskAnalysis.CalcKmkKingaku

Public Class frmJigHoshou03

#Region "列挙体"
	''' <summary>
	''' Column indexes shared by grdBokaJika1, grdBokaJika2 and grdInputSabun; every grid.Col &lt;=
	''' Boka check treats columns 0 and 1 as not open to user input.
	''' </summary>
	Public Enum GridClmnBkJk
		Title = 0
		Boka = 1 '簿価
		Jika = 2 '時価
		HyokaWari = 3 '評価割合
	End Enum
	''' <summary>
	''' Row indexes of grdBokaJika1, where row 0 is the header, so the detail record for a row is at
	''' index row - 1. RyudoSisanGokei, KoteiSisanGokei and SisanGokei are sums filled by SetSumKmk
	''' and CalcSumRow, not typed in.
	''' </summary>
	Public Enum GridRowSisan
		Title = 0
		RyudoYokin = 1    '流動性預金
		KoteiYokin = 2    '固定性預金
		UketoriTegata = 3  '受取手形
		UrikakeKin = 4    '売掛金
		TanaorosiSisan = 5 '棚卸資産
		SonotaRyudoSisan = 6 'その他流動資産
		RyudoSisanGokei = 7 '流動資産計
		YukeiKoteiSisan = 8 '有形固定資産
		MukeiKoteiSisan = 9 '無形固定資産
		TousiTou = 10    '投資等
		KoteiSisanGokei = 11    '固定資産計
		KurinobeSisan = 12    '繰延資産
		SisanGokei = 13    '資産合計
	End Enum
	''' <summary>
	''' Row indexes of grdBokaJika2, whose detail records start 13 places after the asset ones
	''' (index row + 12). RyudoFusaiGokei, FusaiGokei and JunSisanGokei are sums, and SetSumKmk
	''' overwrites SonotaKabuSihon with a balancing figure.
	''' </summary>
	Public Enum GridRowFusai
		Title = 0
		SiharaiTegata = 1  '支払手形
		KaikakeKin = 2    '買掛金
		KariireKin = 3    '借入金
		SonotaRyudoFusai = 4 'その他流動負債
		RyudoFusaiGokei = 5  '流動負債計
		KoteiFusai = 6    '固定負債
		HikiateKin = 7    '引当金
		FusaiGokei = 8    '負債計
		SihonKin = 9     '資本金
		SonotaKabuSihon = 10    'その他株式資本
		KansanSagaku = 11    '換算差額
		JunSisanGokei = 12    '純資産計
	End Enum
	''' <summary>
	''' grdInputSabun has one row, index 0, holding SisanGokei minus JunSisanGokei for the Boka and
	''' Jika columns.
	''' </summary>
	Public Enum GridRowInput
		InputSabunRow = 0
	End Enum
#End Region


#Region "定数"
	''' <summary>
	''' Starting percentage written into each non-sum HyokaWari cell; it is stored as text, and the
	''' multiplications that read the cell convert it back to a number.
	''' </summary>
	Private Const cstrInitHyouka As String = "100"
	''' <summary>
	''' Key for the state lookup in Shown and for the update in SaveData.
	''' </summary>
	Private Const mcstrFunctionID As String = "JigHoshou03"
#End Region
	''' <summary>
	''' Balloon tooltip that initToolTip rebuilds on each mouse entry and the MouseLeaveCell
	''' handlers dispose.
	''' </summary>
	Private mttipToolTip As ToolTip
#Region "変数"
	''' <summary>
	''' True while the form fills controls in code; the CellChanged, AfterEdit and ValueChanged
	''' handlers exit while it is set, so loading neither recalculates row by row nor marks the form
	''' changed. It starts True so events raised before Shown finishes are ignored.
	''' </summary>
	Private mblnInitialize As Boolean = True
	''' <summary>
	''' Set once closing is accepted, so value-change handlers raised while the form is torn down do
	''' nothing.
	''' </summary>
	Private mblnFormClose As Boolean = False
	''' <summary>
	''' Set when loading fails; Load closes at once when it is set, and FormClosing then skips the
	''' save prompt.
	''' </summary>
	Private mblnIsLoadError As Boolean = False
	''' <summary>
	''' Year and use-value codes that the displayed figures were computed with. SetJigBkJkData
	''' stores these rather than the combos' current selection, so choosing a new combo value
	''' without pressing cmdDisp or cmdBackBoka leaves the stored codes unchanged.
	''' </summary>
	Private mstrSaveSiyouti As String = String.Empty
	Private mstrSaveSiyouNen As String = String.Empty

	''' <summary>
	''' Baseline tables tagged "1": loaded in GetJigBkjkData or rebuilt in SetRenkeiKingakuData.
	''' Set_ChengedColor_Panel compares the screen with them, and SaveData passes them to the update
	''' together with the new "2" tables.
	''' </summary>
	Private mdtRkJigBkJkHedOrg As dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable
	Private mdtRkJigBkJkMeiOrg As dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable

	''' <summary>
	''' Digit count for the current amount unit, passed to AdjustToMaxMin in every amount
	''' calculation; Shown sets it before any calculation runs.
	''' </summary>
	Private mintKeta As Integer
#End Region

#Region "Form Event"
	''' <summary>
	''' Prepares colors, default values and button images; the data itself is loaded in Shown. A
	''' failure here sets mblnIsLoadError, which makes FormClosing skip the save prompt.
	''' </summary>
	Private Sub frmJigHoshou03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

		Try
			' The flag being set already means an earlier step failed, so the form closes without
			' building the screen.
			If mblnIsLoadError Then
				Me.Close()
				Exit Sub
			End If

			'画面色変更
			Call Me.SetColors()

			'項目初期化
			Call FormCrear()

			'グリッド色設定
			Call SetGrdColor()

			'ボタンイメージ設定
			Call SetButtonImage()

			'画面を再描画
			Call Me.Refresh()

			lblOperation.Text = pstrDspOperation & "簿価時価法"
		Catch ex As Exception
			Call ShowExErrorMsg(ex)
			mblnIsLoadError = True
		End Try
	End Sub

	''' <summary>
	''' Loads the screen in a fixed order: unit digits and labels, both combos (SetRenkeiKingakuData
	''' reads their selections), editors and limits, the tax factor, row titles, then either the
	''' saved set or a fresh computation. A step returning False sets mblnIsLoadError and closes the
	''' form. The Finally clears blnChangedValue, so whatever loading changed leaves no pending
	''' edit.
	''' </summary>
	Private Sub frmJigHoshou03_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
		Dim decHojinzei As Decimal = 0
		Dim dtStateData As dstComDataUpdate.TDBUNSEKISTATEDataTable
		Dim strReCalcKbnCd As String = String.Empty

		Try

			' Keeps the grid and numeric handlers inert until the end of the Try block.
			mblnInitialize = True

			'桁数取得
			mintKeta = Common.GetKingakuKetaSu(fpParams.strKinGakuTaniCd)

			'単位ラベル表示
			lblKingakuTani.Text = Common.GetKinGakuTaniLbl(fpParams.strKinGakuTaniCd)

			'単位ラベル表示
			lblKingakuTani2.Text = Common.GetKinGakuTani(fpParams.strKinGakuTaniCd)

			'MergeRow設定
			grdBokaJika2.DrawMode = C1.Win.C1FlexGrid.DrawModeEnum.OwnerDraw

			'年数コンボボックス設定
			If Not CreateComboNensu() Then
				' A Nothing result from the master lookup ends the load here; an empty master
				' throws instead and reaches the Catch below, which also closes the form.
				mblnIsLoadError = True
				Me.Close()
				Exit Sub
			End If

			'使用値コンボボックス設定
			If Not CreateComboUseValue() Then
				mblnIsLoadError = True
				Me.Close()
				Exit Sub
			End If

			'編集部品設定
			grdBokaJika1.Cols(GridClmnBkJk.Jika).Editor = numEditJika
			' The Jika and HyokaWari columns of both grids edit through numEditJika and
			' numEditWari; grdBokaJika_BeforeDoubleClick casts grid.Editor to GcNumber and relies
			' on these assignments.
			grdBokaJika1.Cols(GridClmnBkJk.HyokaWari).Editor = numEditWari
			grdBokaJika2.Cols(GridClmnBkJk.Jika).Editor = numEditJika
			grdBokaJika2.Cols(GridClmnBkJk.HyokaWari).Editor = numEditWari

			'金額最大・最小値設定
			numEditJika.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
			numFukumiSon.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
			numFukumiSoneki.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
			numHituyouHoshoGaku.MaxValue = Common.GetNumMaxValue(fpParams.strKinGakuTaniCd)
			numEditJika.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
			numFukumiSon.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
			numFukumiSoneki.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)
			numHituyouHoshoGaku.MinValue = Common.GetNumMinValue(fpParams.strKinGakuTaniCd)

			'合計行は編集不可
			grdBokaJika1.Rows(GridRowSisan.RyudoSisanGokei).AllowEditing = False
			' The key, double-click and start-edit handlers skip these sum rows as well.
			grdBokaJika1.Rows(GridRowSisan.KoteiSisanGokei).AllowEditing = False
			grdBokaJika1.Rows(GridRowSisan.SisanGokei).AllowEditing = False
			grdBokaJika2.Rows(GridRowFusai.RyudoFusaiGokei).AllowEditing = False
			grdBokaJika2.Rows(GridRowFusai.FusaiGokei).AllowEditing = False
			grdBokaJika2.Rows(GridRowFusai.JunSisanGokei).AllowEditing = False

			'入力差分編集不可
			grdInputSabun.Cols(GridClmnBkJk.Boka).AllowEditing = False
			' The difference row starts at 0; CalcHoshogaku or GetJigBkjkData fills it later.
			grdInputSabun.Cols(GridClmnBkJk.Jika).AllowEditing = False
			grdInputSabun.Cols(GridClmnBkJk.Title)(GridRowInput.InputSabunRow) = "入力差分"
			grdInputSabun.Cols(GridClmnBkJk.Boka)(GridRowInput.InputSabunRow) = 0
			grdInputSabun.Cols(GridClmnBkJk.Jika)(GridRowInput.InputSabunRow) = 0

			' Tax factor 1 / (1 - rate / 100), floored to 2 decimals. With decJikkouZeiRitu = 40:
			' 1 - 0.4 = 0.6, and 1 / 0.6 = 1.666… floors to 1.66. A rate of 100 makes decTemp
			' zero, so the factor stays 0 instead of dividing by zero. CalcHoshogaku repeats this
			' derivation.
			Dim decTemp As Decimal = Decimal.Subtract(1, Decimal.Divide(fpParams.decJikkouZeiRitu, 100))

			If decTemp <> 0 Then
				decHojinzei = Common.AdjustToMaxMin( _
					Common.MathFloor( _
						Decimal.Divide(1, decTemp), 2), 2, 2)
			End If
			numHojinzei.Value = decHojinzei

			' Fills the title column of both grids from the item master; a Nothing result ends the
			' load.
			If Not SetKmkName() Then
				mblnIsLoadError = True
				Me.Close()
				Exit Sub
			End If

			' The state row for this function decides where the figures come from; when there is
			' no row the code acts as if the code were "1" and recomputes from the linked amounts.
			dtStateData = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID)
			If dtStateData.Rows.Count = 0 Then
				strReCalcKbnCd = "1"
			Else
				strReCalcKbnCd = dtStateData(0).ReCalcKbnCd
			End If
			' Code "2" selects the saved set. When any of its four tables is missing or empty,
			' GetJigBkjkData returns False and the screen falls back to a fresh computation.
			If strReCalcKbnCd.Equals("2") Then
				If Not GetJigBkjkData() Then
					'データが取得できなかった場合、初期化
					If Not SetRenkeiKingakuData() Then
						mblnIsLoadError = True
						Me.Close()
						Exit Sub
					End If
				End If
			Else
				If Not SetRenkeiKingakuData() Then
					mblnIsLoadError = True
					Me.Close()
					Exit Sub
				End If
			End If
			' Runs after the data is in place because it compares the controls with
			' mdtRkJigBkJkHedOrg row 0, which both loading paths fill.
			Call Me.Set_ChengedColor_Panel()

			Call setToolTip()

			cboNen.Focus()

			Call Me.Refresh()
			' From here on, edits recalculate and mark the form as changed.
			mblnInitialize = False

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
			mblnIsLoadError = True
			Close()
			Exit Sub
		Finally
			fpParams.blnChangedValue = False
		End Try

	End Sub

	''' <summary>
	''' Paints each grdBokaJika2 cell normally. For row 8, the FusaiGokei position in GridRowFusai,
	''' it adds a 1-pixel black line along the bottom of the cell. Setting Handled stops the grid
	''' from painting the cell again; Shown turns on owner drawing for this grid.
	''' </summary>
	Private Sub flex_OwnerDrawCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.OwnerDrawCellEventArgs) _
	Handles grdBokaJika2.OwnerDrawCell

		e.DrawCell()

		If e.Row = 8 Then
			e.DrawCell()
			Dim p As Pen = New Pen(Color.Black, 1)
			' The line is placed at Bottom minus the pen width so it stays inside the cell: a cell
			' whose Bottom is 40 gets its line at y = 39.
			Dim i As Integer = CInt(e.Bounds.Bottom - p.Width)
			e.Graphics.DrawLine(p, e.Bounds.Left, i, e.Bounds.Right, i)
			p.Dispose()
		End If

		e.Handled = True

	End Sub

	''' <summary>
	''' When there are unsaved changes the user is asked whether to save, and No closes without
	''' saving. Once the prompt is passed, the change flag is cleared and mblnFormClose is set, so
	''' handlers raised during teardown do nothing.
	''' </summary>
	Private Sub frmJigHoshou03_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
		Try
			'データチェック中にエラーの場合
			If mblnIsLoadError Then
				' A failed load leaves nothing worth saving, so the prompt is skipped and the
				' close goes ahead.
				Exit Sub
			End If
			'変更がある場合、自動再計算を行う
			If fpParams.blnChangedValue = True Then
				Dim intRet As Integer
				intRet = MessageBox.Show("内容を保存しますか？", "リスク分析シミュレーション", _
				  MessageBoxButtons.YesNo, _
				  MessageBoxIcon.Question, _
				  MessageBoxDefaultButton.Button1)
				If intRet = DialogResult.Yes Then
					' A failed save keeps the form open. An exception from it is
					' shown by the Catch below, which also keeps the form open.
					If Not SaveData() Then
						e.Cancel = True
						Exit Sub
					End If
				End If
			End If

			fpParams.blnChangedValue = False
			mblnFormClose = True
		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
			e.Cancel = True
		End Try

	End Sub

	''' <summary>
	''' Restores a saved session. The "1" header and detail tables become the baseline fields, while
	''' the "2" tables, held in locals, supply what is displayed. It returns False, leaving the
	''' caller to recompute, when any of the four lookups gives Nothing or no rows; exceptions are
	''' rethrown to Shown.
	''' </summary>
	Private Function GetJigBkjkData() As Boolean
		Dim decSabun, decSabunNo As Decimal
		Dim decJika, decJikaNo As Decimal
		Try
			decSabun = Decimal.Zero
			decSabunNo = Decimal.Zero
			decJika = 0
			decJikaNo = 0

			' The baseline fields are assigned before the "2" tables are checked, so a False
			' return can leave them set; on that path SetRenkeiKingakuData replaces them.
			mdtRkJigBkJkHedOrg = funcSelectJigBokaJikaHed(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "1")
			If mdtRkJigBkJkHedOrg Is Nothing Then
				Return False
			End If

			If mdtRkJigBkJkHedOrg.Rows.Count = 0 Then Return False
			Dim mdtRkJigBkJkHed As dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable = funcSelectJigBokaJikaHed(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
			If mdtRkJigBkJkHed Is Nothing Then
				Return False
			End If

			If mdtRkJigBkJkHed.Rows.Count = 0 Then Return False

			mdtRkJigBkJkMeiOrg = funcSelectJigBokaJikaMei(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "1")
			If mdtRkJigBkJkMeiOrg Is Nothing Then
				Return False
			End If

			If mdtRkJigBkJkMeiOrg.Rows.Count = 0 Then Return False

			Dim mdtRkJigBkJkMei As dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable = funcSelectJigBokaJikaMei(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
			If mdtRkJigBkJkMei Is Nothing Then
				Return False
			End If
			If mdtRkJigBkJkMei.Rows.Count = 0 Then Return False

			' Header amounts are stored in yen and converted to the display unit with
			' ChgTaniKingaku; numHojinzei is a factor and is taken as stored.
			With mdtRkJigBkJkHed(0)
				numFukumiSoneki.Value = Common.ChgTaniKingaku(.FukumiSoneki, fpParams.strKinGakuTaniCd)
				numFukumiSon.Value = Common.ChgTaniKingaku(.HitsuyoHosyoFukumiSon, fpParams.strKinGakuTaniCd)
				numHojinzei.Value = .HoujinKoryoGaku
				numHituyouHoshoGaku.Value = Common.ChgTaniKingaku(.HitsuyoHoshoGaku, fpParams.strKinGakuTaniCd)
				cboNen.SelectedValue = .ShiyouNensuCd
				cboUseValue.SelectedValue = .ShiyouchiCd
			End With

			'データを設定
			For row As Integer = 1 To grdBokaJika1.Rows.Count - 1
				With grdBokaJika1.Rows(row)
					.Item(1) = Common.ChgTaniKingaku(mdtRkJigBkJkMei(row - 1).Boka, fpParams.strKinGakuTaniCd)
					.Item(2) = Common.ChgTaniKingaku(mdtRkJigBkJkMei(row - 1).Jika, fpParams.strKinGakuTaniCd)

					If row <> GridRowSisan.RyudoSisanGokei And _
					 row <> GridRowSisan.KoteiSisanGokei And _
					 row <> GridRowSisan.SisanGokei Then

						.Item(3) = mdtRkJigBkJkMei(row - 1).HyoukaWariai
					Else
						.Item(3) = String.Empty
					End If
				End With
			Next

			' The liability side reads records from index 13 on: grid2 row 1 uses record 13, and
			' row 5 uses record 17.
			For row As Integer = 1 To grdBokaJika2.Rows.Count - 1
				With grdBokaJika2.Rows(row)
					.Item(1) = Common.ChgTaniKingaku(mdtRkJigBkJkMei(row + 13 - 1).Boka, fpParams.strKinGakuTaniCd)
					.Item(2) = Common.ChgTaniKingaku(mdtRkJigBkJkMei(row + 13 - 1).Jika, fpParams.strKinGakuTaniCd)

					If row <> GridRowFusai.RyudoFusaiGokei And _
					 row <> GridRowFusai.FusaiGokei And _
					 row <> GridRowFusai.JunSisanGokei Then

						.Item(3) = mdtRkJigBkJkMei(row + 13 - 1).HyoukaWariai
					Else
						.Item(3) = String.Empty
					End If
				End With
			Next

			' Row 13 is GridRowSisan.SisanGokei. The difference row becomes that total minus
			' JunSisanGokei for each column; for example, 1,000 - 980 = 20.
			decJika = CDec(grdBokaJika1.Cols(GridClmnBkJk.Boka)(13))
			decJikaNo = CDec(grdBokaJika1.Cols(GridClmnBkJk.Jika)(13))
			decSabun = decJika - grdBokaJika2.Cols(GridClmnBkJk.Boka)(GridRowFusai.JunSisanGokei)
			decSabunNo = decJikaNo - grdBokaJika2.Cols(GridClmnBkJk.Jika)(GridRowFusai.JunSisanGokei)


			grdInputSabun.Cols(GridClmnBkJk.Boka)(GridRowInput.InputSabunRow) = decSabun
			grdInputSabun.Cols(GridClmnBkJk.Jika)(GridRowInput.InputSabunRow) = decSabunNo

			' Records the codes these saved figures were built with, for use on the next save.
			mstrSaveSiyouti = cboUseValue.SelectedValue
			mstrSaveSiyouNen = cboNen.SelectedValue
		Catch ex As Exception
			Throw ex
		End Try
		Return True
	End Function
	''' <summary>
	''' Appends one header row, plus one detail row per grid data row, to the given tables,
	''' converting display amounts back to yen with ChgYenTaniKingaku. vstrRenkeiEditKbn tags each
	''' row: "1" for the baseline built in SetRenkeiKingakuData, "2" for what SaveData stores.
	''' YouyakuKmkCd is the grid row for assets and row + 13 for the liability side. GetJigBkjkData
	''' reads records back by position, so it relies on this order. Rows are appended, so callers
	''' pass new empty tables.
	''' </summary>
	Private Sub SetJigBkJkData(ByVal vstrRenkeiEditKbn As String, ByRef vdtJigBkJkHed As dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable, ByRef vdtJigBkJkMei As dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable)

		Try

			With vdtJigBkJkHed

				Dim recJigBkJkHed As dstJigHoshou03.TDJIGYOSHOBKJKHEDRow = .NewTDJIGYOSHOBKJKHEDRow

				With recJigBkJkHed
					.LicenseNo = fpParams.strLicenseNo
					.BunsekiRenban = fpParams.decBunsekiRenban
					.RenkeiEditKbnCd = vstrRenkeiEditKbn
					.ShiyouNensuCd = mstrSaveSiyouNen
					.ShiyouchiCd = mstrSaveSiyouti
					.FukumiSoneki = Common.ChgYenTaniKingaku(numFukumiSoneki.Value, fpParams.strKinGakuTaniCd)
					.HitsuyoHosyoFukumiSon = Common.ChgYenTaniKingaku(numFukumiSon.Value, fpParams.strKinGakuTaniCd)
					.HoujinKoryoGaku = numHojinzei.Value
					.HitsuyoHoshoGaku = Common.ChgYenTaniKingaku(numHituyouHoshoGaku.Value, fpParams.strKinGakuTaniCd)
				End With

				.Rows.Add(recJigBkJkHed)

			End With

			With vdtJigBkJkMei

				Dim recJigBkJkMei As dstJigHoshou03.TDJIGYOSHOBKJKMEIRow

				For row As Integer = 1 To grdBokaJika1.Rows.Count - 1

					recJigBkJkMei = .NewTDJIGYOSHOBKJKMEIRow
					With recJigBkJkMei
						.LicenseNo = fpParams.strLicenseNo
						.BunsekiRenban = fpParams.decBunsekiRenban
						.RenkeiEditKbnCd = vstrRenkeiEditKbn
						.YouyakuKmkCd = row
						.Boka = Common.ChgYenTaniKingaku(grdBokaJika1.Cols(GridClmnBkJk.Boka)(row), fpParams.strKinGakuTaniCd)
						.Jika = Common.ChgYenTaniKingaku(grdBokaJika1.Cols(GridClmnBkJk.Jika)(row), fpParams.strKinGakuTaniCd)
						.HyoukaWariai = grdBokaJika1.Cols(GridClmnBkJk.HyokaWari)(row)
					End With
					.Rows.Add(recJigBkJkMei)

				Next

				For row As Integer = 1 To grdBokaJika2.Rows.Count - 1

					recJigBkJkMei = .NewTDJIGYOSHOBKJKMEIRow
					With recJigBkJkMei
						.LicenseNo = fpParams.strLicenseNo
						.BunsekiRenban = fpParams.decBunsekiRenban
						.RenkeiEditKbnCd = vstrRenkeiEditKbn
						.YouyakuKmkCd = row + 13
						.Boka = Common.ChgYenTaniKingaku(grdBokaJika2.Cols(GridClmnBkJk.Boka)(row), fpParams.strKinGakuTaniCd)
						.Jika = Common.ChgYenTaniKingaku(grdBokaJika2.Cols(GridClmnBkJk.Jika)(row), fpParams.strKinGakuTaniCd)
						.HyoukaWariai = grdBokaJika2.Cols(GridClmnBkJk.HyokaWari)(row)
					End With
					.Rows.Add(recJigBkJkMei)

				Next

			End With


		Catch ex As Exception
			Throw ex
		End Try
	End Sub
#End Region

#Region "コントロール初期状態"
	''' <summary>
	''' コントロールの初期状態
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetColors()

		Try

			' Header labels anywhere in the control tree are colored first, then the section lines
			' and the input panels.
			Call SetLblColor(Me)

			lblLine.BackColor = Common.SetSectionColor01()                 '見出し左側ライン
			lblOperation.ForeColor = Common.SetSectionColor01()            '見出し文字色
			lblJyokenSettei.BackColor = Common.SetSectionColor01()
			lblHituyouHoshoGaku.BackColor = Common.SetSectionColor02()     '必要保障額

			pnlJyokenSettei.BackColor = Common.SetInpAreaBackColor()       '条件設定パネル背景色
			pnlFukumiSoneki.BackColor = Common.SetInpAreaBackColor()       '含み損益背景色
			pnlFukumiSon.BackColor = Common.SetInpAreaBackColor()          '必要保障額含み損背景色
			pnlHojinzei.BackColor = Common.SetInpAreaBackColor()           '法人税考慮背景色
			pnlHituyouHoshoGaku.BackColor = Common.SetInpAreaBackColor()   '必要保障額背景色

		Catch ex As Exception
			Throw ex
		End Try

	End Sub

	''' <summary>
	''' コントロールの初期状態
	''' </summary>
	''' <param name="top"></param>
	''' <remarks></remarks>
	Private Sub SetLblColor(ByVal top As Control)

		' Recurses into containers. Leaf controls whose name starts with "Tlbl" get the label
		' colors; a control with children is not colored itself, even when its name matches.
		For Each con As Control In top.Controls

			If con.HasChildren Then
				SetLblColor(con)
			Else

				If con.Name.StartsWith("Tlbl") Then        '見出しの場合
					con.BackColor = Common.SetLabelBackColor()
					con.ForeColor = Common.SetLabelForeColor()
				End If

			End If

		Next

	End Sub

	''' <summary>
	''' グリッドの色設定
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetGrdColor()
		' Colors the fixed areas, the title column by row kind, the read-only Boka cells, and the
		' sum rows from Boka through HyokaWari, for both balance grids and the difference grid.
		Dim rng As C1.Win.C1FlexGrid.CellRange
		Dim row1, row2 As Integer
		Try

			'固定行・列の色
			grdBokaJika1.Styles.Fixed.BackColor = Common.SetLabelBackColor()
			grdBokaJika1.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
			grdBokaJika2.Styles.Fixed.BackColor = Common.SetLabelBackColor()
			grdBokaJika2.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
			grdInputSabun.Styles.Fixed.BackColor = Common.SetLabelBackColor()
			grdInputSabun.Styles.Fixed.ForeColor = Common.SetLabelForeColor()

			'資産側
			grdBokaJika1.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
			For row1 = GridRowSisan.RyudoYokin To GridRowSisan.SisanGokei
				Common.SetGridColorStyle(grdBokaJika1, row1, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadNormal)
			Next
			' Sum-row titles are restyled after the loop, replacing the normal style the loop gave
			' them.
			Common.SetGridColorStyle(grdBokaJika1, GridRowSisan.RyudoSisanGokei, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadPointUpNormal)
			Common.SetGridColorStyle(grdBokaJika1, GridRowSisan.KoteiSisanGokei, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadPointUpNormal)
			Common.SetGridColorStyle(grdBokaJika1, GridRowSisan.SisanGokei, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadPointUpNormal)

			' Boka cells get the display-item color in blocks that skip the sum rows; those rows
			' get the point-up color instead.
			rng = grdBokaJika1.GetCellRange(GridRowSisan.RyudoYokin, GridClmnBkJk.Boka, GridRowSisan.SonotaRyudoSisan, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetDispItemBackColor()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.RyudoSisanGokei, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.YukeiKoteiSisan, GridClmnBkJk.Boka, GridRowSisan.TousiTou, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetDispItemBackColor()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.KoteiSisanGokei, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.KurinobeSisan, GridClmnBkJk.Boka, GridRowSisan.KurinobeSisan, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetDispItemBackColor()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.SisanGokei, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.RyudoSisanGokei, GridClmnBkJk.Jika, GridRowSisan.RyudoSisanGokei, GridClmnBkJk.HyokaWari)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.KoteiSisanGokei, GridClmnBkJk.Jika, GridRowSisan.KoteiSisanGokei, GridClmnBkJk.HyokaWari)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika1.GetCellRange(GridRowSisan.SisanGokei, GridClmnBkJk.Jika, GridRowSisan.SisanGokei, GridClmnBkJk.HyokaWari)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()

			'負債・純資産側
			grdBokaJika2.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
			For row2 = GridRowFusai.SiharaiTegata To GridRowFusai.JunSisanGokei
				Common.SetGridColorStyle(grdBokaJika2, row2, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadNormal)
			Next
			Common.SetGridColorStyle(grdBokaJika2, GridRowFusai.RyudoFusaiGokei, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadPointUpNormal)
			Common.SetGridColorStyle(grdBokaJika2, GridRowFusai.FusaiGokei, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadPointUpNormal)
			Common.SetGridColorStyle(grdBokaJika2, GridRowFusai.JunSisanGokei, GridClmnBkJk.Title, Common.penmSetGridStyle.RowHeadPointUpNormal)

			rng = grdBokaJika2.GetCellRange(GridRowFusai.SiharaiTegata, GridClmnBkJk.Boka, GridRowFusai.SonotaRyudoFusai, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetDispItemBackColor()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.RyudoFusaiGokei, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.KoteiFusai, GridClmnBkJk.Boka, GridRowFusai.HikiateKin, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetDispItemBackColor()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.FusaiGokei, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.SihonKin, GridClmnBkJk.Boka, GridRowFusai.KansanSagaku, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetDispItemBackColor()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.JunSisanGokei, GridClmnBkJk.Boka)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.RyudoFusaiGokei, GridClmnBkJk.Jika, GridRowFusai.RyudoFusaiGokei, GridClmnBkJk.HyokaWari)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.FusaiGokei, GridClmnBkJk.Jika, GridRowFusai.FusaiGokei, GridClmnBkJk.HyokaWari)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()
			rng = grdBokaJika2.GetCellRange(GridRowFusai.JunSisanGokei, GridClmnBkJk.Jika, GridRowFusai.JunSisanGokei, GridClmnBkJk.HyokaWari)
			rng.StyleNew.BackColor = Common.SetGridColorPointUp()

			'入力差分
			grdInputSabun.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Custom
			' Both value cells of the difference row are gray, matching the read-only setting
			' given to them in Shown.
			rng = grdInputSabun.GetCellRange(GridRowInput.InputSabunRow, GridClmnBkJk.Boka, GridRowInput.InputSabunRow, GridClmnBkJk.Jika)
			rng.StyleNew.BackColor = Color.LightGray

		Catch ex As Exception
			Throw ex
		End Try

	End Sub
#End Region

#Region "画面クリア"
	''' <summary>
	''' Resets the header amounts and the default combo codes. At Load the combos have no data
	''' source yet; CreateComboNensu and CreateComboUseValue set the same defaults again after
	''' binding.
	''' </summary>
	Private Sub FormCrear()

		Try
			numFukumiSoneki.Value = 0             '含み損益
			numFukumiSon.Value = 0                '必要保障額含み損
			numHituyouHoshoGaku.Value = 0         '必要保障額
			numHojinzei.Value = 0                 '法人税考慮
			cboNen.SelectedValue = "5"            '使用年数
			cboUseValue.SelectedValue = "2"       '使用値

		Catch ex As Exception
			Throw ex
		End Try

	End Sub
#End Region

#Region "コントロールデータ設定"

	''' <summary>
	''' 使用年数コンボボックス生成
	''' </summary>
	''' <remarks>
	''' 年数コンボボックスを作成します。
	''' </remarks>
	Private Function CreateComboNensu() As Boolean

		Try

			'年数コンボボックス用データセット作成
			Dim dtNensu As New dstJigHoshou03.TDSIYOUNENSUDataTable
			' The lookup result replaces the table created above. A Nothing result sets
			' mblnIsLoadError and returns False; an empty table throws, and the Catch rethrows it
			' to Shown.
			dtNensu = basJigHoshou03.funcSelectSiyouNensu

			If dtNensu Is Nothing Then
				mblnIsLoadError = True
				Return False
			End If

			If dtNensu.Rows.Count = 0 Then
				'年数セットデータが存在しない場合、エラーをスロー
				Throw New Exception("使用年数マスタが存在しません。")
			End If

			'コンボボックスに使用年数の名称を設定
			Me.cboNen.DataSource = dtNensu

			'非表示カラム設定
			Me.cboNen.ListColumns(0).Visible = False

			'リスト幅、テキスト項目、値項目設定
			Me.cboNen.ListColumns(1).Width = Me.cboNen.Width
			' Column 0 holds the hidden code used as SelectedValue and column 1 the visible name,
			' which is why codes such as "5" can be assigned to SelectedValue.
			Me.cboNen.TextSubItemIndex = 1
			Me.cboNen.ValueSubItemIndex = 0

			'初期表示設定
			Me.cboNen.SelectedValue = "5"

			Return True

		Catch ex As Exception
			Throw ex
		End Try

	End Function

	''' <summary>
	''' 使用値コンボボックス生成
	''' </summary>
	''' <remarks>
	''' 使用値コンボボックスを作成します。
	''' </remarks>
	Private Function CreateComboUseValue() As Boolean

		Try

			'使用値コンボボックス用データセット作成
			Dim dtUseValue As New dstJigHoshou03.TDSIYOUTIDataTable
			' The same rules as the year combo apply: Nothing returns False, and an empty master
			' throws.
			dtUseValue = basJigHoshou03.funcSelectSiyouti

			If dtUseValue Is Nothing Then
				mblnIsLoadError = True
				Return False
			End If

			If dtUseValue.Rows.Count = 0 Then
				'使用値データが存在しない場合、エラーをスロー
				Throw New Exception("使用値マスタが存在しません。")
			End If

			'コンボボックスに使用値の名称を設定
			Me.cboUseValue.DataSource = dtUseValue

			'非表示カラム設定
			Me.cboUseValue.ListColumns(0).Visible = False

			'リスト幅、テキスト項目、値項目設定
			Me.cboUseValue.ListColumns(1).Width = Me.cboUseValue.Width
			Me.cboUseValue.TextSubItemIndex = 1
			Me.cboUseValue.ValueSubItemIndex = 0

			'初期表示設定
			Me.cboUseValue.SelectedValue = "2"

			Return True

		Catch ex As Exception
			Throw ex
		End Try

	End Function


	''' <summary>
	''' 要約科目名称取得（削除予定)
	''' </summary>
	''' <returns></returns>
	''' <remarks>
	''' </remarks>
	Private Function SetKmkName() As Boolean

		Try

			'簿価時価もあるどうか
			Dim dtlYoyakuKmk As dstJigHoshou03.TDYOUYAKUKMKDataTable
			dtlYoyakuKmk = New dstJigHoshou03.TDYOUYAKUKMKDataTable
			' Titles are taken by position. Record row1 - 1 names grid1 row row1, and record 13 +
			' row1 - 1 names grid2 row row1. The master must therefore return at least as many
			' rows as both grids have data rows, in that order; fewer raise an index error that
			' reaches Shown.
			dtlYoyakuKmk = basJigHoshou03.funcSelectYoyakuKmk(fpParams.strLicenseNo, fpParams.decBunsekiRenban)
			If dtlYoyakuKmk Is Nothing Then
				mblnIsLoadError = True
				Return False
			End If

			If dtlYoyakuKmk.Rows.Count = 0 Then
				Throw New Exception("要約科目マスタが存在しません。")
			End If

			With grdBokaJika1.Cols(GridClmnBkJk.Title)

				For row1 As Integer = 1 To grdBokaJika1.Rows.Count - 1
					.Item(row1) = dtlYoyakuKmk(row1 - 1).ObjNml
				Next
			End With

			With grdBokaJika2.Cols(GridClmnBkJk.Title)

				For row1 As Integer = 1 To grdBokaJika2.Rows.Count - 1
					.Item(row1) = dtlYoyakuKmk(13 + row1 - 1).ObjNml
				Next
			End With

			Return True

		Catch ex As Exception
			Throw ex
		End Try

	End Function

	''' <summary>
	'''   連携した金額データ設定
	''' </summary>
	''' <remarks></remarks>
	Private Function SetRenkeiKingakuData() As Boolean
		' Rebuilds the screen from the linked amounts for the selected year and use-value codes.
		' Percentages are reset to 100, detail Boka and Jika are filled, sums and header values
		' are recomputed, and a fresh "1" baseline is built from the result. Returns False when
		' CalcKmkKmk fails or the table is Nothing; callers then close the form.
		Dim dtRenkeiKingaku As dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable
		Dim row As Integer

		Try

			' Must run first, because the Jika formula below reads each row's HyokaWari cell.
			Call Me.SetInitHyokaWari()

			dtRenkeiKingaku = New dstCalcKmkKingaku.TDCALCKMKKINGAKUDataTable

			' Rows are read from dtRenkeiKingaku after this call by position; column 1 is the
			' amount used.
			If Not CalcKmkKingaku.CalcKmkKmk("1", cboNen.SelectedValue, cboUseValue.SelectedValue _
			 , fpParams.strLicenseNo, fpParams.decBunsekiRenban, fpParams.strKinGakuTaniCd, dtRenkeiKingaku, False) Then
				Return False
			End If

			If dtRenkeiKingaku Is Nothing Then
				Return False
			End If

			For row = 1 To grdBokaJika1.Rows.Count - 1

				Dim dataRow As DataRow = dtRenkeiKingaku.Rows(row - 1)

				If row <> GridRowSisan.RyudoSisanGokei And _
				 row <> GridRowSisan.KoteiSisanGokei And _
				 row <> GridRowSisan.SisanGokei Then

					' Boka is the yen amount converted to the display unit. Jika multiplies the
					' yen amount by the percentage, floors to whole yen, and only then converts:
					' 1,234,567 × 80 / 100 = 987,653.6, which floors to 987,653 before conversion.
					grdBokaJika1.Cols(GridClmnBkJk.Boka)(row) = Common.ChgTaniKingaku(CDec(dataRow(1)), fpParams.strKinGakuTaniCd)
					grdBokaJika1.Cols(GridClmnBkJk.Jika)(row) = Common.AdjustToMaxMin(Common.ChgTaniKingaku( _
								 Common.MathFloor(CDec(dataRow(1) * grdBokaJika1.Cols(GridClmnBkJk.HyokaWari)(row) / 100), 0), fpParams.strKinGakuTaniCd), mintKeta, 0)

				End If

				dataRow = Nothing
			Next

			For row = 1 To grdBokaJika2.Rows.Count - 1

				' Liability records start at index 13, so grid2 row r reads record r + 12.
				Dim dataRow As DataRow = dtRenkeiKingaku.Rows(row + 13 - 1)

				If row <> GridRowFusai.RyudoFusaiGokei And _
				 row <> GridRowFusai.FusaiGokei And _
				 row <> GridRowFusai.JunSisanGokei Then
					grdBokaJika2.Cols(GridClmnBkJk.Boka)(row) = Common.ChgTaniKingaku(CDec(dataRow(1)), fpParams.strKinGakuTaniCd)
					grdBokaJika2.Cols(GridClmnBkJk.Jika)(row) = Common.AdjustToMaxMin( _
							   Common.ChgTaniKingaku(Common.MathFloor( _
								CDec(dataRow(1) * grdBokaJika2.Cols(GridClmnBkJk.HyokaWari)(row) / 100), 0), _
								fpParams.strKinGakuTaniCd), mintKeta, 0)
				End If
				dataRow = Nothing
			Next

			' Sums and the balancing SonotaKabuSihon must be in place before CalcHoshogaku, which
			' reads the totals.
			Call SetSumKmk()

			Call CalcHoshogaku()

			mstrSaveSiyouti = cboUseValue.SelectedValue
			mstrSaveSiyouNen = cboNen.SelectedValue

			' The baseline is rebuilt from what is now on screen, so Set_ChengedColor_Panel and
			' SaveData afterwards compare against these new figures rather than anything stored
			' earlier.
			mdtRkJigBkJkHedOrg = New dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable
			mdtRkJigBkJkMeiOrg = New dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable
			Call SetJigBkJkData("1", mdtRkJigBkJkHedOrg, mdtRkJigBkJkMeiOrg)

			Return True

		Catch ex As Exception
			Throw ex
		End Try
	End Function
	''' <summary>
	'''   必要保障額再計算
	''' </summary>
	''' <remarks></remarks>
	Private Sub CalcHoshogaku()
		' Derives the difference row and header amounts from the grid totals. Boka1/Jika1 come
		' from SisanGokei, 2 from FusaiGokei, and 3 from SihonKin + SonotaKabuSihon +
		' KansanSagaku; numFukumiSoneki = (Jika1 + Jika2 + Jika3) - (Boka1 + Boka2 + Boka3).
		' Example: Boka 1,000/600/400 and Jika 900/600/400 give 1,900 - 2,000 = -100, so
		' numFukumiSon is 100; at a 40% rate the factor is 1.66 and numHituyouHoshoGaku is 166.
		Dim decBoka1, decBoka2, decBoka3, decTemp As Decimal
		Dim decJika1, decJika2, decJika3, decHituyouHoshogaku, decHituyouHoshoFukumiso, decHojinzei As Decimal
		Try

			decBoka1 = 0
			decBoka2 = 0
			decBoka3 = 0
			decJika1 = 0
			decJika2 = 0
			decJika3 = 0
			decHituyouHoshogaku = 0
			decHituyouHoshoFukumiso = 0
			decHojinzei = 0

			decBoka1 = grdBokaJika1.Cols(GridClmnBkJk.Boka)(GridRowSisan.SisanGokei)
			decBoka2 = grdBokaJika2.Cols(GridClmnBkJk.Boka)(GridRowFusai.FusaiGokei)
			decBoka3 = Common.AdjustToMaxMin(grdBokaJika2.Cols(GridClmnBkJk.Boka)(GridRowFusai.SihonKin) + _
					   grdBokaJika2.Cols(GridClmnBkJk.Boka)(GridRowFusai.SonotaKabuSihon) + _
					   grdBokaJika2.Cols(GridClmnBkJk.Boka)(GridRowFusai.KansanSagaku), mintKeta, 0)
			decJika1 = grdBokaJika1.Cols(GridClmnBkJk.Jika)(GridRowSisan.SisanGokei)
			decJika2 = grdBokaJika2.Cols(GridClmnBkJk.Jika)(GridRowFusai.FusaiGokei)
			decJika3 = Common.AdjustToMaxMin(grdBokaJika2.Cols(GridClmnBkJk.Jika)(GridRowFusai.SihonKin) + _
					   grdBokaJika2.Cols(GridClmnBkJk.Jika)(GridRowFusai.SonotaKabuSihon) + _
					   grdBokaJika2.Cols(GridClmnBkJk.Jika)(GridRowFusai.KansanSagaku), mintKeta, 0)

			' SetSumKmk balances both sides, so these read 0 after it unless AdjustToMaxMin alters
			' an intermediate sum; Jika edits summed by CalcSumRow can open a gap.
			decHituyouHoshogaku = decBoka1 - grdBokaJika2.Cols(GridClmnBkJk.Boka)(GridRowFusai.JunSisanGokei)
			decHituyouHoshoFukumiso = decJika1 - grdBokaJika2.Cols(GridClmnBkJk.Jika)(GridRowFusai.JunSisanGokei)

			grdInputSabun.Cols(GridClmnBkJk.Boka)(GridRowInput.InputSabunRow) = decHituyouHoshogaku
			grdInputSabun.Cols(GridClmnBkJk.Jika)(GridRowInput.InputSabunRow) = decHituyouHoshoFukumiso

			numFukumiSoneki.Value = Common.AdjustToMaxMin(((decJika1 + decJika2 + decJika3) - (decBoka1 + decBoka2 + decBoka3)), mintKeta, 0)

			' A negative value is carried over as a positive amount; zero or a positive value
			' gives 0.
			If numFukumiSoneki.Value < 0 Then
				numFukumiSon.Value = numFukumiSoneki.Value * -1
			Else
				numFukumiSon.Value = 0
			End If
			decTemp = Decimal.Subtract(1, Decimal.Divide(fpParams.decJikkouZeiRitu, 100))

			If decTemp <> 0 Then
				decHojinzei = Common.AdjustToMaxMin( _
					Common.MathFloor( _
						Decimal.Divide(1, decTemp), 2), 2, 2)
			End If
			numHojinzei.Value = decHojinzei

			' Where the controls raise ValueChanged for the assignments above outside
			' initialization, their handlers recompute numFukumiSon and numHituyouHoshoGaku
			' (flooring to 0 decimals) and set blnChangedValue. This line runs last, so its result
			' is the one left in place.
			numHituyouHoshoGaku.Value = Common.AdjustToMaxMin(Common.MathFloor(numFukumiSon.Value * numHojinzei.Value, 2), mintKeta, 0)

		Catch ex As Exception
			Throw ex
		End Try
	End Sub
	''' <summary>
	''' 数値編集部品の色制御
	''' </summary>
	''' <remarks></remarks>
	Private Sub Set_ChengedColor_Panel()
		' Marks values that differ from the baseline: header controls through Set_ChengedColor,
		' and grid Jika and HyokaWari cells through the Change style. Matching grid cells are left
		' as they are, and sum rows are not compared. Requires a row 0 in mdtRkJigBkJkHedOrg and
		' enough records in MeiOrg for both grids.
		Dim row As Integer
		Try

			Call Me.Set_ChengedColor(numFukumiSoneki.Value, Common.ChgTaniKingaku(mdtRkJigBkJkHedOrg(0).FukumiSoneki, fpParams.strKinGakuTaniCd), numFukumiSoneki)
			Call Me.Set_ChengedColor(numFukumiSon.Value, Common.ChgTaniKingaku(mdtRkJigBkJkHedOrg(0).HitsuyoHosyoFukumiSon, fpParams.strKinGakuTaniCd), numFukumiSon)
			' Both sides are floored to 2 decimals so the factor is compared at the same
			' precision.
			Call Me.Set_ChengedColor(Common.MathFloor(numHojinzei.Value, 2), Common.MathFloor(mdtRkJigBkJkHedOrg(0).HoujinKoryoGaku, 2), numHojinzei)
			Call Me.Set_ChengedColor(numHituyouHoshoGaku.Value, Common.ChgTaniKingaku(mdtRkJigBkJkHedOrg(0).HitsuyoHoshoGaku, fpParams.strKinGakuTaniCd), numHituyouHoshoGaku)

			With grdBokaJika1
				For row = 1 To .Rows.Count - 1
					If row <> GridRowSisan.RyudoSisanGokei And _
					   row <> GridRowSisan.KoteiSisanGokei And _
					   row <> GridRowSisan.SisanGokei Then

						' The baseline Jika is in yen and is converted to the display unit before
						' the text comparison.
						If Me.CompareGridValue(.Cols(GridClmnBkJk.Jika)(row), Common.ChgTaniKingaku(mdtRkJigBkJkMeiOrg(row - 1).Jika, fpParams.strKinGakuTaniCd)) Then
							Common.SetGridColorStyle(grdBokaJika1, row, CInt(GridClmnBkJk.Jika), Common.penmSetGridStyle.Change)
						End If

						If Me.CompareGridValue(.Cols(GridClmnBkJk.HyokaWari)(row), mdtRkJigBkJkMeiOrg(row - 1).HyoukaWariai) Then
							Common.SetGridColorStyle(grdBokaJika1, row, CInt(GridClmnBkJk.HyokaWari), Common.penmSetGridStyle.Change)
						End If
					End If
				Next
			End With
			With grdBokaJika2
				For row = 1 To .Rows.Count - 1
					If row <> GridRowFusai.RyudoFusaiGokei And _
					   row <> GridRowFusai.FusaiGokei And _
					   row <> GridRowFusai.JunSisanGokei Then
						If Me.CompareGridValue(.Cols(GridClmnBkJk.Jika)(row), Common.ChgTaniKingaku(mdtRkJigBkJkMeiOrg(row + 13 - 1).Jika, fpParams.strKinGakuTaniCd)) Then

							Common.SetGridColorStyle(grdBokaJika2, row, CInt(GridClmnBkJk.Jika), Common.penmSetGridStyle.Change)
						End If
						If Me.CompareGridValue(.Cols(GridClmnBkJk.HyokaWari)(row), mdtRkJigBkJkMeiOrg(row + 13 - 1).HyoukaWariai) Then

							Common.SetGridColorStyle(grdBokaJika2, row, CInt(GridClmnBkJk.HyokaWari), Common.penmSetGridStyle.Change)
						End If
					End If
				Next
			End With

		Catch ex As Exception
			Throw ex
		End Try
	End Sub
	''' <summary>
	''' Compares the two values as text, treating Nothing and DBNull alike as an empty string. It
	''' paints the control with the changed color when they differ and white when they match.
	''' Because the comparison is textual, decimals equal in value but with different scales, such
	''' as 100 and 100.00, count as different.
	''' </summary>
	Private Sub Set_ChengedColor(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object, ByRef rctlControl As System.Windows.Forms.Control)
		Dim strValue1 As String = String.Empty
		Dim strValue2 As String = String.Empty

		If vobjValue1 Is Nothing Or vobjValue1 Is DBNull.Value Then
		Else
			strValue1 = vobjValue1.ToString
		End If

		If vobjValue2 Is Nothing Or vobjValue2 Is DBNull.Value Then
		Else
			strValue2 = vobjValue2.ToString
		End If

		If Not strValue1.Equals(strValue2) Then
			rctlControl.BackColor = Common.SetChangedBackColor

		Else
			rctlControl.BackColor = System.Drawing.Color.White
		End If

	End Sub
	''' <summary>
	''' Performs the same text comparison as Set_ChengedColor but returns True on a difference and
	''' leaves styling to the caller. For example, an empty cell against DBNull gives two empty
	''' strings and returns False.
	''' </summary>
	Private Function CompareGridValue(ByVal vobjValue1 As Object, ByVal vobjValue2 As Object) As Boolean
		Dim strValue1 As String = String.Empty
		Dim strValue2 As String = String.Empty
		If vobjValue1 Is Nothing Or vobjValue1 Is DBNull.Value Then
		Else
			strValue1 = vobjValue1.ToString
		End If

		If vobjValue2 Is Nothing Or vobjValue2 Is DBNull.Value Then
		Else
			strValue2 = vobjValue2.ToString
		End If

		If Not strValue1.Equals(strValue2) Then
			Return True
		End If

		Return False
	End Function
#End Region

#Region "入力規則処理"
	''' <summary>
	'''   エンターキー押下時に次のコントロールにフォーカスを移す
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub frmJigHoshou03_KeyDown(ByVal sender As System.Object _
										, ByVal e As System.Windows.Forms.KeyEventArgs) _
							 Handles Me.KeyDown
		' Enter moves focus to the next control through Common.nextFocusByEnter; errors are shown
		' rather than thrown.
		Try

			Common.nextFocusByEnter(Me, e)

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub

	''' <summary>
	'''   readonly行設定
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub grdBokaJika_BeforeDoubleClick(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) _
			  Handles grdBokaJika1.BeforeDoubleClick, grdBokaJika2.BeforeDoubleClick

		' A double-click on an editable cell starts editing with the whole number selected. Cells
		' in the Title and Boka columns, and in sum rows, keep the grid's default behavior. Cancel
		' stops that default before editing is started in code.
		Try

			Dim grid As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

			Select Case grid.Name
				Case grdBokaJika1.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowSisan.RyudoSisanGokei Or _
								 grid.Row = GridRowSisan.KoteiSisanGokei Or _
								 grid.Row = GridRowSisan.SisanGokei Then

						Exit Sub
					End If

				Case grdBokaJika2.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowFusai.RyudoFusaiGokei Or _
								 grid.Row = GridRowFusai.FusaiGokei Or _
								 grid.Row = GridRowFusai.JunSisanGokei Then
						Exit Sub
					End If

			End Select

			e.Cancel = True

			grid.StartEditing()
			' grid.Editor is the GcNumber assigned to the column in Shown; the cast holds for the
			' Jika and HyokaWari columns.
			Dim ctlNum As GrapeCity.Win.Editors.GcNumber = CType(grid.Editor, GrapeCity.Win.Editors.GcNumber)
			ctlNum.SelectAll()

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub

	''' <summary>
	''' Runs on both AfterEdit and CellChanged. A new Jika value refreshes the grid's sums. A new
	''' percentage first sets Jika = floor(Boka × percent / 100), e.g. Boka 250 at 90% gives 225,
	''' and then refreshes the sums. Any change outside initialization or closing marks the form
	''' changed, including changes in other columns.
	''' </summary>
	Private Sub grdBokaJika_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
			  Handles grdBokaJika1.AfterEdit, grdBokaJika1.CellChanged, grdBokaJika2.AfterEdit, grdBokaJika2.CellChanged

		Try

			If mblnInitialize Or mblnFormClose Then Exit Sub

			Dim vgrdFlex As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
			If e.Col = GridClmnBkJk.Jika Then
				CalcSumRow(vgrdFlex.Name)

			ElseIf e.Col = GridClmnBkJk.HyokaWari Then
				Dim decJika As Decimal = Decimal.Zero
				' Works on the displayed Boka, whereas SetRenkeiKingakuData multiplies the yen
				' amount before converting, so the two can differ by rounding.
				decJika = Common.AdjustToMaxMin(Common.MathFloor(CDec(vgrdFlex.Cols(GridClmnBkJk.Boka)(e.Row) * vgrdFlex.Cols(GridClmnBkJk.HyokaWari)(e.Row) / 100), 0), mintKeta, 0)
				vgrdFlex.Cols(GridClmnBkJk.Jika)(e.Row) = decJika

				CalcSumRow(vgrdFlex.Name)

			End If
			fpParams.blnChangedValue = True
		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	''' <summary>
	''' Delete writes 0 into every cell of the current selection and marks the form changed;
	''' Backspace opens the editor. Both keys are ignored when the cursor cell is in the Title or
	''' Boka column or in a sum row.
	''' </summary>
	Private Sub grdBokaJika_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
			  Handles grdBokaJika1.KeyDown, grdBokaJika2.KeyDown

		Try

			Dim grid As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
			Dim myCellRange As C1.Win.C1FlexGrid.CellRange
			Select Case grid.Name
				Case grdBokaJika1.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowSisan.RyudoSisanGokei Or _
								 grid.Row = GridRowSisan.KoteiSisanGokei Or _
								 grid.Row = GridRowSisan.SisanGokei Then
						Exit Sub
					End If

				Case grdBokaJika2.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowFusai.RyudoFusaiGokei Or _
								 grid.Row = GridRowFusai.FusaiGokei Or _
								 grid.Row = GridRowFusai.JunSisanGokei Then
						Exit Sub
					End If
			End Select

			If e.KeyCode = Keys.Delete Then
				myCellRange = grid.GetCellRange(grid.Selection.r1, grid.Selection.c1, grid.Selection.r2, grid.Selection.c2)
				grid.SetData(myCellRange, 0, False)
				fpParams.blnChangedValue = True
			ElseIf e.KeyCode = Keys.Back Then
				grid.StartEditing()
			End If

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	''' <summary>
	''' On editable cells, Enter moves the cursor one row down and is consumed, so the grid does
	''' nothing else with it; on the last row the cursor stays put.
	''' </summary>
	Private Sub grdBokaJika_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
			  Handles grdBokaJika1.KeyPress, grdBokaJika2.KeyPress

		Try

			Dim grid As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

			Select Case grid.Name
				Case grdBokaJika1.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowSisan.RyudoSisanGokei Or _
								 grid.Row = GridRowSisan.KoteiSisanGokei Or _
								 grid.Row = GridRowSisan.SisanGokei Then
						Exit Sub
					End If

				Case grdBokaJika2.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowFusai.RyudoFusaiGokei Or _
								 grid.Row = GridRowFusai.FusaiGokei Or _
								 grid.Row = GridRowFusai.JunSisanGokei Then
						Exit Sub
					End If
			End Select

			If e.KeyChar = ControlChars.Cr Then

				e.Handled = True

				If grid.Row < grid.Rows.Count - 1 Then
					grid.Row += 1
				End If
			End If

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub

	''' <summary>
	''' Loads the cell's value into numEditJika or numEditWari before editing begins. Empty cells
	''' are skipped because CDec would fail on an empty string.
	''' </summary>
	Private Sub grdBokaJika_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
		  Handles grdBokaJika1.StartEdit, grdBokaJika2.StartEdit

		Dim grid As C1.Win.C1FlexGrid.C1FlexGrid
		Try

			grid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

			Select Case grid.Name
				Case grdBokaJika1.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowSisan.RyudoSisanGokei Or _
								 grid.Row = GridRowSisan.KoteiSisanGokei Or _
								 grid.Row = GridRowSisan.SisanGokei Then

						Exit Sub
					End If

				Case grdBokaJika2.Name

					If grid.Col <= GridClmnBkJk.Boka Or _
								 grid.Row = GridRowFusai.RyudoFusaiGokei Or _
								 grid.Row = GridRowFusai.FusaiGokei Or _
								 grid.Row = GridRowFusai.JunSisanGokei Then
						Exit Sub
					End If
			End Select

			If e.Col = GridClmnBkJk.Jika Then
				If GetGridValStr(grid, e.Row, e.Col).Equals(String.Empty) Then
					Exit Sub
				End If

				numEditJika.Value = CDec(grid(e.Row, e.Col))
			ElseIf e.Col = GridClmnBkJk.HyokaWari Then
				If GetGridValStr(grid, e.Row, e.Col).Equals(String.Empty) Then
					Exit Sub
				End If

				numEditWari.Value = CDec(grid(e.Row, e.Col))

			End If

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	''' <summary>
	''' Restyles the edited cell with ConfigStyle and marks the form changed. It runs alongside
	''' grdBokaJika_CellChanged, which handles the same AfterEdit events.
	''' </summary>
	Private Sub grdBokaJika_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
	   Handles grdBokaJika1.AfterEdit, grdBokaJika2.AfterEdit

		Dim grid As C1.Win.C1FlexGrid.C1FlexGrid
		Try

			grid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

			If mblnInitialize Or mblnFormClose Then Exit Sub

			Select Case grid.Name
				Case grdBokaJika1.Name
					Common.SetGridColorStyle(grdBokaJika1, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)
				Case grdBokaJika2.Name
					Common.SetGridColorStyle(grdBokaJika2, e.Row, e.Col, Common.penmSetGridStyle.ConfigStyle)
			End Select

			fpParams.blnChangedValue = True
		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub
	''' <summary>
	''' Returns the cell as text, with Nothing and DBNull both giving an empty string.
	''' </summary>
	Private Function GetGridValStr(ByVal vctlGrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal vintRow As Integer, ByVal vintCol As Integer) As String

		If vctlGrid(vintRow, vintCol) Is Nothing Then
			Return String.Empty
		End If
		If vctlGrid(vintRow, vintCol) Is DBNull.Value Then
			Return String.Empty
		End If
		Return vctlGrid(vintRow, vintCol).ToString()
	End Function

#End Region

#Region "再計算処理"
	''' <summary>
	''' Recomputes the three Jika sum rows of the named grid, then runs CalcHoshogaku. Unlike
	''' SetSumKmk, it leaves Boka and SonotaKabuSihon untouched. After an edit, JunSisanGokei can
	''' therefore differ from SisanGokei, and grdInputSabun shows the gap: raising one asset Jika by
	''' 50 moves the Jika difference from 0 to 50.
	''' </summary>
	Private Sub CalcSumRow(ByVal vstrGridName As String)
		Dim decSumRow1, decSumRow2, decSumRow3, decJika1, decJika2, decJika3, decBoka1, decBoka2 As Decimal
		Try
			decSumRow1 = 0
			decSumRow2 = 0
			decSumRow3 = 0
			decJika1 = 0
			decJika2 = 0
			decJika3 = 0
			decBoka1 = 0
			decBoka2 = 0


			Select Case vstrGridName
				Case grdBokaJika1.Name
					With grdBokaJika1.Cols(GridClmnBkJk.Jika)
						.Item(GridRowSisan.RyudoSisanGokei) = Common.AdjustToMaxMin( _
							 .Item(GridRowSisan.RyudoYokin) + _
							 .Item(GridRowSisan.KoteiYokin) + _
							 .Item(GridRowSisan.UketoriTegata) + _
							 .Item(GridRowSisan.UrikakeKin) + _
							 .Item(GridRowSisan.TanaorosiSisan) + _
							 .Item(GridRowSisan.SonotaRyudoSisan), mintKeta, 0)
						.Item(GridRowSisan.KoteiSisanGokei) = Common.AdjustToMaxMin( _
							 .Item(GridRowSisan.YukeiKoteiSisan) + _
							 .Item(GridRowSisan.MukeiKoteiSisan) + _
							 .Item(GridRowSisan.TousiTou), mintKeta, 0)
						' SisanGokei is built from the two subtotals written just above, so these
						' three assignments must stay in this order; the same holds for the
						' liability block below.
						.Item(GridRowSisan.SisanGokei) = Common.AdjustToMaxMin( _
							 .Item(GridRowSisan.RyudoSisanGokei) + _
							 .Item(GridRowSisan.KoteiSisanGokei) + _
							 .Item(GridRowSisan.KurinobeSisan), mintKeta, 0)
					End With
				Case grdBokaJika2.Name
					With grdBokaJika2.Cols(GridClmnBkJk.Jika)
						.Item(GridRowFusai.RyudoFusaiGokei) = Common.AdjustToMaxMin( _
							 .Item(GridRowFusai.SiharaiTegata) + _
							 .Item(GridRowFusai.KaikakeKin) + _
							 .Item(GridRowFusai.KariireKin) + _
							 .Item(GridRowFusai.SonotaRyudoFusai), mintKeta, 0)

						.Item(GridRowFusai.FusaiGokei) = Common.AdjustToMaxMin( _
							 .Item(GridRowFusai.RyudoFusaiGokei) + _
							 .Item(GridRowFusai.KoteiFusai) + _
							 .Item(GridRowFusai.HikiateKin), mintKeta, 0)

						.Item(GridRowFusai.JunSisanGokei) = Common.AdjustToMaxMin( _
							 .Item(GridRowFusai.FusaiGokei) + _
							 .Item(GridRowFusai.SihonKin) + _
							 .Item(GridRowFusai.SonotaKabuSihon) + _
							 .Item(GridRowFusai.KansanSagaku), mintKeta, 0)

					End With
			End Select

			Call CalcHoshogaku()

		Catch ex As Exception
			Throw ex
		End Try
	End Sub

#End Region

#Region "その他処理"

	''' <summary>
	'''   法人税等、含み損益必要保障額項目変更時、必要保障額再計算
	''' </summary>
	''' <remarks></remarks>
	Private Sub numHojinFukumiSon_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
								Handles numHojinzei.ValueChanged, numFukumiSon.ValueChanged
		' Sets the required amount to floor(numFukumiSon × numHojinzei) in whole units, e.g. 250 ×
		' 1.66 = 415. It runs when either input changes outside initialization, and it marks the
		' form changed.
		Try

			If mblnInitialize Or mblnFormClose Then Exit Sub

			numHituyouHoshoGaku.Value = Common.AdjustToMaxMin(Common.MathFloor(numFukumiSon.Value * numHojinzei.Value, 0), mintKeta, 0)

			fpParams.blnChangedValue = True

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	''' <summary>
	'''   含み損益項目変更時、必要保障額含み損連動
	''' </summary>
	''' <remarks></remarks>
	Private Sub numFukumiSoneki_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
								 Handles numFukumiSoneki.ValueChanged
		' Carries a negative value over as a positive one: -250 gives 250, and any positive value
		' gives 0. When numFukumiSon's value changes, the required-amount handler runs in turn.
		Try

			If mblnInitialize Or mblnFormClose Then Exit Sub

			If numFukumiSoneki.Value > 0 Then
				numFukumiSon.Value = 0
			Else
				numFukumiSon.Value = numFukumiSoneki.Value * -1
			End If

			fpParams.blnChangedValue = True

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	Private Sub numHituyouHoshoGaku_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
								 Handles numHituyouHoshoGaku.ValueChanged
		' Any change to the required amount outside initialization, whether typed or computed,
		' marks the form changed.
		Try

			If mblnInitialize Or mblnFormClose Then Exit Sub

			fpParams.blnChangedValue = True

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub
#End Region

#Region "データ保存処理"

	''' <summary>
	'''   データ保存処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click, mnuSave.Click

		' Saves and confirms. On success the change flag is cleared, so closing does not prompt
		' again; a False result from SaveData leaves the flag set and shows nothing here.
		Try

			If Not SaveData() Then Exit Sub

			MessageBox.Show("保存しました。", "リスク分析シミュレーション", _
			  MessageBoxButtons.OK, _
			  MessageBoxIcon.Information)

			fpParams.blnChangedValue = False

			cboNen.Focus()

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
			Exit Sub
		End Try

	End Sub

	''' <summary>
	''' Builds "2" tables from the screen and passes them, with the baseline tables and the function
	''' ID, to funcUpdateJigyohoshoBkJk; its result is returned as is.
	''' </summary>
	Private Function SaveData() As Boolean

		Dim dtJigBkJkHed As New dstJigHoshou03.TDJIGYOSHOBKJKHEDDataTable
		Dim dtJigBkJkMei As New dstJigHoshou03.TDJIGYOSHOBKJKMEIDataTable

		Call SetJigBkJkData("2", dtJigBkJkHed, dtJigBkJkMei)

		If Not basJigHoshou03.funcUpdateJigyohoshoBkJk(mdtRkJigBkJkHedOrg, mdtRkJigBkJkMeiOrg, dtJigBkJkHed, dtJigBkJkMei, fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID) Then
			Return False
		End If
		Return True

	End Function
#End Region

#Region "button処理"

	''' <summary>
	''' 表示ボタン
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub cmdDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
														Handles cmdDisp.Click

		' Recomputes everything from the linked amounts for the current combo selections,
		' resetting all percentages to 100 and replacing the baseline. A False result is treated
		' like a load failure: the form closes, and mblnIsLoadError makes FormClosing skip the
		' save prompt.
		Try

			If Not SetRenkeiKingakuData() Then
				mblnIsLoadError = True
				Me.Close()
				Exit Sub
			End If
			grdBokaJika1.Select(GridRowSisan.RyudoYokin, GridClmnBkJk.Jika)
			grdBokaJika1.Focus()

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	''' <summary>
	''' 簿価自動ボタン
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub cmdBackBoka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
									Handles cmdBackBoka.Click

		' Resets each percentage to 100 and recomputes Jika from the displayed Boka, so each
		' detail Jika becomes its Boka floored to a whole unit; for example, 1,234 stays 1,234.
		' Sums, the balancing SonotaKabuSihon and the header amounts are then recomputed. Unlike
		' cmdDisp, it fetches nothing and keeps the existing baseline.
		Dim row As Integer

		Try
			Call Me.SetInitHyokaWari()

			With grdBokaJika1

				For row = 1 To .Rows.Count - 1

					If row <> GridRowSisan.RyudoSisanGokei And _
					 row <> GridRowSisan.KoteiSisanGokei And _
					 row <> GridRowSisan.SisanGokei Then
						.Cols(GridClmnBkJk.Jika)(row) = Common.AdjustToMaxMin(Common.MathFloor( _
							 CDec(.Cols(GridClmnBkJk.Boka)(row) * .Cols(GridClmnBkJk.HyokaWari)(row) / 100), 0), mintKeta, 0)

					End If

				Next

			End With

			With grdBokaJika2

				For row = 1 To .Rows.Count - 1

					If row <> GridRowFusai.RyudoFusaiGokei And _
						row <> GridRowFusai.FusaiGokei And _
						row <> GridRowFusai.JunSisanGokei Then
						.Cols(GridClmnBkJk.Jika)(row) = Common.AdjustToMaxMin(Common.MathFloor( _
							 CDec(.Cols(GridClmnBkJk.Boka)(row) * .Cols(GridClmnBkJk.HyokaWari)(row) / 100), 0), mintKeta, 0)

					End If

				Next

			End With

			Call SetSumKmk()

			Call CalcHoshogaku()
			' The current combo codes become the ones stored with these figures.
			mstrSaveSiyouti = cboUseValue.SelectedValue
			mstrSaveSiyouNen = cboNen.SelectedValue

			grdBokaJika1.Select(GridRowSisan.RyudoYokin, GridClmnBkJk.Jika)
			grdBokaJika1.Focus()

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub
	''' <summary>
	''' Writes "100" into the HyokaWari cell of each detail row in both grids, and an empty string
	''' into the sum rows, which have no percentage of their own.
	''' </summary>
	Private Sub SetInitHyokaWari()
		Dim row As Integer
		Dim rowFusai As GridRowFusai
		Try

			With grdBokaJika1.Cols(GridClmnBkJk.HyokaWari)

				For row = GridRowSisan.RyudoYokin To GridRowSisan.SisanGokei

					If row <> GridRowSisan.RyudoSisanGokei And _
					   row <> GridRowSisan.KoteiSisanGokei And _
					   row <> GridRowSisan.SisanGokei Then
						.Item(row) = cstrInitHyouka

					Else
						.Item(row) = String.Empty
					End If

				Next
			End With

			With grdBokaJika2.Cols(GridClmnBkJk.HyokaWari)

				For rowFusai = GridRowFusai.SiharaiTegata To GridRowFusai.JunSisanGokei

					If rowFusai <> GridRowFusai.RyudoFusaiGokei And _
					   rowFusai <> GridRowFusai.FusaiGokei And _
					   rowFusai <> GridRowFusai.JunSisanGokei Then

						.Item(rowFusai) = cstrInitHyouka

					Else
						.Item(rowFusai) = String.Empty
					End If
				Next
			End With
		Catch ex As Exception
			Throw ex
		End Try

	End Sub

	''' <summary>
	''' Recomputes the sum rows for the Boka and Jika columns of both grids. SonotaKabuSihon is
	''' derived rather than summed, as SisanGokei - FusaiGokei - SihonKin - KansanSagaku, so
	''' JunSisanGokei matches SisanGokei unless AdjustToMaxMin alters a value. Example: assets
	''' 1,000, liabilities 600, SihonKin 100 and KansanSagaku 20 give SonotaKabuSihon 280 and
	''' JunSisanGokei 1,000.
	''' </summary>
	Private Sub SetSumKmk()
		Dim clm As GridClmnBkJk
		Try

			'流動資産計・固定資産計・資産合計
			'流動負債計・負債計・その他株式資本・純資産計
			For clm = GridClmnBkJk.Boka To GridClmnBkJk.Jika
				With grdBokaJika1.Cols(clm)
					.Item(GridRowSisan.RyudoSisanGokei) = Common.AdjustToMaxMin( _
						 .Item(GridRowSisan.RyudoYokin) + _
						 .Item(GridRowSisan.KoteiYokin) + _
						 .Item(GridRowSisan.UketoriTegata) + _
						 .Item(GridRowSisan.UrikakeKin) + _
						 .Item(GridRowSisan.TanaorosiSisan) + _
						 .Item(GridRowSisan.SonotaRyudoSisan), mintKeta, 0)
					.Item(GridRowSisan.KoteiSisanGokei) = Common.AdjustToMaxMin( _
						 .Item(GridRowSisan.YukeiKoteiSisan) + _
						 .Item(GridRowSisan.MukeiKoteiSisan) + _
						 .Item(GridRowSisan.TousiTou), mintKeta, 0)
					.Item(GridRowSisan.SisanGokei) = Common.AdjustToMaxMin( _
						 .Item(GridRowSisan.RyudoSisanGokei) + _
						 .Item(GridRowSisan.KoteiSisanGokei) + _
						 .Item(GridRowSisan.KurinobeSisan), mintKeta, 0)
				End With
				With grdBokaJika2.Cols(clm)
					.Item(GridRowFusai.RyudoFusaiGokei) = Common.AdjustToMaxMin( _
						 .Item(GridRowFusai.SiharaiTegata) + _
						 .Item(GridRowFusai.KaikakeKin) + _
						 .Item(GridRowFusai.KariireKin) + _
						 .Item(GridRowFusai.SonotaRyudoFusai), mintKeta, 0)

					.Item(GridRowFusai.FusaiGokei) = Common.AdjustToMaxMin( _
						 .Item(GridRowFusai.KoteiFusai) + _
						 .Item(GridRowFusai.HikiateKin) + _
						 .Item(GridRowFusai.RyudoFusaiGokei), mintKeta, 0)

					' Reads grdBokaJika1's SisanGokei for the same column, so the asset block must
					' run first in each pass.
					.Item(GridRowFusai.SonotaKabuSihon) = Common.AdjustToMaxMin( _
						 grdBokaJika1.Cols(clm)(GridRowSisan.SisanGokei) - _
						 .Item(GridRowFusai.FusaiGokei) - _
						 .Item(GridRowFusai.SihonKin) - _
						 .Item(GridRowFusai.KansanSagaku), mintKeta, 0)

					.Item(GridRowFusai.JunSisanGokei) = Common.AdjustToMaxMin( _
						 .Item(GridRowFusai.FusaiGokei) + _
						 .Item(GridRowFusai.SihonKin) + _
						 .Item(GridRowFusai.SonotaKabuSihon) + _
						 .Item(GridRowFusai.KansanSagaku), mintKeta, 0)

				End With
			Next

		Catch ex As Exception
			Throw ex
		End Try
	End Sub

#End Region

	''' <summary>
	''' Returns False when the Jika cell of grdInputSabun is not zero, meaning the Jika totals of
	''' the two sides disagree.
	''' </summary>
	Private Function CheckInput() As Boolean
		Try
			If grdInputSabun.Cols(GridClmnBkJk.Jika)(GridRowInput.InputSabunRow) <> 0 Then
				Return False
			End If
			Return True
		Catch ex As Exception
			Throw ex
		End Try
	End Function

#Region "ToolTipの設定"

	''' <summary>
	''' Sets hover texts for both combos and cmdBackBoka. It also stores the percentage-column text
	''' in each grid's HyokaWari column UserData, where the MouseEnterCell handlers read it.
	''' </summary>
	Private Sub setToolTip()
		Try

			'マウスがコントロールに乗ったときに表示するテキストを設定する
			With ToolTip1

				.SetToolTip(Me.cboNen, Common.GetToolTipText("JigHoshou03.Txt01", "1").Trim)
				.SetToolTip(Me.cboUseValue, Common.GetToolTipText("JigHoshou03.Txt01", "1").Trim)
				.SetToolTip(Me.cmdBackBoka, Common.GetToolTipText("JigHoshou03.Txt03", "1").Trim)

			End With
			grdBokaJika1.Cols(GridClmnBkJk.HyokaWari).UserData = Common.GetToolTipText("JigHoshou03.Txt02", "1").Trim
			grdBokaJika2.Cols(GridClmnBkJk.HyokaWari).UserData = Common.GetToolTipText("JigHoshou03.Txt02", "1").Trim

		Catch ex As Exception
			Throw ex
		End Try
	End Sub

#End Region
	''' <summary>
	''' Rebuilds the balloon tooltip with the delay returned for this section's key; on error the
	''' tooltip is disposed before the message is shown.
	''' </summary>
	Private Sub cbo_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNen.MouseEnter, cboUseValue.MouseEnter
		Try

			initToolTip(Common.GetToolTipText("JigHoshou03.Sec01", "1"))

		Catch ex As Exception
			mttipToolTip.Dispose()
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub
	Private Sub cmdBackBoka_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackBoka.MouseEnter
		Try

			initToolTip(Common.GetToolTipText("JigHoshou03.Sec03", "1"))


		Catch ex As Exception
			mttipToolTip.Dispose()
			Call Common.ShowExErrorMsg(ex)
		End Try

	End Sub

	''' <summary>
	''' Entering a cell rebuilds the balloon tooltip. Sum rows leave ToolTip1's text unchanged;
	''' other rows take the column's UserData as the grid's text.
	''' </summary>
	Private Sub grdBokaJika1_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles grdBokaJika1.MouseEnterCell

		Dim strkomoku As String

		Try

			initToolTip(Common.GetToolTipText("JigHoshou03.Sec02", "1"))
			If e.Row = GridRowSisan.RyudoSisanGokei Or _
			   e.Row = GridRowSisan.KoteiSisanGokei Or _
			   e.Row = GridRowSisan.SisanGokei Then
			Else
				strkomoku = CStr(grdBokaJika1.Cols(e.Col).UserData)
				ToolTip1.SetToolTip(grdBokaJika1, strkomoku)
			End If
		Catch ex As Exception
			mttipToolTip.Dispose()
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub
	Private Sub grdBokaJika2_MouseEnterCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
									Handles grdBokaJika2.MouseEnterCell

		Dim strkomoku As String

		Try

			initToolTip(Common.GetToolTipText("JigHoshou03.Sec02", "1"))
			If e.Row = GridRowFusai.RyudoFusaiGokei Or _
			   e.Row = GridRowFusai.FusaiGokei Or _
			   e.Row = GridRowFusai.JunSisanGokei Then
			Else
				strkomoku = CStr(grdBokaJika2.Cols(e.Col).UserData)
				ToolTip1.SetToolTip(grdBokaJika2, strkomoku)
			End If
		Catch ex As Exception
			mttipToolTip.Dispose()
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub

	''' <summary>
	''' Clears the grid's text and switches Active off and on, which hides a tip already on screen;
	''' the Finally disposes the balloon tooltip built on entry.
	''' </summary>
	Private Sub grdBokaJika1_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
											Handles grdBokaJika1.MouseLeaveCell
		Try
			ToolTip1.SetToolTip(grdBokaJika1, "")
			ToolTip1.Active = False
			ToolTip1.Active = True

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		Finally
			mttipToolTip.Dispose()
		End Try
	End Sub
	Private Sub grdBokaJika2_MouseLeaveCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
										Handles grdBokaJika2.MouseLeaveCell
		Try
			ToolTip1.SetToolTip(grdBokaJika2, "")
			ToolTip1.Active = False
			ToolTip1.Active = True

		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		Finally
			mttipToolTip.Dispose()
		End Try
	End Sub

	''' <summary>
	''' Disposes any previous balloon tooltip and creates a new one with a 100 ms initial delay. The
	''' argument becomes AutoPopDelay in milliseconds, rounded to an integer by Convert.ToInt32.
	''' </summary>
	Private Sub initToolTip(ByVal vdecAutoPopDelay As Decimal)

		Try

			If mttipToolTip IsNot Nothing Then
				mttipToolTip.Dispose()
			End If
			mttipToolTip = New ToolTip
			mttipToolTip.IsBalloon = True
			mttipToolTip.InitialDelay = 100
			mttipToolTip.AutoPopDelay = Convert.ToInt32(vdecAutoPopDelay)

		Catch ex As Exception
			Throw ex
		End Try
	End Sub
	''' <summary>
	''' Sets the idle image of the three buttons; MouseMove and MouseLeave switch between the on and
	''' off images.
	''' </summary>
	Private Sub SetButtonImage()
		Me.cmdDisp.BackgroundImage = My.Resources.button_1_off
		Me.cmdSave.BackgroundImage = My.Resources.button_1_off
		Me.cmdBackBoka.BackgroundImage = My.Resources.button_1_off
	End Sub
	''' <summary>
	''' sender is late-bound, so each control listed in Handles must expose BackgroundImage.
	''' </summary>
	Private Sub Button_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
			  Handles cmdDisp.MouseLeave, cmdSave.MouseLeave, _
			  cmdBackBoka.MouseLeave
		Try
			sender.BackgroundImage = My.Resources.button_1_off
		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub

	''' <summary>
	''' Shows the hover image while the pointer moves over one of the three buttons.
	''' </summary>
	Private Sub Button_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
			  Handles cmdDisp.MouseMove, cmdSave.MouseMove, _
			  cmdBackBoka.MouseMove
		Try
			sender.BackgroundImage = My.Resources.button_1_on
		Catch ex As Exception
			Call Common.ShowExErrorMsg(ex)
		End Try
	End Sub
End Class
