' Holds the button and event handlers of frmKomInfo, together with the helpers they use for
' grdYakuin, grdPL and grdBS. grdPL and grdBS are compared against, and reset from, the original
' rows kept in mdtRkKinPLOrg and mdtRkKinBSOrg. Each amount is unit-converted by
' Common.ChgTaniKingaku with fpParams.strKinGakuTaniCd. optYosokuYosan picks which source feeds
' column 7. The reset button first asks Check_ZaimuYosokuChange and the mblnIsYosokuChanged flag
' whether anything differs, and only then calls BackToYosokuInit, which clears that flag. Save,
' row moves and resets mark fpParams.blnChangedValue, and grdYakuin titles in column 0 always come
' from mstrGridYkTitle by row position.
Option Explicit On
Imports RiskAnalysis.ExceptionManager
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields
Imports RiskAnalysis.Common
Partial Public Class frmKomInfo
    Inherits frmBaseForm

    ''' <summary>
    ''' Returns False only when all of columns 1 through 7 of the row read as empty strings, so a
    ''' single filled cell makes the row count as entered; column 0, which holds the title from
    ''' mstrGridYkTitle, is not checked, and because And is used all seven cells are read every
    ''' time.
    ''' </summary>
    Private Function CheckGrdYakuinIsInput(ByVal vintRow As Integer) As Boolean

        If GetGridValStr(Me.grdYakuin, vintRow, 1).Equals(String.Empty) And GetGridValStr(Me.grdYakuin, vintRow, 2).Equals(String.Empty) And GetGridValStr(Me.grdYakuin, vintRow, 3).Equals(String.Empty) And
           GetGridValStr(Me.grdYakuin, vintRow, 4).Equals(String.Empty) And GetGridValStr(Me.grdYakuin, vintRow, 5).Equals(String.Empty) And GetGridValStr(Me.grdYakuin, vintRow, 6).Equals(String.Empty) And
           GetGridValStr(Me.grdYakuin, vintRow, 7).Equals(String.Empty) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 顧客情報DBのデータを、日付け表示用の文字列に変換後取得する
    ''' Labelへの出力専用です
    ''' </summary>
    ''' <param name="vstrDate"></param>
    ''' <returns>顧客情報DB日付型データ(文字列表示)</returns>
    ''' <remarks></remarks>
    Private Function Conv_DispYmd(ByVal vstrDate As String) As String
        Dim dtmDate As DateTime

        '直接DBに紐付く必要のない表示用日付型データをここで準備する
        If DateTime.TryParse(vstrDate, dtmDate) Then
            Return dtmDate.ToString("yyyy年MM月dd日")
        End If

        Return vstrDate
    End Function

    ''' <summary>
    ''' システム日付用の日付文字列に変換した文字列データを返す
    ''' DB反映、Textboxへの代入用メソッドです
    ''' </summary>
    ''' <param name="vstrDate"></param>
    ''' <returns>顧客情報DB日付型データ(yyyy/MM/dd形式)</returns>
    ''' <remarks></remarks>
    Private Function Conv_InputYmd(ByVal vstrDate As String) As String
        Dim dtmDate As DateTime

        'しかし、システム上保持している日付け型のデータと表示用の日付け型データは統一してここで準備する
        If DateTime.TryParse(vstrDate, dtmDate) Then
            Return dtmDate.ToString("yyyy/MM/dd")
        End If

        Return vstrDate
    End Function

    ''' <summary>
    ''' Copies the fields in columns 1 to 6 into row 1 of grdYakuin, and writes column 0 with
    ''' mstrGridYkTitle(1), so row 1 stays in step with those controls; column 7 is not written
    ''' here.
    ''' </summary>
    Private Sub SetYakuinLinkDaihyo()

        grdYakuin.SetData(1, 0, mstrGridYkTitle(1))
        grdYakuin.SetData(1, 1, txtDHDaihyosyaNml.Text)
        grdYakuin.SetData(1, 2, txtDHDaihyosyaKana.Text)
        grdYakuin.SetData(1, 3, cboDHSeibetu.SelectedValue)

        ' An empty birth date writes an empty string instead of the control text, so
        ' CheckGrdYakuinIsInput sees that cell as blank.
        If Me.datDHBirthYmd.Value Is Nothing Then
            grdYakuin.SetData(1, 4, String.Empty)
        Else
            grdYakuin.SetData(1, 4, datDHBirthYmd.Text)
        End If

        grdYakuin.SetData(1, 5, numDHNenrei.Value)
        grdYakuin.SetData(1, 6, txtDHYakuSyokuNml.Text)
    End Sub

    Private Sub datDHBirthYmd_Validated(sender As Object, e As EventArgs) Handles datDHBirthYmd.Validated

        Try
            Dim intNenrei As Integer = 0
            ' The age is recomputed by Common.CalcNenrei against datCalcKijyunYmd only when a
            ' birth date exists; clearing the birth date leaves numDHNenrei holding its previous
            ' value.
            If Me.datDHBirthYmd.Value IsNot Nothing Then
                intNenrei = Common.CalcNenrei(Me.datCalcKijyunYmd.Value, Me.datDHBirthYmd.Value)
                Me.numDHNenrei.Value = intNenrei
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub btnBackToYosokuInit_Click(sender As Object, e As EventArgs) Handles btnBackToYosokuInit.Click

        Try
            Dim blnIsYosokuChanged As Boolean = False

            ' Compares the grids with the originals using the column 7 source currently selected,
            ' and the result is combined with mblnIsYosokuChanged; when neither reports a change,
            ' no prompt appears, nothing is reset, and focus simply moves to grdPL.
            blnIsYosokuChanged = Check_ZaimuYosokuChange(Me.optYosokuYosan.Checked)

            If mblnIsYosokuChanged Or blnIsYosokuChanged Then
                Dim intRet As Integer = MessageBox.Show("入力内容が失われます。初期値に戻してよろしいですか。", "リスク分析シミュレーション", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                ' Cancel leaves the method before the focus change, so the grids and the change
                ' flag stay as they were.
                If intRet = DialogResult.Cancel Then
                    Exit Sub
                End If

                BackToYosokuInit()

            End If

            Me.grdPL.Focus()
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Grid row N is filled from table row N-1 of each original table. Columns 1 to 6 take Bf5
    ''' through Kityu, and column 7 takes RenKeiKinYosan or RenKeiKinYosanHireiHaibun. Each value is
    ''' unit-converted and formatted with "#,0"; for example, a converted 1234567.8 is shown as
    ''' "1,234,568".
    ''' </summary>
    Private Sub BackToYosokuInit()
        Dim intYear As Integer
        Dim intRow As Integer
        Dim drPL As dstKomInfo.TDRENKEIKINGAKURow

        For intYear = 1 To mdtRkKinPLOrg.Rows.Count
            drPL = mdtRkKinPLOrg(intYear - 1)

            If Me.optYosokuYosan.Checked Then
                Me.grdPL.SetData(intYear, 7, Common.ChgTaniKingaku(drPL.RenKeiKinYosan, fpParams.strKinGakuTaniCd).ToString("#,0"))
            Else
                Me.grdPL.SetData(intYear, 7, Common.ChgTaniKingaku(drPL.RenKeiKinYosanHireiHaibun, fpParams.strKinGakuTaniCd).ToString("#,0"))
            End If

            Me.grdPL.SetData(intYear, 1, Common.ChgTaniKingaku(drPL.RenKeiKinBf5, fpParams.strKinGakuTaniCd).ToString("#,0"))
            Me.grdPL.SetData(intYear, 2, Common.ChgTaniKingaku(drPL.RenKeiKinBf4, fpParams.strKinGakuTaniCd).ToString("#,0"))
            Me.grdPL.SetData(intYear, 3, Common.ChgTaniKingaku(drPL.RenKeiKinBf3, fpParams.strKinGakuTaniCd).ToString("#,0"))
            Me.grdPL.SetData(intYear, 4, Common.ChgTaniKingaku(drPL.RenKeiKinBf2, fpParams.strKinGakuTaniCd).ToString("#,0"))
            Me.grdPL.SetData(intYear, 5, Common.ChgTaniKingaku(drPL.RenKeiKinBf1, fpParams.strKinGakuTaniCd).ToString("#,0"))
            Me.grdPL.SetData(intYear, 6, Common.ChgTaniKingaku(drPL.RenKeiKinKityu, fpParams.strKinGakuTaniCd).ToString("#,0"))

            drPL = Nothing

            ' Column 7 of each restored row gets ConfigStyle again.
            Common.SetGridColorStyle(Me.grdPL, intYear, 7, Common.penmSetGridStyle.ConfigStyle)

        Next

        For intRow = 1 To mdtRkKinBSOrg.Rows.Count
            With mdtRkKinBSOrg(intRow - 1)
                If Me.optYosokuYosan.Checked Then
                    Me.grdBS.SetData(intRow, 7, Common.ChgTaniKingaku(.RenKeiKinYosan, fpParams.strKinGakuTaniCd).ToString("#,0"))
                Else
                    Me.grdBS.SetData(intRow, 7, Common.ChgTaniKingaku(.RenKeiKinYosanHireiHaibun, fpParams.strKinGakuTaniCd).ToString("#,0"))
                End If

                Me.grdBS.SetData(intRow, 1, Common.ChgTaniKingaku(.RenKeiKinBf5, fpParams.strKinGakuTaniCd).ToString("#,0"))
                Me.grdBS.SetData(intRow, 2, Common.ChgTaniKingaku(.RenKeiKinBf4, fpParams.strKinGakuTaniCd).ToString("#,0"))
                Me.grdBS.SetData(intRow, 3, Common.ChgTaniKingaku(.RenKeiKinBf3, fpParams.strKinGakuTaniCd).ToString("#,0"))
                Me.grdBS.SetData(intRow, 4, Common.ChgTaniKingaku(.RenKeiKinBf2, fpParams.strKinGakuTaniCd).ToString("#,0"))
                Me.grdBS.SetData(intRow, 5, Common.ChgTaniKingaku(.RenKeiKinBf1, fpParams.strKinGakuTaniCd).ToString("#,0"))
                Me.grdBS.SetData(intRow, 6, Common.ChgTaniKingaku(.RenKeiKinKityu, fpParams.strKinGakuTaniCd).ToString("#,0"))
            End With

            Common.SetGridColorStyle(Me.grdBS, intRow, 7, Common.penmSetGridStyle.ConfigStyle)

        Next

        ' Totals are recalculated only after every PL and BS row has been restored, so they
        ' reflect the restored amounts; the local change flag is then cleared while the form-wide
        ' flag is set.
        CalcZaimuSumKmk()
        mblnIsYosokuChanged = False
        fpParams.blnChangedValue = True
    End Sub

    ''' <summary>
    ''' Scans grdPL and then grdBS, checking column 7 and then columns 1 to 6 in each row, and
    ''' returns True at the first cell whose decimal value differs from the unit-converted original.
    ''' A difference counts only when that grid row has AllowEditing, so differences in read-only
    ''' rows are ignored. For example, if the conversion yields 1500, a cell holding 1,500 matches,
    ''' while 1,501 in an editable row returns True.
    ''' </summary>
    Private Function Check_ZaimuYosokuChange(ByVal vblnYosokuYosanChecked As Boolean) As Boolean
        Dim intYear As Integer
        Dim intRow As Integer
        Dim decSetVal As Decimal
        Dim decOrgVal As Decimal

        ' Returned when both loops finish without a difference, which includes the case where both
        ' original tables have no rows.
        Check_ZaimuYosokuChange = False

        For intYear = 1 To mdtRkKinPLOrg.Rows.Count
            decSetVal = GetGridValDec(Me.grdPL, intYear, 7)

            ' The caller's option state decides whether column 7 is compared with the forecast
            ' source or with the proportional allocation source.
            If vblnYosokuYosanChecked Then
                decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinYosan
            Else
                decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinYosanHireiHaibun
            End If

            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdPL, intYear, 1)
            decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinBf5
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdPL, intYear, 2)
            decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinBf4
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdPL, intYear, 3)
            decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinBf3
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdPL, intYear, 4)
            decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinBf2
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdPL, intYear, 5)
            decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinBf1
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdPL, intYear, 6)
            decOrgVal = mdtRkKinPLOrg(intYear - 1).RenKeiKinKityu
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdPL.Rows(intYear).AllowEditing Then
                    Return True
                End If
            End If
        Next

        ' Runs the same column order and the same AllowEditing rule for grdBS, with grid row N
        ' again mapped to table row N-1.
        For intRow = 1 To mdtRkKinBSOrg.Rows.Count
            decSetVal = GetGridValDec(Me.grdBS, intRow, 7)

            If vblnYosokuYosanChecked Then
                decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinYosan
            Else
                decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinYosanHireiHaibun
            End If

            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdBS, intRow, 1)
            decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinBf5
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdBS, intRow, 2)
            decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinBf4
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdBS, intRow, 3)
            decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinBf3
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdBS, intRow, 4)
            decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinBf2
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdBS, intRow, 5)
            decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinBf1
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If

            decSetVal = GetGridValDec(Me.grdBS, intRow, 6)
            decOrgVal = mdtRkKinBSOrg(intRow - 1).RenKeiKinKityu
            If Not decSetVal.Equals(Common.ChgTaniKingaku(decOrgVal, fpParams.strKinGakuTaniCd)) Then
                If grdBS.Rows(intRow).AllowEditing Then
                    Return True
                End If
            End If
        Next

    End Function

    Private Sub pnlKmInfo_Zaimu_VisibleChanged(sender As Object, e As EventArgs) Handles pnlKmInfo_Zaimu.VisibleChanged
        Try
            ' Visibility changes during loading are ignored; after that, the flag is only ever set
            ' to True here and nothing in this code sets it back.
            If mblnIsLoading Then Exit Sub

            If pnlKmInfo_Zaimu.Visible Then
                mblnIsPnlZaimuShown = True
            End If

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both the button and the menu item. Focus is first moved to btnSave, or to btnNext
    ''' when btnSave is hidden, so the control being edited loses focus before PanelSave_ByVisible
    ''' runs.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click, mnuSave.Click

        Try
            If Me.btnSave.Visible Then
                Me.btnSave.Focus()
            Else
                Me.btnNext.Focus()
            End If

            ' When PanelSave_ByVisible returns False, the method ends here without showing any
            ' message.
            If PanelSave_ByVisible() = False Then
                Exit Sub
            End If

            ' mdtBunH must contain at least one row; if it is empty, the exception is caught below
            ' and shown through ShowExErrorMsg.
            If Me.mdtBunH(0).SimulationStartKbnCd.Equals("2") Then
                MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("保存しました。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            SefDefFocus()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try

    End Sub

    Private Sub tabZaimu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabZaimu.SelectedIndexChanged
        Try
            ' Tab index 0 gives focus to grdPL, and every other index gives focus to grdBS.
            If Me.tabZaimu.SelectedIndex = 0 Then
                Me.grdPL.Focus()
            Else
                Me.grdBS.Focus()
            End If
        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub btnRowMoveUp_Click(sender As Object, e As EventArgs) Handles btnRowMoveUp.Click

        Try
            Dim intGrdRow As Integer
            ' Only rows from 3 upward can move up, so row 1, which SetYakuinLinkDaihyo keeps
            ' linked to the representative fields, never moves and no row can be moved into it;
            ' for example, selecting row 3 swaps its contents with row 2.
            If grdYakuin.Row > 2 Then

                grdYakuin.Rows(grdYakuin.Row).Move(grdYakuin.Row - 1)

                ' Move carries the titles along with the row data, so column 0 of every data row
                ' is rewritten from mstrGridYkTitle to keep each title tied to its row position.
                For intGrdRow = 1 To grdYakuin.Rows.Count - 1
                    grdYakuin.SetData(intGrdRow, 0, mstrGridYkTitle(intGrdRow))
                Next
                fpParams.blnChangedValue = True
            End If

            Me.grdYakuin.Focus()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub

    Private Sub btnRowMoveDown_Click(sender As Object, e As EventArgs) Handles btnRowMoveDown.Click

        Try
            Dim intGrdRow As Integer
            ' The current row must be between 2 and Rows.Count - 2; for example, with Rows.Count
            ' 6, rows 2 to 4 can move down, while row 1 and the last row, 5, cannot.
            If grdYakuin.Row > 1 And grdYakuin.Row < grdYakuin.Rows.Count - 1 Then
                grdYakuin.Rows(grdYakuin.Row).Move(grdYakuin.Row + 1)
                For intGrdRow = 1 To grdYakuin.Rows.Count - 1
                    grdYakuin.SetData(intGrdRow, 0, mstrGridYkTitle(intGrdRow))
                Next
                ' The change flag is set only when a row actually moved, but focus returns to
                ' grdYakuin in either case.
                fpParams.blnChangedValue = True
            End If

            Me.grdYakuin.Focus()

        Catch ex As Exception
            ShowExErrorMsg(ex)
        End Try
    End Sub
End Class
