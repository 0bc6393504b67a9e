' Loads one analysis's linked records into the form's panels (company contact, representative,
' officers grid, corporate settlement data) and clears them all again. Each PanelLoad_ function
' fetches its tables through basKomInfo with fpParams.strLicenseNo and fpParams.decBunsekiRenban.
' It returns False when a fetch returns Nothing, throws when a required master table or source
' table has no rows, and passes any other exception on to the caller. The loaded tables are kept
' in form fields (mdtRkKmSkOrg, mdtRkDhs, mdtRkYakuin, mdtTaiKos, mdtRkHjnOrg, mdtRkHjn). The
' loaders also read state set elsewhere: datCalcKijyunYmd, mdtBunH, mblnIsFirstDemoMode and
' mstrGridYkTitle.
Option Explicit On

Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid

Partial Public Class frmKomInfo
    Inherits frmBaseForm

    ''' <summary>
    ''' Resets every panel to empty. grdPL and grdBS keep their row count and only lose their
    ''' values, while grdYakuin is cut back to its header plus two rows.
    ''' </summary>
    Private Sub DispClear()
        txtKomonsakiNml.Text = String.Empty
        txtPostCdNms.Text = String.Empty
        txtAddr1Memo.Text = String.Empty
        txtAddr2Memo.Text = String.Empty
        txtTelNoNmm.Text = String.Empty
        txtFaxNoNmm.Text = String.Empty
        txtDHDaihyosyaNml.Clear()
        txtDHDaihyosyaKana.Clear()
        txtDHYakuSyokuNml.Clear()
        datDHBirthYmd.Clear()
        cboDHSeibetu.Clear()
        ' Keeps the header row and two data rows. The cells of rows 1 and 2 are emptied below, and column
        ' 0 titles are written back afterwards because the loop wipes them.
        grdYakuin.Rows.Count = 3
        For c As Integer = 0 To grdYakuin.Cols.Count - 1
            grdYakuin.SetData(1, c, DBNull.Value, False)
            grdYakuin.SetData(2, c, DBNull.Value, False)
        Next
        grdYakuin.SetData(1, 0, Me.mstrGridYkTitle(1), False)
        grdYakuin.SetData(2, 0, Me.mstrGridYkTitle(2), False)
        ' Columns 7 and 8 carry the hidden officer serial number and the retirement flag that
        ' PanelLoad_Yakuin writes, so they are hidden again once cleared.
        grdYakuin.Cols(7).Visible = False
        grdYakuin.Cols(8).Visible = False
        lblKessanKaishi.Text = String.Empty
        lblKessanShuryou.Text = String.Empty
        lblKi.Text = String.Empty
        lblKiSuu.Text = String.Empty
        datSeturituYmd.Clear()
        numKiSuu.Clear()
        datKessanKaishi.Clear()
        cboBsSelKbn.Clear()
        cboPlSelKbn.Clear()
        ' Unlike grdYakuin, these loops run from row 0 and column 0, so header and title cells of
        ' grdPL and grdBS are emptied too and nothing restores them here.
        For r As Integer = 0 To grdPL.Rows.Count - 1
            For c As Integer = 0 To grdPL.Cols.Count - 1
                grdPL.SetData(r, c, DBNull.Value, False)
            Next
        Next
        For r As Integer = 0 To grdBS.Rows.Count - 1
            For c As Integer = 0 To grdBS.Cols.Count - 1
                grdBS.SetData(r, c, DBNull.Value, False)
            Next
        Next
        grdPL.Cols(8).Visible = False
        grdBS.Cols(8).Visible = False
        numJikkouZeiRitu.Clear()
        datCalcKijyunYmd.Clear()

    End Sub

    ''' <summary>
    ''' Shows the company's contact data. The kind "1" table is kept in mdtRkKmSkOrg and must have
    ''' rows. The kind "2" table is displayed, or a copy of the kind "1" table when kind "2" has no
    ''' rows, so row 0 always exists when the text boxes are filled.
    ''' </summary>
    Private Function PanelLoad_Kmnsk() As Boolean
        Try

            mdtRkKmSkOrg = basKomInfo.Select_tdRenkeiKomonSaki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "1")
            ' A Nothing result ends the load with False and no message, whereas an empty result
            ' raises an error.
            If mdtRkKmSkOrg Is Nothing Then Return False
            '変換元(連携元)データ確認 *** 2016/05/26
            If Me.mdtRkKmSkOrg.Rows.Count = 0 Then
                Throw New Exception("分析連携顧問先データが存在しません。")
            End If

            '分析連携顧問先データ取得
            Dim dtRkKmSk As dstKomInfo.TDRENKEIKOMONSAKIDataTable = basKomInfo.Select_tdRenkeiKomonSaki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If dtRkKmSk Is Nothing Then Return False
            '変換元(連携先)データ確認 *** 2016/05/26
            If dtRkKmSk.Rows.Count = 0 Then
                ' The fallback is a Copy, so later edits to the displayed table do not change the
                ' rows held in mdtRkKmSkOrg.
                dtRkKmSk.Clear()
                dtRkKmSk = CType(Me.mdtRkKmSkOrg.Copy, dstKomInfo.TDRENKEIKOMONSAKIDataTable)
            End If

            '画面表示
            txtKomonsakiNml.Text = dtRkKmSk(0).KomonsakiNml
            txtPostCdNms.Text = dtRkKmSk(0).PostCdNms
            txtAddr1Memo.Text = dtRkKmSk(0).Addr1Memo
            txtAddr2Memo.Text = dtRkKmSk(0).Addr2Memo
            txtTelNoNmm.Text = dtRkKmSk(0).TelNoNmm
            txtFaxNoNmm.Text = dtRkKmSk(0).FaxNoNmm
        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Binds the gender combo to the gender master, then fills the representative fields from the
    ''' kind "2" representative data, or from fixed defaults when there is none.
    ''' </summary>
    Private Function PanelLoad_Daihyo() As Boolean
        Try
            Dim dtRkDhs As New dstKomInfo.TDRENKEIDAIHYOSYADataTable
            Dim dtSeiBetuKbn As dstKomInfo.TMSEIBETUKBNDataTable = Select_tmSeiBetuKbn()
            If dtSeiBetuKbn Is Nothing Then Return False
            If dtSeiBetuKbn.Rows.Count = 0 Then
                Throw New Exception("性別区分マスタが存在しません。")
            End If
            '分析連携代表者データ取得
            dtRkDhs = basKomInfo.Select_tdRenkeiDaihyosya(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If dtRkDhs Is Nothing Then Return False

            'コンボボックスの設定
            Me.cboDHSeibetu.DataSource = dtSeiBetuKbn
            Me.cboDHSeibetu.ListColumns(0).Visible = False
            Me.cboDHSeibetu.ListColumns(1).Width = Me.cboDHSeibetu.Width
            Me.cboDHSeibetu.TextSubItemIndex = 1
            Me.cboDHSeibetu.ValueSubItemIndex = 0

            ' With no linked representative, the fields get defaults: the fixed title, the
            ' birth-date option with a fixed date, and gender code "1".
            If dtRkDhs.Rows.Count = 0 Then
                Me.txtDHDaihyosyaNml.Text = String.Empty
                Me.txtDHDaihyosyaKana.Text = String.Empty
                Me.txtDHYakuSyokuNml.Text = "代表取締役社長" '転記元データが無い場合は初期値として全データ共通設定
                Me.optBirth.Checked = True
                Me.datDHBirthYmd.Value = CDate("1955/1/1")
                ' The age is derived from the reference date control, so datCalcKijyunYmd must
                ' already hold its value when this runs.
                Me.numDHNenrei.Value = CalcNenrei(Me.datCalcKijyunYmd.Value, Me.datDHBirthYmd.Value)
                Me.cboDHSeibetu.SelectedValue = "1"
            Else
                Me.txtDHDaihyosyaNml.Text = dtRkDhs(0).DaihyosyaNml
                Me.txtDHDaihyosyaKana.Text = dtRkDhs(0).DaihyosyaKana
                Me.txtDHYakuSyokuNml.Text = dtRkDhs(0).YakuSyokuNml
                ' An empty birth string means the age was entered directly. The age option is
                ' chosen and the date is emptied. Both branches then load the stored Nenrei.
                If String.IsNullOrEmpty(dtRkDhs(0).BirthYmd) Then
                    Me.optNenrei.Checked = True
                    Me.datDHBirthYmd.Value = Nothing
                Else
                    Me.optBirth.Checked = True
                    Me.datDHBirthYmd.Value = CDate(dtRkDhs(0).BirthYmd)
                End If
                Me.numDHNenrei.Value = dtRkDhs(0).Nenrei
                If Not String.IsNullOrEmpty(dtRkDhs(0).SeibetuCd) Then
                    Me.cboDHSeibetu.SelectedValue = dtRkDhs(0).SeibetuCd
                Else
                    Me.cboDHSeibetu.SelectedValue = -1
                End If
            End If
            ' mdtRkDhs receives the fetched rows. When the defaults branch ran, this copy has zero
            ' rows, so the default values exist only in the controls.
            mdtRkDhs.Clear()
            mdtRkDhs = CType(dtRkDhs.Copy, dstKomInfo.TDRENKEIDAIHYOSYADataTable)

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Fills the officers grid from the kind "2" officer data. The grid always ends with at least
    ''' two data rows, and row 1 is locked against editing. Each row's hidden retirement flag
    ''' depends on the analysis state of mcstrFunctionID_Taishoku01.
    ''' </summary>
    Private Function PanelLoad_Yakuin() As Boolean

        Try
            Dim ReCalcKbnCd As String = String.Empty
            '性別区分マスタ取得
            Dim dtSeiBetuKbn As dstKomInfo.TMSEIBETUKBNDataTable = Select_tmSeiBetuKbn()
            If dtSeiBetuKbn Is Nothing Then Return False
            If dtSeiBetuKbn.Rows.Count = 0 Then
                Throw New Exception("性別区分マスタが存在しません。")
            End If

            '分析状態データ取得
            Dim dtTdBunsekiState As dstComDataUpdate.TDBUNSEKISTATEDataTable = ComDataUpdate.Select_tdBunsekiState(fpParams.strLicenseNo, fpParams.decBunsekiRenban, mcstrFunctionID_Taishoku01)
            If dtTdBunsekiState.Rows.Count = 0 Then
                '分析状態データが無い場合、再計算区分('1':未実行 '2':実行済)=1扱い
                ReCalcKbnCd = "1"
            Else
                '分析状態データの再計算区分('1':未実行 '2':実行済)をセット
                ReCalcKbnCd = dtTdBunsekiState(0).ReCalcKbnCd
            End If

            Dim dtRkYakuin As dstKomInfo.TDRENKEIYAKUINDataTable = basKomInfo.Select_tdRenkeiYakuin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If dtRkYakuin Is Nothing Then Return False

            ' The retirement records are stored in mdtTaiKos. A Nothing result ends the load with
            ' False, like the other fetches.
            Me.mdtTaiKos = basKomInfo.Select_tdTaishokuKouseki(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If Me.mdtTaiKos Is Nothing Then Return False

            '役員台帳セット処理
            '-------------------------------------------------------
            '性別名称取得用ハッシュテーブル作成

            Dim hsSeibetu As New Hashtable
            ' Maps each gender code to its name. Hashtable.Add throws on a duplicate ObjCd, and
            ' the catch passes that on. As column 3's DataMap, the table makes cells that hold a
            ' code display the name.
            For i As Integer = 0 To dtSeiBetuKbn.Rows.Count - 1
                hsSeibetu.Add(dtSeiBetuKbn(i).ObjCd, dtSeiBetuKbn(i).ObjNml)
            Next
            Me.grdYakuin.Cols(3).DataMap = hsSeibetu
            Me.grdYakuin.Cols(3).TextAlign = TextAlignEnum.CenterCenter
            If dtRkYakuin.Rows.Count = 0 Then

                'データが無い場合、空のグリッドを表示
                Me.grdYakuin.Rows.Count = 3
                SetYakuinLinkDaihyo()
                grdYakuin.SetData(1, 7, String.Empty, False)
                grdYakuin.SetData(1, 8, String.Empty, False)
                grdYakuin.SetData(2, 0, Me.mstrGridYkTitle(2), False)

                For DataColCnt As Integer = 1 To 8
                    grdYakuin.SetData(2, DataColCnt, String.Empty, False)
                Next

            Else
                'データが有る場合、グリッドに表示
                Me.grdYakuin.Rows.Count = dtRkYakuin.Rows.Count + 1
                For RowCnt As Integer = 0 To dtRkYakuin.Rows.Count - 1
                    With Me.grdYakuin.Rows(RowCnt + 1)

                        'タイトル
                        .Item(0) = mstrGridYkTitle(RowCnt + 1)

                        '氏名
                        .Item(1) = dtRkYakuin(RowCnt).YakuinNml
                        '氏名カナ
                        .Item(2) = dtRkYakuin(RowCnt).YakuinKana
                        '性別
                        .Item(3) = dtRkYakuin(RowCnt).SeibetuCd
                        '生年月日
                        .Item(4) = Conv_DispYmd(dtRkYakuin(RowCnt).BirthYmd)
                        '年齢
                        .Item(5) = dtRkYakuin(RowCnt).Nenrei
                        '役職
                        .Item(6) = dtRkYakuin(RowCnt).YakuSyokuNml
                        '非表示連番
                        .Item(7) = dtRkYakuin(RowCnt).YakuinRenBan
                        '非表示退職社長有無
                        If ReCalcKbnCd.Equals("1") Then
                            .Item(8) = String.Empty
                        Else
                            .Item(8) = dtRkYakuin(RowCnt).TaishokuKousekiUmu
                        End If
                    End With

                    ' Only the age column (5) of each loaded row gets the ConfigStyle look.
                    SetGridColorStyle(Me.grdYakuin, RowCnt + 1, 5, penmSetGridStyle.ConfigStyle)
                Next

                ' A single officer gives Rows.Count 2. One more row makes it 3, and the new row 2
                ' gets its title and blank cells, matching the no-data layout.
                If dtRkYakuin.Rows.Count = 1 Then
                    '2行挿入
                    Me.grdYakuin.Rows.Count += 1

                    'データが無い場合、空のグリッドを表示
                    grdYakuin.SetData(2, 0, Me.mstrGridYkTitle(2), False)
                    For DataColCnt As Integer = 1 To 8
                        grdYakuin.SetData(2, DataColCnt, String.Empty, False)
                    Next

                End If
            End If
            ' Runs in both branches, so row 1 is read-only with locked styling on columns 1 to 6,
            ' whether it came from the data or from SetYakuinLinkDaihyo.
            grdYakuin.Rows(1).AllowEditing = False

            'スタイル変更
            For Col As Integer = 1 To 6
                SetGridColorStyle(grdYakuin, 1, Col, penmSetGridStyle.Lock)
            Next

            ' Only the final Copy remains in mdtRkYakuin. It is a separate table from dtRkYakuin.
            Me.mdtRkYakuin.Clear()
            Me.mdtRkYakuin = New dstKomInfo.TDRENKEIYAKUINDataTable
            Me.mdtRkYakuin = CType(dtRkYakuin.Copy, dstKomInfo.TDRENKEIYAKUINDataTable)

            ' Puts the cursor on row 2, column 1, the first cell outside the locked row 1.
            grdYakuin.Select(2, 1, True)
        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Loads the corporate settlement data, the industry and size combos, and the B/S and P/L
    ''' selection controls. The layout is chosen by mdtBunH(0).FenraNorKbnCd and
    ''' mblnIsFirstDemoMode. As with contact data, kind "1" rows are required and kind "2" falls
    ''' back to a copy of them.
    ''' </summary>
    Private Function PanelLoad_Houjin() As Boolean
        Try
            '分析連携法人データ取得
            Me.mdtRkHjnOrg = basKomInfo.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "1")
            If Me.mdtRkHjnOrg Is Nothing Then Return False

            '変換元(連携元)データ確認
            If mdtRkHjnOrg.Rows.Count = 0 Then
                Throw New Exception("分析連携法人データが存在しません。")
            End If

            '複製元分析連携法人データ
            Dim dtRkHjn As dstKomInfo.TDRENKEIHOUJINDataTable = basKomInfo.Select_tdRenkeiHoujin(fpParams.strLicenseNo, fpParams.decBunsekiRenban, "2")
            If dtRkHjn Is Nothing Then Return False

            '変換元(連携先)データ確認
            If dtRkHjn.Rows.Count = 0 Then
                dtRkHjn.Clear()
                dtRkHjn = CType(mdtRkHjnOrg.Copy, dstKomInfo.TDRENKEIHOUJINDataTable)
            End If

            'コンボボックスデータ取得(2014/02/25) *************************************************
            '業種マスタ
            Dim dtGyoushu As dstKomInfo.TMGYOUSHUDataTable = basKomInfo.Select_tmGyoushu()
            If dtGyoushu Is Nothing Then Return False
            If dtGyoushu.Rows.Count = 0 Then
                Throw New Exception("業種マスタが存在しません。")
            End If
            '売上規模
            Dim dtJuugyouinsu As dstKomInfo.TMJUUGYOUINSUDataTable = basKomInfo.Select_tmJuugyouinsu()
            If dtJuugyouinsu Is Nothing Then Return False
            If dtJuugyouinsu.Rows.Count = 0 Then
                Throw New Exception("従業員数マスタが存在しません。")
            End If

            'コンボボックスの設定
            Me.cboGyoushu.DataSource = dtGyoushu
            Me.cboGyoushu.ListColumns(0).Visible = False
            Me.cboGyoushu.ListColumns(1).Width = Me.cboGyoushu.Width
            Me.cboGyoushu.TextSubItemIndex = 1
            Me.cboGyoushu.ValueSubItemIndex = 0

            Me.cboKibo.DataSource = dtJuugyouinsu
            Me.cboKibo.ListColumns(0).Visible = False
            Me.cboKibo.ListColumns(1).Width = Me.cboKibo.Width
            Me.cboKibo.TextSubItemIndex = 1
            Me.cboKibo.ValueSubItemIndex = 0

            Dim strGyoushuCd As String
            Dim strJuugyouinsuCd As String
            ' Since dtRkHjn is not empty at this point, the codes come from row 0. They are
            ' trimmed of surrounding spaces before being matched against the combo values.
            If dtRkHjn.Rows.Count = 0 Then
                strGyoushuCd = dtGyoushu(0).ObjCd
                strJuugyouinsuCd = dtJuugyouinsu(0).ObjCd
            Else
                strGyoushuCd = dtRkHjn(0).GyoushuCd.Trim()
                strJuugyouinsuCd = dtRkHjn(0).JuugyouinsuCd.Trim()
            End If
            '業種マスタ End *************************************************

            '法人選択区分マスタ
            Dim dtBsHjnSelKbn As dstKomInfo.TMHOUJINSELKBNDataTable = Select_tmHoujinSelKbn("1")  '1:貸借
            If dtBsHjnSelKbn Is Nothing Then Return False
            If dtBsHjnSelKbn.Rows.Count = 0 Then
                Throw New Exception("法人選択区分マスタ(B/S)が存在しません。")
            End If
            Dim dtPlHjnSelKbn As dstKomInfo.TMHOUJINSELKBNDataTable = Select_tmHoujinSelKbn("2")  '2:P/L
            If dtPlHjnSelKbn Is Nothing Then Return False
            If dtPlHjnSelKbn.Rows.Count = 0 Then
                Throw New Exception("法人選択区分マスタ(P/L)が存在しません。")
            End If
            '文字列：分析方法　初期表示　法人BS選択区分名
            For RowCnt As Integer = 0 To dtBsHjnSelKbn.Rows.Count - 1
                dtBsHjnSelKbn(RowCnt).ObjNml = dtBsHjnSelKbn(RowCnt).ObjNml.Replace("BS", String.Empty)
            Next
            '文字列：分析方法　初期表示　法人PL選択区分名
            For RowCnt As Integer = 0 To dtPlHjnSelKbn.Rows.Count - 1
                dtPlHjnSelKbn(RowCnt).ObjNml = dtPlHjnSelKbn(RowCnt).ObjNml.Replace("PL", String.Empty)
            Next

            '実行モード＝初回実行モード　法人貸借選択区分
            If mblnIsFirstDemoMode Then
                'コンボボックスの設定
                Me.cboBsSelKbn.DataSource = dtBsHjnSelKbn
                Me.cboBsSelKbn.ListColumns(0).Visible = False
                Me.cboBsSelKbn.ListColumns(1).Width = Me.cboBsSelKbn.Width
                Me.cboBsSelKbn.TextSubItemIndex = 1
                Me.cboBsSelKbn.ValueSubItemIndex = 0

                Me.cboPlSelKbn.DataSource = dtPlHjnSelKbn
                Me.cboPlSelKbn.ListColumns(0).Visible = False
                Me.cboPlSelKbn.ListColumns(1).Width = Me.cboPlSelKbn.Width
                Me.cboPlSelKbn.TextSubItemIndex = 1
                Me.cboPlSelKbn.ValueSubItemIndex = 0
            End If

            '連携データセット *************************************************************
            '決算開始
            Me.lblKessanKaishi.Text = Conv_DispYmd(dtRkHjn(0).KessanYmdStart)
            '決算終了
            Me.lblKessanShuryou.Text = Conv_DispYmd(dtRkHjn(0).KessanYmdEnd)

            '期
            Me.lblKi.Text = "第" & dtRkHjn(0).KiSuu & "期"
            Me.lblKiSuu.Text = dtRkHjn(0).KiSuu
            '設立年月日
            If Not String.IsNullOrEmpty(dtRkHjn(0).SeturituYmd) Then
                datSeturituYmd.Value = CDate(dtRkHjn(0).SeturituYmd)
            End If
            '業種
            Me.cboGyoushu.SelectedValue = strGyoushuCd  '2014/02/25
            '売上規模
            Me.cboKibo.SelectedValue = strJuugyouinsuCd '2014/02/25

            'デモ版の場合
            If Me.mdtBunH(0).FenraNorKbnCd = "DEMO" Then
                '法人貸借選択区分
                Me.pnlBsSelKbn.Location = New Point(12, Me.pnlBsSelKbn.Location.Y)
                Me.pnlBsSelKbn.Visible = True
                '法人P/L選択区分
                Me.pnlPlSelKbn.Location = New Point(12, Me.pnlPlSelKbn.Location.Y)
                Me.pnlPlSelKbn.Visible = True

                '案内
                Me.lblGuide500.Location = New Point(Me.lblGuide500.Location.X, Me.lblGuide500.Location.Y + Me.pnlBsSelKbn.Height + Me.pnlPlSelKbn.Height)

                '実行モード＝初回実行モード
                If mblnIsFirstDemoMode Then
                    '期(入力)
                    Me.lblKi.Visible = False
                    Me.lblSub503E.Visible = True
                    Me.pnlKiSuuInp.Visible = True
                    Me.pnlKiSuuInp.Location = New Point(160, Me.pnlKiSuuInp.Location.Y)
                    If String.IsNullOrEmpty(dtRkHjn(0).KiSuu) Then
                        Me.numKiSuu.Value = Nothing
                    Else
                        Me.numKiSuu.Value = CDec(dtRkHjn(0).KiSuu)
                    End If

                    '決算開始
                    Me.lblKessanKaishi.Visible = False
                    Me.lblSub504E.Visible = True
                    Me.datKessanKaishi.Visible = True
                    Me.datKessanKaishi.Location = New Point(142, Me.datKessanKaishi.Location.Y)
                    ''決算開始
                    If String.IsNullOrEmpty(dtRkHjn(0).KessanYmdStart) Then
                        Me.datKessanKaishi.Value = Nothing
                    Else
                        Me.datKessanKaishi.Value = CDate(dtRkHjn(0).KessanYmdStart)
                    End If

                    '法人貸借選択
                    Me.cboBsSelKbn.Visible = True
                    Me.lblSub505E.Visible = True
                    Me.lblBsSelKbn.Visible = False
                    Me.cboBsSelKbn.SelectedValue = mdtBunH(0).HoujinBsSelKbnCd
                    ' If the stored code matches no list item, SelectedIndex stays -1, so the
                    ' first item is chosen instead.
                    If Me.cboBsSelKbn.SelectedIndex = -1 Then
                        Me.cboBsSelKbn.SelectedIndex = 0
                    End If

                    '法人P/L選択
                    Me.cboPlSelKbn.Visible = True
                    Me.lblSub506E.Visible = True
                    Me.lblPlSelKbn.Visible = False
                    Me.cboPlSelKbn.SelectedValue = mdtBunH(0).HoujinPlSelKbnCd
                    If Me.cboPlSelKbn.SelectedIndex = -1 Then
                        Me.cboPlSelKbn.SelectedIndex = 0
                    End If
                Else
                    '期(表示)
                    Me.lblKi.Visible = True
                    Me.lblSub503E.Visible = False
                    Me.pnlKiSuuInp.Visible = False


                    '決算開始
                    Me.lblKessanKaishi.Visible = True
                    Me.lblSub504E.Visible = False
                    Me.datKessanKaishi.Visible = False

                    '法人貸借選択
                    Me.cboBsSelKbn.Visible = False
                    Me.lblSub505E.Visible = False
                    Me.lblBsSelKbn.Location = New Point(144, 3)
                    Me.lblBsSelKbn.Visible = True
                    ' Builds a DataTable.Select filter by wrapping the stored code in single
                    ' quotes. When no row matches, the label is left empty.
                    Dim strKey As String = " ObjCd = '" & Me.mdtBunH(0).HoujinBsSelKbnCd & "' "
                    Dim selTm As dstKomInfo.TMHOUJINSELKBNRow()
                    selTm = dtBsHjnSelKbn.Select(strKey)
                    If selTm.Length = 0 Then
                        Me.lblBsSelKbn.Text = String.Empty
                    Else
                        Me.lblBsSelKbn.Text = selTm(0).ObjNml
                    End If

                    '法人P/L選択
                    Me.cboPlSelKbn.Visible = False
                    Me.lblSub506E.Visible = False
                    Me.lblPlSelKbn.Location = New Point(144, 3)
                    Me.lblPlSelKbn.Visible = True
                    strKey = " ObjCd = '" & Me.mdtBunH(0).HoujinPlSelKbnCd & "' "
                    selTm = dtPlHjnSelKbn.Select(strKey)
                    If selTm.Length = 0 Then
                        Me.lblPlSelKbn.Text = String.Empty
                    Else
                        Me.lblPlSelKbn.Text = selTm(0).ObjNml
                    End If
                End If

            Else
                '実行モード＝「製品版」

                '期(表示)
                Me.lblKi.Visible = True
                Me.lblSub503E.Visible = False
                Me.pnlKiSuuInp.Visible = False


                '決算開始
                Me.lblKessanKaishi.Visible = True
                Me.lblSub504E.Visible = False
                Me.datKessanKaishi.Visible = False
                Me.pnlBsSelKbn.Visible = False
                Me.pnlPlSelKbn.Visible = False
            End If

            '連携データセット
            Me.mdtRkHjn.Clear()
            Me.mdtRkHjn = CType(dtRkHjn.Copy, dstKomInfo.TDRENKEIHOUJINDataTable)

        Catch ex As Exception
            Throw ex
        End Try
        Return True
    End Function

End Class
