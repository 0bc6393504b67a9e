' Loads the prerequisite-conditions panel, colors the form's controls, validates each input panel
' of the client-information form and saves whichever panel is visible. PanelSave_ByVisible sends
' control to one PanelSave_* routine, and PanelSave_Kmnsk runs its Check_InputData_* routine
' before building and saving a row. Each check stops at the first failing field: it shows a
' message through ShowChkMsg_NoInput or ShowChkMsg_Hani, moves focus there and returns False.
' Several checks compare screen values with form-level tables (mdtBunH, mdtRkDhs, mdtRkYakuin,
' mdtRkKinPL, mdtRkKinBS, mdtRkZtJk). Depending on the check, they either only inform the user or
' ask for confirmation, and a "No" restores the stored values, clears fpParams.blnChangedValue and
' returns False. With Option Strict Off, implicit conversions are allowed, such as passing the
' integers 1 and 999 to string parameters.
Option Strict Off
Option Explicit On

Partial Public Class frmKomInfo
	Inherits RiskAnalysis.frmBaseForm

	''' <summary>
	''' 顧問先情報入力前提条件パネルロード処理
	''' </summary>
	''' <returns>処理結果[ True:成功、False:失敗 ]</returns>
	''' <remarks></remarks>
	Private Function PanelLoad_Joken() As Boolean
		' Holds the condition rows fetched with key "2"; when there are none, it is replaced by a
		' copy of the key "1" rows held in mdtRkZtJkOrg.
		Dim dtTDRENKEIZENTEIJOKEN As dstKomInfo.TDRENKEIZENTEIJOKENDataTable
		Dim dtTMKINGAKUTANIKBN As dstKomInfo.TMKINGAKUTANIKBNDataTable
		Dim i As Integer

		Try
			'金額単位区分マスタ取得
			dtTMKINGAKUTANIKBN = basKomInfo.Select_tmKinGakuTaniKbn()
			'エラーチェック
			If dtTMKINGAKUTANIKBN Is Nothing Then
				' A Nothing result returns False with no message, whereas an empty master table
				' throws; callers must handle both ways of failing.
				Return (False)
			ElseIf dtTMKINGAKUTANIKBN.Rows.Count = 0 Then
				' The thrown exception leaves through the Catch below, so the caller receives it
				' instead of a False result.
				Throw New System.Exception("金額単位区分マスタが存在しません。")
			End If

			'前提条件データ取得（０行目）
			mdtRkZtJkOrg = basKomInfo.Select_tdRenkeiZenteiJoken(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "1")
			'エラーチェック
			If mdtRkZtJkOrg Is Nothing Then
				' mdtRkZtJkOrg is a form-level field, so the key "1" rows stay available as the
				' fallback used just below.
				Return (False)
			ElseIf mdtRkZtJkOrg.Rows.Count = 0 Then
				Throw New System.Exception("分析連携前提条件データが存在しません。")
			End If

			'前提条件データ取得（１行目）
			dtTDRENKEIZENTEIJOKEN = basKomInfo.Select_tdRenkeiZenteiJoken(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
			'エラーチェック
			If dtTDRENKEIZENTEIJOKEN Is Nothing Then
				Return (False)
			ElseIf dtTDRENKEIZENTEIJOKEN.Rows.Count = 0 Then
				'分析用顧問先情報登録後１度もログイン画面を起動していない状態(前提条件データが2レコード存在しない状態)
				dtTDRENKEIZENTEIJOKEN.Clear()
				' With the key "2" rows missing, the key "1" rows are copied in so the control
				' loading below can always read row 0.
				dtTDRENKEIZENTEIJOKEN = CType(mdtRkZtJkOrg.Copy, dstKomInfo.TDRENKEIZENTEIJOKENDataTable)
			End If

			' The tax rate is stored as a string; when it is empty the numeric control keeps
			' whatever value it already had.
			If String.IsNullOrEmpty(dtTDRENKEIZENTEIJOKEN(0).JikkouZeiRitu) = False Then
				numJikkouZeiRitu.Value = CDec(dtTDRENKEIZENTEIJOKEN(0).JikkouZeiRitu)
			End If

			'ラベル
			For i = 0 To dtTMKINGAKUTANIKBN.Count - 1
				' Every master row is visited, so if several rows carry ObjCd "2" the last one
				' wins; if none does, the label is left unchanged.
				If dtTMKINGAKUTANIKBN(i).ObjCd = "2" Then
					lblDispKinGakuTani.Text = dtTMKINGAKUTANIKBN(i).ObjNml
				End If
			Next

			'計算基準日
			datCalcKijyunYmd.Value = CDate(dtTDRENKEIZENTEIJOKEN(0).CalcKijyunYmd)

			'金額単位ラベル
			lblKingakuTani.Text = Common.GetKinGakuTaniLbl("2")

			'前提条件退避
			mdtRkZtJk.Clear()
			' mdtRkZtJk becomes the baseline that Check_InputData_Joken compares against and
			' restores from when the user declines a change.
			mdtRkZtJk = CType(dtTDRENKEIZENTEIJOKEN.Copy, dstKomInfo.TDRENKEIZENTEIJOKENDataTable)

		Catch ex As Exception
			Throw ex
		End Try

		' Reached only when all three fetches returned rows and the controls were filled from row
		' 0.
		Return (True)
	End Function

	''' <summary>
	''' 入力チェック処理（必須入力）メッセージ表示処理
	''' </summary>
	''' <param name="vstrName">項目名称</param>
	''' <remarks></remarks>
	Private Sub ShowChkMsg_NoInput(ByVal vstrName As String)
		Dim strMsg As String

		' For example, vstrName "役職名" produces "役職名を入力してください。", shown with an exclamation icon and
		' an OK button.
		strMsg = String.Format("{0}を入力してください。", vstrName)
		MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
	End Sub

	''' <summary>
	''' 入力チェック処理（範囲チェック）メッセージ表示処理
	''' </summary>
	''' <param name="vstrName">項目名称</param>
	''' <param name="vstrMinValue">最小値</param>
	''' <param name="vstrMaxValue">最大値</param>
	''' <remarks></remarks>
	Private Sub ShowChkMsg_Hani(ByVal vstrName As String, ByVal vstrMinValue As String, ByVal vstrMaxValue As String)
		Dim strMsg As String

		' For example, ("期数", 1, 999) produces "期数は 1 ～ 999 の範囲で入力してください。"; the integer arguments
		' are converted to strings implicitly.
		strMsg = String.Format("{0}は {1} ～ {2} の範囲で入力してください。", vstrName, vstrMinValue, vstrMaxValue)
		MessageBox.Show(strMsg, "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
	End Sub

	''' <summary>
	''' 画面の各項目に色を指定する処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetColors()
		' Each color is fetched from Common on every assignment, so changing a value there
		' recolors every control that uses it.
		Call Common.SetLabelColor(Me)                                               'ラベル文字色

		lblSub501E.BackColor = Common.SetLabelBackColor()                           'ラベル背景色
		lblSub502E.BackColor = Common.SetLabelBackColor()
		lblSub503E.BackColor = Common.SetLabelBackColor()
		lblSub504E.BackColor = Common.SetLabelBackColor()
		lblSub505E.BackColor = Common.SetLabelBackColor()
		lblSub506E.BackColor = Common.SetLabelBackColor()

		lblSub701E.BackColor = Common.SetLabelBackColor()
		lblSub703E.BackColor = Common.SetLabelBackColor()

		lblSub101E.BackColor = Common.SetLabelBackColor()
		lblSub201E.BackColor = Common.SetLabelBackColor()
		lblSub203E.BackColor = Common.SetLabelBackColor()
		lblSub204E.BackColor = Common.SetLabelBackColor()
		lblSub205E.BackColor = Common.SetLabelBackColor()

		lblSub401E.BackColor = Common.SetLabelBackColor()
		lblSub403E.BackColor = Common.SetLabelBackColor()
		lblSub405E.BackColor = Common.SetLabelBackColor()
		lblSub406E.BackColor = Common.SetLabelBackColor()

		lblSub101E.BackColor = Common.SetLabelBackColor()

		' The Fixed style colors the header rows and columns of each grid, separately from the
		' data cells.
		grdPL.Styles.Fixed.BackColor = Common.SetLabelBackColor()                   'グリッドヘッダ色
		grdPL.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
		grdBS.Styles.Fixed.BackColor = Common.SetLabelBackColor()                   'グリッドヘッダ色
		grdBS.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
		grdSabun.Styles.Fixed.BackColor = Common.SetLabelBackColor()                'グリッドヘッダ色
		grdSabun.Styles.Fixed.ForeColor = Common.SetLabelForeColor()
		grdYakuin.Styles.Fixed.BackColor = Common.SetLabelBackColor()                'グリッドヘッダ色
		grdYakuin.Styles.Fixed.ForeColor = Common.SetLabelForeColor()

		lblBlock.BackColor = Common.SetSectionColor01()                             'タイトル枠背景色
		lblOperation.ForeColor = Common.SetSectionColor01()                         'タイトル文字色

		' Input panels share one background color so that editable areas stand out from the label
		' cells.
		pnlSub701.BackColor = Common.SetInpAreaBackColor()                          '入力背景色
		pnlSub702.BackColor = Common.SetInpAreaBackColor()
		pnlSub703.BackColor = Common.SetInpAreaBackColor()
		pnlKomonsakiNml.BackColor = Common.SetInpAreaBackColor()
		pnlPostCd.BackColor = Common.SetInpAreaBackColor()
		pnlAddr1Memo.BackColor = Common.SetInpAreaBackColor()
		pnlAddr2Memo.BackColor = Common.SetInpAreaBackColor()
		pnlTelNo.BackColor = Common.SetInpAreaBackColor()
		pnlFaxNo.BackColor = Common.SetInpAreaBackColor()

		pnlSub201.BackColor = Common.SetInpAreaBackColor()
		pnlSub202.BackColor = Common.SetInpAreaBackColor()
		pnlSub203.BackColor = Common.SetInpAreaBackColor()
		pnlSub204.BackColor = Common.SetInpAreaBackColor()
		pnlSub205.BackColor = Common.SetInpAreaBackColor()
		pnlKiSuu.BackColor = Common.SetInpAreaBackColor()
		pnlKessan.BackColor = Common.SetInpAreaBackColor()
		pnlJikiKessan.BackColor = Common.SetInpAreaBackColor()
		pnlSeturitu.BackColor = Common.SetInpAreaBackColor()
		pnlGyoushu.BackColor = Common.SetInpAreaBackColor()
		pnlKibo.BackColor = Common.SetInpAreaBackColor()
		pnlBsSelKbn.BackColor = Common.SetInpAreaBackColor()
		pnlPlSelKbn.BackColor = Common.SetInpAreaBackColor()

		lblKingakuTani.ForeColor = Common.SetSectionColor01()                       '金額単位）文字色
		lblInputPL.ForeColor = Common.SetSectionColor01()                           'タイトルラベル文字色
		lblInputBS.ForeColor = Common.SetSectionColor01()
		tabZaimu.TabStyle.BackColor = Common.SetTabBackColor()                      'タブ背景色
		tabZaimu.TabStyle.ForeColor = Common.SetLabelForeColor()                    'タブ文字色
		tabZaimu.SelectedStyle.BackColor = Common.SetLabelBackColor()               'タブ選択時背景色（ラベル同化）
		tabZaimu.SelectedStyle.ForeColor = Common.SetLabelForeColor()               'タブ選択時文字色（ラベル同化）
	End Sub

	''' <summary>
	''' 入力チェック（顧問先情報入力）処理
	''' </summary>
	''' <returns>チェック結果[ True:OK、False:NG ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_Kmnsk() As Boolean
		'未入力チェック（顧問先名）
		If txtKomonsakiNml.Text.Trim.Equals(String.Empty) Then
			' Trim makes a name made only of spaces count as missing.
			Call ShowChkMsg_NoInput("顧問先名")
			Call txtKomonsakiNml.Focus()
			Return (False)
		End If

		Return (True)
	End Function

	''' <summary>
	''' 入力チェック（代表者）処理
	''' </summary>
	''' <returns>チェック結果[ True:OK、False:NG ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_Daihyo() As Boolean
		' Set when any representative field on screen differs from row 0 of mdtRkDhs.
		Dim blnIsChg As Boolean

		'未入力チェック（代表者名）
		If txtDHDaihyosyaNml.Text.Trim.Equals(String.Empty) Then
			Call ShowChkMsg_NoInput("代表者名")
			Call txtDHDaihyosyaNml.Focus()
			Return (False)
		End If

		'未入力チェック（役職名）
		If txtDHYakuSyokuNml.Text.Trim.Equals(String.Empty) Then
			Call ShowChkMsg_NoInput("役職名")
			Call txtDHYakuSyokuNml.Focus()
			Return (False)
		End If

		'未入力チェック（生年月日）
		If optBirth.Checked = True Then
			' The birth date is required only while optBirth is checked; otherwise an empty date
			' passes.
			If datDHBirthYmd.Value Is Nothing = True Then
				Call ShowChkMsg_NoInput("生年月日")
				Call datDHBirthYmd.Focus()
				Return (False)
			End If
		End If

		'未入力チェック（性別）
		If cboDHSeibetu.SelectedIndex = -1 Then
			' A SelectedIndex of -1 means no gender has been chosen.
			Call ShowChkMsg_NoInput("性別")
			Call cboDHSeibetu.Focus()
			Return (False)
		End If

		'代表者情報に変更があった場合の処理
		If (mdtBunH(0).SimulationStartKbnCd.Equals("2") And
			GetGridValStr(grdYakuin, 1, 8).Equals(String.Empty) = False And mdtRkDhs.Rows.Count > 0) Then
			' Comparison runs only when SimulationStartKbnCd is "2", grid row 1 column 8 is
			' non-empty and mdtRkDhs has at least one row.
			blnIsChg = False
			If txtDHDaihyosyaNml.Text.Equals(mdtRkDhs(0).DaihyosyaNml) = False Then blnIsChg = True
			If txtDHDaihyosyaKana.Text.Equals(mdtRkDhs(0).DaihyosyaKana) = False Then blnIsChg = True
			If txtDHYakuSyokuNml.Text.Equals(mdtRkDhs(0).YakuSyokuNml) = False Then blnIsChg = True
			If datDHBirthYmd.Value Is Nothing = True Then
				If mdtRkDhs(0).BirthYmd.Equals(String.Empty) = False Then blnIsChg = True
			Else
				' The date is normalised with Conv_InputYmd so it can be compared with the stored
				' string form; an empty control counts as a change only when a birth date was
				' stored.
				If Conv_InputYmd(CDate(datDHBirthYmd.Value)).Equals(mdtRkDhs(0).BirthYmd) = False Then blnIsChg = True
			End If
			If numDHNenrei.Value.Equals(mdtRkDhs(0).Nenrei) = False Then blnIsChg = True
			If cboDHSeibetu.SelectedValue.Equals(mdtRkDhs(0).SeibetuCd) = False Then blnIsChg = True
			' A detected change only produces an information message; the function still returns
			' True and saving continues.
			If blnIsChg Then
				MessageBox.Show("代表者情報に変更があります。" & vbCrLf & "変更内容を付随する役員退職金対策情報にも反映します。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
			End If
		End If

		Return (True)
	End Function

	''' <summary>
	''' 入力チェック（役員）処理
	''' </summary>
	''' <returns>チェック結果[ True:OK、False:NG ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_Yakuin() As Boolean
		' Set once any registered officer row differs from its stored record, and never reset
		' inside the loop.
		Dim blnIsChg As Boolean
		Dim intEndIndex As Integer = 0
		Dim strValOrg As String
		Dim strMsg As String = ""
		Dim strYakuinRenban As String
		Dim arrRowTmp() As dstKomInfo.TDRENKEIYAKUINRow

		'グリッド入力されている行番号の最大値を取得
		For i As Integer = grdYakuin.Rows.Count - 1 To 1 Step -1
			' The scan runs from the bottom row up to row 1, skipping header row 0, to find the
			' last row with any input; with no input at all, intEndIndex stays 0 and the
			' required-field loop below does nothing.
			If Me.CheckGrdYakuinIsInput(i) = True Then
				intEndIndex = i
				Exit For
			End If
		Next

		'必須チェック
		For intRow As Integer = 1 To intEndIndex
			' The message prefix becomes, for example, "3行目" and then "3行目：", so a missing name in
			' row 3 reads "3行目：氏名を入力してください。".
			strMsg = intRow.ToString & "行目"
			' Rows must be contiguous: if rows 1 and 3 are filled but row 2 is empty, intEndIndex
			' is 3 and row 2 is rejected here.
			If Me.CheckGrdYakuinIsInput(intRow) = False Then
				MessageBox.Show("空行を挟む入力はできません。" & vbCrLf & strMsg & "を入力するか削除してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				grdYakuin.Select(intRow, 1, True)
				grdYakuin.Focus()
				Return (False)
			End If
			strMsg &= "："
			' Name, gender, age and position (columns 1, 3, 5 and 6) are required, checked in that
			' order; kana (column 2) and birth date (column 4) are optional.
			If GetGridValStr(grdYakuin, intRow, 1).Equals(String.Empty) Then
				Call ShowChkMsg_NoInput(strMsg & "氏名")
				grdYakuin.Select(intRow, 1, True)
				grdYakuin.Focus()
				Return (False)
			End If
			If GetGridValStr(grdYakuin, intRow, 3).Equals(String.Empty) Then
				Call ShowChkMsg_NoInput(strMsg & "性別")
				grdYakuin.Select(intRow, 3, True)
				grdYakuin.Focus()
				Return (False)
			End If
			If GetGridValStr(grdYakuin, intRow, 5).Equals(String.Empty) Then
				Call ShowChkMsg_NoInput(strMsg & "年齢")
				grdYakuin.Select(intRow, 5, True)
				grdYakuin.Focus()
				Return (False)
			End If
			If GetGridValStr(grdYakuin, intRow, 6).Equals(String.Empty) Then
				Call ShowChkMsg_NoInput(strMsg & "役職")
				grdYakuin.Select(intRow, 6, True)
				grdYakuin.Focus()
				Return (False)
			End If
		Next

		'役員に変更があった場合の処理
		blnIsChg = False
		' Rows from 2 downward are compared here; grid row 1 is not part of this comparison.
		For intRow As Integer = 2 To grdYakuin.Rows.Count - 1
			strYakuinRenban = GetGridValStr(grdYakuin, intRow, 7)
			' Only rows with a value in column 8 are compared; column 7 supplies the YakuinRenBan
			' used in the DataTable.Select filter.
			If Not GetGridValStr(grdYakuin, intRow, 8).Equals(String.Empty) Then
				arrRowTmp = CType(mdtRkYakuin.Select("YakuinRenBan = " & strYakuinRenban), dstKomInfo.TDRENKEIYAKUINRow())
				' When the filter matches no stored row nothing is compared, and when several
				' match only the first is used.
				If arrRowTmp.Count > 0 Then
					'氏名チェック
					strValOrg = GetGridValStr(grdYakuin, intRow, 1)
					If strValOrg.Equals(arrRowTmp(0).YakuinNml) = False Then blnIsChg = True
					'氏名（フリガナ）チェック
					strValOrg = GetGridValStr(grdYakuin, intRow, 2)
					If strValOrg.Equals(arrRowTmp(0).YakuinKana) = False Then blnIsChg = True
					'性別チェック
					strValOrg = GetGridValStr(grdYakuin, intRow, 3)
					If strValOrg.Equals(arrRowTmp(0).SeibetuCd) = False Then blnIsChg = True
					'生年月日チェック
					strValOrg = Conv_InputYmd(GetGridValStr(grdYakuin, intRow, 4))
					' The grid date is converted with Conv_InputYmd before being compared with the
					' stored BirthYmd string.
					If strValOrg.Equals(arrRowTmp(0).BirthYmd) = False Then blnIsChg = True
					'年齢チェック
					strValOrg = GetGridValStr(grdYakuin, intRow, 5)
					If strValOrg.Equals(arrRowTmp(0).Nenrei) = False Then blnIsChg = True
					'役職名チェック
					strValOrg = GetGridValStr(grdYakuin, intRow, 6)
					If strValOrg.Equals(arrRowTmp(0).YakuSyokuNml) = False Then blnIsChg = True

					' Exit For makes the message appear at most once, on the first changed row.
					If blnIsChg = True Then
						MessageBox.Show("役員退職金対策登録済みの役員に変更があります。" & vbCrLf & "変更内容を付随する役員退職金対策情報にも反映します。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
						Exit For
					End If
				End If
			End If
		Next

		' Officer changes never block the save; only the required-field and blank-row checks can
		' return False.
		Return (True)
	End Function

	''' <summary>
	''' 入力チェック（法人情報）処理
	''' </summary>
	''' <returns>チェック結果[ True:OK、False:NG ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_Houjin() As Boolean
		Dim strMsg As String

		' Every check in this routine depends on mblnIsFirstDemoMode; when it is False the routine
		' returns True at once.
		If mblnIsFirstDemoMode = True Then
			'未入力チェック（期数）
			If numKiSuu.Value Is Nothing Then
				Call ShowChkMsg_NoInput("期数")
				Call numKiSuu.Focus()
				Return (False)
			End If

			'未入力チェック（決算開始日 )
			If datKessanKaishi.Value Is Nothing Then
				Call ShowChkMsg_NoInput("決算開始日")
				Call datKessanKaishi.Focus()
				Return (False)
			End If

			'範囲チェック（期数）
			If numKiSuu.Value < 1 Then
				' Only values below 1 are rejected here, with a message that names the 1 to 999
				' range.
				Call ShowChkMsg_Hani("期数", 1, 999)
				Call numKiSuu.Focus()
				Return (False)
			End If

			'法人決算区分・B/S法人選択区分・P/L法人選択区分に変更があった場合の処理
			If mblnIsPnlZaimuShown = True Then
				strMsg = String.Empty
				If Not mdtBunH(0).HoujinBsSelKbnCd.Equals(cboBsSelKbn.SelectedValue.ToString) Then
					' Changed items are joined with "、"; for example, if both differ the message
					' begins "B/S法人選択区分、P/L法人選択区分に変更があります。".
					If Not String.IsNullOrEmpty(strMsg) Then strMsg &= "、"
					strMsg &= "B/S法人選択区分"
				End If
				If Not mdtBunH(0).HoujinPlSelKbnCd.Equals(cboPlSelKbn.SelectedValue.ToString) Then
					If Not String.IsNullOrEmpty(strMsg) Then strMsg &= "、"
					strMsg &= "P/L法人選択区分"
				End If
				If Not String.IsNullOrEmpty(strMsg) Then
					If MessageBox.Show(strMsg & "に変更があります。" & vbCrLf & vbCrLf & "変更内容を反映すると、財務情報を再登録する必要があります。" & vbCrLf & vbCrLf & "変更内容を反映しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
						' Answering No puts both combos back to the stored codes and returns
						' False, so the save does not continue.
						cboBsSelKbn.SelectedValue = mdtBunH(0).HoujinBsSelKbnCd
						cboPlSelKbn.SelectedValue = mdtBunH(0).HoujinPlSelKbnCd
						Return (False)
					End If
				End If
			End If
		End If

		Return (True)
	End Function

	''' <summary>
	''' 入力チェック（財務情報）処理
	''' </summary>
	''' <returns>チェック結果[ True:OK、False:NG ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_Zaimu() As Boolean
		'貸借合計チェック
		If GetGridValDec(grdSabun, 0, 1) <> 0 Then
			' Row 0 column 1 of grdSabun holds the debit-credit difference; any non-zero value
			' blocks the save, switches to tab index 1 and focuses the B/S grid.
			MessageBox.Show("借方と貸方の金額が一致しません。" & vbCrLf & "入力差分が0となるよう調整してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			tabZaimu.SelectedIndex = 1
			grdBS.Focus()
			Return (False)
		End If

		'財務情報に変更があった場合の処理
		If Check_InputData_ZaimuReCalc() = True Then
			' Answering No puts the radio buttons, the amount columns and the budget column back to the stored values,
			' so the grid matches the data again.
			If MessageBox.Show("財務情報に変更があります。" & vbCrLf & vbCrLf & "変更内容を反映すると、今まで登録した全シミュレーションを再登録する必要があります。" & vbCrLf & vbCrLf & "変更内容を反映しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
				'ラジオボタンチェック復元
				If mdtBunH(0).KityuDataSaiyouKbnCd.Equals("1") = True Then
					' KityuDataSaiyouKbnCd "1" selects optKichuSuru; any other code selects
					' optKichuSinai.
					Me.optKichuSuru.Checked = True
				Else
					Me.optKichuSinai.Checked = True
				End If
				If mdtBunH(0).YosanHireiHaibunKbnCd.Equals("1") = True Then
					mblnIsYosokuYosanChecked = True
					Me.optYosokuYosan.Checked = True
				Else
					mblnIsYosokuYosanChecked = False
					Me.optYosokuHirei.Checked = True
				End If
				'連系財務情報グリッド入力値復元（金額／予算／比例配分値）
				For i As Integer = 1 To mdtRkKinPL.Rows.Count
					Dim drTmp As dstKomInfo.TDRENKEIKINGAKURow
					drTmp = mdtRkKinPL(i - 1)
					grdPL.SetData(i, 1, Common.ChgTaniKingaku(drTmp.RenKeiKinBf5, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdPL.SetData(i, 2, Common.ChgTaniKingaku(drTmp.RenKeiKinBf4, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdPL.SetData(i, 3, Common.ChgTaniKingaku(drTmp.RenKeiKinBf3, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdPL.SetData(i, 4, Common.ChgTaniKingaku(drTmp.RenKeiKinBf2, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdPL.SetData(i, 5, Common.ChgTaniKingaku(drTmp.RenKeiKinBf1, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdPL.SetData(i, 6, Common.ChgTaniKingaku(drTmp.RenKeiKinKityu, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdPL.SetData(i, 7, Common.ChgTaniKingaku(drTmp.RenKeiKinYosan, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					drTmp = Nothing
				Next
				For i As Integer = 1 To mdtRkKinBS.Rows.Count
					Dim drTmp As dstKomInfo.TDRENKEIKINGAKURow
					drTmp = mdtRkKinBS(i - 1)
					grdBS.SetData(i, 1, Common.ChgTaniKingaku(drTmp.RenKeiKinBf5, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdBS.SetData(i, 2, Common.ChgTaniKingaku(drTmp.RenKeiKinBf4, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdBS.SetData(i, 3, Common.ChgTaniKingaku(drTmp.RenKeiKinBf3, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdBS.SetData(i, 4, Common.ChgTaniKingaku(drTmp.RenKeiKinBf2, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdBS.SetData(i, 5, Common.ChgTaniKingaku(drTmp.RenKeiKinBf1, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdBS.SetData(i, 6, Common.ChgTaniKingaku(drTmp.RenKeiKinKityu, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					grdBS.SetData(i, 7, Common.ChgTaniKingaku(drTmp.RenKeiKinYosan, fpParams.strKinGakuTaniCd).ToString("#,0"), False)
					drTmp = Nothing
				Next
				'差異を再計算し表示する
				Call CalcZaimuSumKmk()
				'変更フラグOFF
				fpParams.blnChangedValue = False
				' False stops the save after the grids are restored and the totals recalculated
				' with CalcZaimuSumKmk.
				Return (False)
			End If
		End If

		' True means the totals balance and either nothing changed or the user accepted the
		' change.
		Return (True)
	End Function

	''' <summary>
	''' 入力チェック（財務情報変更チェック）処理
	''' </summary>
	''' <returns>チェック結果[ True:変更あり、False:変更なし ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_ZaimuReCalc() As Boolean
		Dim decValueNew As Decimal
		Dim decValueOrg As Decimal
		' The btnSave.Visible test below returns False outright, so change detection happens only
		' while saving is possible.
		Dim strValOrg As String

		'登録処理の時のみ処理を行う
		If btnSave.Visible = False Then Return (False)

		'過去データ作成／予算比例配分区分の初期チェック
		strValOrg = String.Empty
		' The radio state is mapped to the stored codes, "1" for optKichuSuru and "2" otherwise,
		' and any difference from mdtBunH row 0 counts as a change at once.
		If optKichuSuru.Checked = True Then
			strValOrg = "1"
		Else
			strValOrg = "2"
		End If
		'過去データ作成区分がDBの値と異なる場合は変更ありとする
		If mdtBunH(0).KityuDataSaiyouKbnCd.Equals(strValOrg) = False Then Return (True)

		'過去データ生成ありの場合は予算ラジオボタンチェック
		strValOrg = String.Empty
		' The budget radio is compared only when the stored past-data code is "1", using "1" for
		' optYosokuYosan and "2" otherwise.
		If mdtBunH(0).KityuDataSaiyouKbnCd.Equals("1") = True Then
			If optYosokuYosan.Checked = True Then
				strValOrg = "1"
			Else
				strValOrg = "2"
			End If
			'予算比例配分区分がDBの値と異なる場合は変更ありとする
			If mdtBunH(0).YosanHireiHaibunKbnCd.Equals(strValOrg) = False Then Return (True)
		End If

		'予算比例配分値（初期状態とグリッド値を比較し、不一致なら変更ありとする）
		'過去データ生成ありの時のみチェック
		If mdtBunH(0).KityuDataSaiyouKbnCd.Equals("1") = True Then
			' The budget column 7 is compared only under stored code "1"; each stored amount
			' passes through ChgTaniKingaku first because the grid shows unit-converted amounts.
			For i As Integer = 1 To mdtRkKinPL.Rows.Count
				decValueNew = GetGridValDec(grdPL, i, 7)
				decValueOrg = mdtRkKinPL(i - 1).RenKeiKinYosan
				' Decimal.Equals compares numeric value, so 1000 and 1000.0 count as equal.
				If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			Next
			For i As Integer = 1 To mdtRkKinBS.Rows.Count
				decValueNew = GetGridValDec(grdBS, i, 7)
				decValueOrg = mdtRkKinBS(i - 1).RenKeiKinYosan
				If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			Next
		End If

		'金額項目を上から順に比較し、比較の結果不一致なら変更ありとする（BS,PLテーブルとも）
		For i As Integer = 1 To mdtRkKinPL.Rows.Count
			' Columns 1 to 6 of each P/L row are compared with Bf5 through Kityu, and the first
			' mismatch returns True without checking the rest.
			decValueNew = GetGridValDec(grdPL, i, 1)
			decValueOrg = mdtRkKinPL(i - 1).RenKeiKinBf5
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdPL, i, 2)
			decValueOrg = mdtRkKinPL(i - 1).RenKeiKinBf4
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdPL, i, 3)
			decValueOrg = mdtRkKinPL(i - 1).RenKeiKinBf3
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdPL, i, 4)
			decValueOrg = mdtRkKinPL(i - 1).RenKeiKinBf2
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdPL, i, 5)
			decValueOrg = mdtRkKinPL(i - 1).RenKeiKinBf1
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdPL, i, 6)
			decValueOrg = mdtRkKinPL(i - 1).RenKeiKinKityu
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
		Next
		For i As Integer = 1 To mdtRkKinBS.Rows.Count
			' The B/S grid is compared in the same way as the P/L grid.
			decValueNew = GetGridValDec(grdBS, i, 1)
			decValueOrg = mdtRkKinBS(i - 1).RenKeiKinBf5
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdBS, i, 2)
			decValueOrg = mdtRkKinBS(i - 1).RenKeiKinBf4
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdBS, i, 3)
			decValueOrg = mdtRkKinBS(i - 1).RenKeiKinBf3
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdBS, i, 4)
			decValueOrg = mdtRkKinBS(i - 1).RenKeiKinBf2
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdBS, i, 5)
			decValueOrg = mdtRkKinBS(i - 1).RenKeiKinBf1
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
			decValueNew = GetGridValDec(grdBS, i, 6)
			decValueOrg = mdtRkKinBS(i - 1).RenKeiKinKityu
			If decValueNew.Equals(Common.ChgTaniKingaku(decValueOrg, fpParams.strKinGakuTaniCd)) = False Then Return (True)
		Next
		' False is returned only when every compared value matches its stored, unit-converted
		' counterpart.
		Return (False)
	End Function

	''' <summary>
	''' 入力チェック（前提条件）処理
	''' </summary>
	''' <returns>チェック結果[ True:OK、False:NG ]</returns>
	''' <remarks></remarks>
	Private Function Check_InputData_Joken() As Boolean
		Dim strValNew As String
		Dim strValOrg As String
		' The nullable type receives the control's Value directly; its ToString is used below for
		' a text comparison.
		Dim decValueNew As Decimal?
		Dim strMsg As String

		'未入力チェック（実効税率）
		If numJikkouZeiRitu.Value Is Nothing Then
			' The tax rate is required in every mode; the change comparison further down runs only
			' when SimulationStartKbnCd is "2".
			Call ShowChkMsg_NoInput("実効税率")
			Call numJikkouZeiRitu.Focus()
			Return (False)
		End If

		'未入力チェック（計算基準日）
		If datCalcKijyunYmd.Value Is Nothing Then
			Call ShowChkMsg_NoInput("計算基準日")
			Call datCalcKijyunYmd.Focus()
			Return (False)
		End If

		'前提条件および評価方法に変更があった場合の処理
		If mdtBunH(0).SimulationStartKbnCd.Equals("2") Then
			' strMsg collects the names of the changed items, joined with "、".
			strMsg = String.Empty

			'実効税率チェック
			strValOrg = mdtRkZtJk(0).JikkouZeiRitu
			decValueNew = numJikkouZeiRitu.Value
			' The comparison is textual: the stored string must equal the ToString output of the
			' entered Decimal exactly.
			If strValOrg.Equals(decValueNew.ToString) = False Then
				If Not String.IsNullOrEmpty(strMsg) Then strMsg &= "、"
				strMsg &= "実効税率"
			End If

			'計算基準日チェック
			strValNew = Conv_InputYmd(datCalcKijyunYmd.Text)
			strValOrg = mdtRkZtJk(0).CalcKijyunYmd
			If strValOrg.Equals(strValNew) = False Then
				If Not String.IsNullOrEmpty(strMsg) Then strMsg &= "、"
				strMsg &= "計算基準日"
			End If

			If String.IsNullOrEmpty(strMsg) = False Then
				' On No, both controls are reset from mdtRkZtJk row 0, the change flag is cleared
				' and False stops the save; on Yes, the routine falls through and returns True.
				If MessageBox.Show(strMsg & "に変更があります。" & vbCrLf & vbCrLf & "変更内容を反映すると、今まで登録した全シミュレーションを再登録する必要があります。" & vbCrLf & vbCrLf & "前提条件の変更による複数パターンのシミュレーションを作成したい場合、ファイルを複写して使用することで、今まで登録したシミュレーションを残しておくことができます。" & vbCrLf & vbCrLf & "変更内容を反映しますか？", "リスク分析シミュレーション", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
					'値が復元できないため、値を設定する
					numJikkouZeiRitu.Value = CDec(mdtRkZtJk(0).JikkouZeiRitu)
					datCalcKijyunYmd.Value = CDate(mdtRkZtJk(0).CalcKijyunYmd)
					'変更フラグOFF
					fpParams.blnChangedValue = False
					Return (False)
				End If
			End If
		End If

		Return (True)
	End Function

	''' <summary>
	''' パネル情報を保存する処理
	''' </summary>
	''' <returns>処理結果[ True:成功、False:失敗 ]</returns>
	''' <remarks></remarks>
	Private Function PanelSave_ByVisible() As Boolean
		' Only the first visible panel in this order is saved; if no panel is visible the routine
		' returns True without saving anything.
		If pnlKmInfo_Kmnsk.Visible = True Then '顧問先選択
			If Me.PanelSave_Kmnsk() = False Then
				Return (False)
			End If
		ElseIf pnlKmInfo_Daihyo.Visible = True Then '代表者情報
			If Me.PanelSave_Daihyo() = False Then
				Return (False)
			End If
		ElseIf pnlKmInfo_Yakuin.Visible = True Then '役員
			If Me.PanelSave_Yakuin() = False Then
				Return (False)
			End If
		ElseIf pnlKmInfo_Houjin.Visible = True Then '法人情報
			If Me.PanelSave_Houjin() = False Then
				Return (False)
			End If
		ElseIf pnlKmInfo_Zaimu.Visible = True Then '財務情報
			If Me.PanelSave_Zaimu() = False Then
				Return (False)
			End If
		ElseIf pnlKmInfo_Joken.Visible = True Then '前提条件
			If Me.PanelSave_Joken() = False Then
				Return (False)
			End If
		End If

		' True means either the visible panel's save succeeded or no panel was visible.
		Return (True)
	End Function

	''' <summary>
	''' パネル「顧問先情報」の情報を保存する処理
	''' </summary>
	''' <returns>処理結果[ True:成功、False:失敗 ]</returns>
	''' <remarks></remarks>
	Private Function PanelSave_Kmnsk() As Boolean
		' A one-row table is built just for this save, keyed by the license number and analysis
		' serial number from fpParams.
		Dim dtTDRENKEIKOMONSAKI As dstKomInfo.TDRENKEIKOMONSAKIDataTable
		Dim drNew As dstKomInfo.TDRENKEIKOMONSAKIRow

		'入力チェック
		If Me.Check_InputData_Kmnsk() = False Then
			Return (False)
		End If

		'保存データ作成
		dtTDRENKEIKOMONSAKI = New dstKomInfo.TDRENKEIKOMONSAKIDataTable
		drNew = dtTDRENKEIKOMONSAKI.NewTDRENKEIKOMONSAKIRow
		drNew.LicenseNo = fpParams.strLicenseNo
		drNew.BunsekiRenban = fpParams.decBunsekiRenban
		drNew.RenkeiEditKbnCd = "2"
		drNew.KomonsakiCd = fpParams.strKomonsakiCd
		drNew.KomonsakiNml = Common.ReplaceCtlChar(txtKomonsakiNml.Text)
		drNew.PostCdNms = Common.ReplaceCtlChar(txtPostCdNms.Text)
		drNew.Addr1Memo = Common.ReplaceCtlChar(txtAddr1Memo.Text)
		drNew.Addr2Memo = Common.ReplaceCtlChar(txtAddr2Memo.Text)
		drNew.TelNoNmm = Common.ReplaceCtlChar(txtTelNoNmm.Text)
		drNew.FaxNoNmm = Common.ReplaceCtlChar(txtFaxNoNmm.Text)

		dtTDRENKEIKOMONSAKI.Rows.Add(drNew)

		'保存処理
		If basKomInfo.Save_tdRenkeiKomonSaki(dtTDRENKEIKOMONSAKI) = False Then
			Return (False)
		End If

		'変更フラグOFF
		fpParams.blnChangedValue = False
		'顧問先名を退避
		fpParams.strKomonsakiNm = dtTDRENKEIKOMONSAKI.Item(0).KomonsakiNml

		' The flag is cleared and the saved name copied to fpParams only after a successful save.
		Return (True)
	End Function

End Class
