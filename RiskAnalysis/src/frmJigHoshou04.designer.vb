Partial Class frmJigHoshou04
    Inherits RiskAnalysis.frmBaseForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NumberSignDisplayField1 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField2 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField3 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField4 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField4 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField5 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField5 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField6 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField6 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField7 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField7 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField2 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField8 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField8 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField9 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField9 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField10 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField10 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField3 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField11 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField11 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField4 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField4 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField12 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField12 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField5 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField5 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField13 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField13 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField14 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField14 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField15 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField15 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField6 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField6 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField16 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField16 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField17 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField17 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField18 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField18 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnlArea1 = New System.Windows.Forms.Panel()
        Me.cmdResetToInit = New System.Windows.Forms.Button()
        Me.lblGuide = New System.Windows.Forms.Label()
        Me.pnlScroll = New System.Windows.Forms.Panel()
        Me.pnlList = New System.Windows.Forms.Panel()
        Me.lblKinGakuTani_Goukei = New System.Windows.Forms.Label()
        Me.pnlHitsuyoTaisakuShikin_Goukei = New System.Windows.Forms.Panel()
        Me.numHitsuyoTaisakuShikin_Goukei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHitsuyoTaisakuShikin_Goukei = New System.Windows.Forms.Label()
        Me.lblTitleGoukei = New System.Windows.Forms.Label()
        Me.lblSo_Guide3 = New System.Windows.Forms.Label()
        Me.lblKinGakuTani2_So = New System.Windows.Forms.Label()
        Me.pnlHitsuyoTaisakuShikin_Shibo_So = New System.Windows.Forms.Panel()
        Me.numHitsuyoTaisakuShikin_Shibo_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHitsuyoTaisakuShikin_Shibo_So = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.pnlLastHoshuTsukigaku_Shibo2_So = New System.Windows.Forms.Panel()
        Me.numLastHoshuTsukigaku_Shibo2_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblLastHoshuTsukigaku_Shibo2_So = New System.Windows.Forms.Label()
        Me.lblTitleSoShibou2 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.pnlLastHoshuTsukigaku_Shibo1_So = New System.Windows.Forms.Panel()
        Me.numLastHoshuTsukigaku_Shibo1_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblLastHoshuTsukigaku_Shibo1_So = New System.Windows.Forms.Label()
        Me.lblTitleSoShibou1 = New System.Windows.Forms.Label()
        Me.lblSo_Guide2 = New System.Windows.Forms.Label()
        Me.lblKinGakuTani1_So = New System.Windows.Forms.Label()
        Me.pnlHitsuyoTaisakuShikin_So = New System.Windows.Forms.Panel()
        Me.numHitsuyoTaisakuShikin_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHitsuyoTaisakuShikin_So = New System.Windows.Forms.Label()
        Me.pnlKousekiRate_So = New System.Windows.Forms.Panel()
        Me.numKousekiRate_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblKousekiRate_So = New System.Windows.Forms.Label()
        Me.pnlYakuinZaininNensu_So = New System.Windows.Forms.Panel()
        Me.numYakuinZaininNensu_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblYakuinZaininNensu_So = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.pnlLastHoshuTsukigaku_So = New System.Windows.Forms.Panel()
        Me.numLastHoshuTsukigaku_So = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblLastHoshuTsukigaku_So = New System.Windows.Forms.Label()
        Me.lblKinGakuTani_Ji = New System.Windows.Forms.Label()
        Me.pnlHitsuyoTaisakuShikin_Ji = New System.Windows.Forms.Panel()
        Me.numHitsuyoTaisakuShikin_Ji = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHitsuyoTaisakuShikin_Ji = New System.Windows.Forms.Label()
        Me.lblJi_Guide2 = New System.Windows.Forms.Label()
        Me.pnlMotiKabuHiritu_Ji = New System.Windows.Forms.Panel()
        Me.numMotiKabuHiritu_Ji = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblMotiKabuHiritu_Ji = New System.Windows.Forms.Label()
        Me.pnlHoujinKoryo_Ji = New System.Windows.Forms.Panel()
        Me.numHoujinKoryo_Ji = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblHoujinKoryo_Ji = New System.Windows.Forms.Label()
        Me.pnlHoujinKoryo_Ka = New System.Windows.Forms.Panel()
        Me.numHoujinKoryo_Ka = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblHoujinKoryo_Ka = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlJishaKabuHoshiki_Ji = New System.Windows.Forms.Panel()
        Me.optHukumiekiHoushiki_Ji = New System.Windows.Forms.RadioButton()
        Me.optJyunsisanHoushiki_Ji = New System.Windows.Forms.RadioButton()
        Me.lblKinGakuTani_Ka = New System.Windows.Forms.Label()
        Me.pnlHitsuyoTaisakuShikin_Ka = New System.Windows.Forms.Panel()
        Me.numHitsuyoTaisakuShikin_Ka = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHitsuyoTaisakuShikin_Ka = New System.Windows.Forms.Label()
        Me.lblKinGakuTani_U = New System.Windows.Forms.Label()
        Me.pnlHitsuyoTaisakuShikin_U = New System.Windows.Forms.Panel()
        Me.numHitsuyoTaisakuShikin_U = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHitsuyoTaisakuShikin_U = New System.Windows.Forms.Label()
        Me.pnlHitsuyoNensu_U = New System.Windows.Forms.Panel()
        Me.cboHitsuyoNensu_U = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.tlblHitsuyoNensu_U = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlGerakuWariai_U = New System.Windows.Forms.Panel()
        Me.cboGerakuWariai_U = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.tlblGerakuWariai_U = New System.Windows.Forms.Label()
        Me.pnlArariekiRitu_U = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numArariekiRitu_U = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblArariekiRitu_U = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblSo_Guide1 = New System.Windows.Forms.Label()
        Me.lblTitleSo = New System.Windows.Forms.Label()
        Me.pnlJishaKabuKakaku_Ji = New System.Windows.Forms.Panel()
        Me.numJishaKabuKakaku_Ji = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblJishaKabuKakaku_Ji = New System.Windows.Forms.Label()
        Me.lblJi_Guide1 = New System.Windows.Forms.Label()
        Me.lblTitleJi = New System.Windows.Forms.Label()
        Me.pnlUriageDaka_U = New System.Windows.Forms.Panel()
        Me.numUriageDaka_U = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblUriageDaka_U = New System.Windows.Forms.Label()
        Me.lblU_Guide = New System.Windows.Forms.Label()
        Me.lblTitleU = New System.Windows.Forms.Label()
        Me.pnlKariireKin_Ka = New System.Windows.Forms.Panel()
        Me.numKariireKin_Ka = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblKariireKin_Ka = New System.Windows.Forms.Label()
        Me.lblKa_Guide = New System.Windows.Forms.Label()
        Me.lblTitleKa = New System.Windows.Forms.Label()
        Me.lblFutowaku6 = New System.Windows.Forms.Label()
        Me.lblFutowaku5 = New System.Windows.Forms.Label()
        Me.lblFutowaku4 = New System.Windows.Forms.Label()
        Me.lblFutowaku3 = New System.Windows.Forms.Label()
        Me.lblFutowaku2 = New System.Windows.Forms.Label()
        Me.lblFutowaku1 = New System.Windows.Forms.Label()
        Me.pnlShiboTaisakuHoho_So = New System.Windows.Forms.Panel()
        Me.optShiboTaisakuHoho2 = New System.Windows.Forms.RadioButton()
        Me.optShiboTaisakuHoho1 = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.pnlArea1.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.pnlList.SuspendLayout()
        Me.pnlHitsuyoTaisakuShikin_Goukei.SuspendLayout()
        CType(Me.numHitsuyoTaisakuShikin_Goukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.SuspendLayout()
        CType(Me.numHitsuyoTaisakuShikin_Shibo_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLastHoshuTsukigaku_Shibo2_So.SuspendLayout()
        CType(Me.numLastHoshuTsukigaku_Shibo2_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLastHoshuTsukigaku_Shibo1_So.SuspendLayout()
        CType(Me.numLastHoshuTsukigaku_Shibo1_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHitsuyoTaisakuShikin_So.SuspendLayout()
        CType(Me.numHitsuyoTaisakuShikin_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKousekiRate_So.SuspendLayout()
        CType(Me.numKousekiRate_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlYakuinZaininNensu_So.SuspendLayout()
        CType(Me.numYakuinZaininNensu_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLastHoshuTsukigaku_So.SuspendLayout()
        CType(Me.numLastHoshuTsukigaku_So, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHitsuyoTaisakuShikin_Ji.SuspendLayout()
        CType(Me.numHitsuyoTaisakuShikin_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMotiKabuHiritu_Ji.SuspendLayout()
        CType(Me.numMotiKabuHiritu_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHoujinKoryo_Ji.SuspendLayout()
        CType(Me.numHoujinKoryo_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHoujinKoryo_Ka.SuspendLayout()
        CType(Me.numHoujinKoryo_Ka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJishaKabuHoshiki_Ji.SuspendLayout()
        Me.pnlHitsuyoTaisakuShikin_Ka.SuspendLayout()
        CType(Me.numHitsuyoTaisakuShikin_Ka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHitsuyoTaisakuShikin_U.SuspendLayout()
        CType(Me.numHitsuyoTaisakuShikin_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHitsuyoNensu_U.SuspendLayout()
        CType(Me.cboHitsuyoNensu_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGerakuWariai_U.SuspendLayout()
        CType(Me.cboGerakuWariai_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlArariekiRitu_U.SuspendLayout()
        CType(Me.numArariekiRitu_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJishaKabuKakaku_Ji.SuspendLayout()
        CType(Me.numJishaKabuKakaku_Ji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUriageDaka_U.SuspendLayout()
        CType(Me.numUriageDaka_U, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKariireKin_Ka.SuspendLayout()
        CType(Me.numKariireKin_Ka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShiboTaisakuHoho_So.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.cmdSave)
        Me.pnlMain.Controls.Add(Me.lblLine)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.pnlArea1)
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(992, 588)
        Me.pnlMain.TabIndex = 0
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.Location = New System.Drawing.Point(788, 9)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(190, 25)
        Me.cmdSave.TabIndex = 124
        Me.cmdSave.Text = "結果の保存"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Black
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLine.Location = New System.Drawing.Point(8, 9)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(10, 35)
        Me.lblLine.TabIndex = 123
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(594, 30)
        Me.lblOperation.TabIndex = 122
        Me.lblOperation.Text = "事業継続保障対策 ＞ 簡易計算式による算出"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlArea1
        '
        Me.pnlArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlArea1.Controls.Add(Me.cmdResetToInit)
        Me.pnlArea1.Controls.Add(Me.lblGuide)
        Me.pnlArea1.Controls.Add(Me.pnlScroll)
        Me.pnlArea1.Location = New System.Drawing.Point(8, 48)
        Me.pnlArea1.Name = "pnlArea1"
        Me.pnlArea1.Size = New System.Drawing.Size(974, 537)
        Me.pnlArea1.TabIndex = 1
        '
        'cmdResetToInit
        '
        Me.cmdResetToInit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdResetToInit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdResetToInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdResetToInit.Location = New System.Drawing.Point(779, 5)
        Me.cmdResetToInit.Name = "cmdResetToInit"
        Me.cmdResetToInit.Size = New System.Drawing.Size(190, 25)
        Me.cmdResetToInit.TabIndex = 241
        Me.cmdResetToInit.Text = "初期値に戻す"
        Me.cmdResetToInit.UseVisualStyleBackColor = False
        '
        'lblGuide
        '
        Me.lblGuide.BackColor = System.Drawing.Color.White
        Me.lblGuide.Location = New System.Drawing.Point(2, 7)
        Me.lblGuide.Name = "lblGuide"
        Me.lblGuide.Size = New System.Drawing.Size(593, 40)
        Me.lblGuide.TabIndex = 240
        Me.lblGuide.Text = "財務情報から表示される科目別の実績は、財務情報の最新年（単年）の数値を使用して" &
    "います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算の元になる金額は全て千円単位です。"
        '
        'pnlScroll
        '
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.pnlList)
        Me.pnlScroll.Location = New System.Drawing.Point(-1, 50)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(970, 482)
        Me.pnlScroll.TabIndex = 238
        '
        'pnlList
        '
        Me.pnlList.Controls.Add(Me.lblKinGakuTani_Goukei)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoTaisakuShikin_Goukei)
        Me.pnlList.Controls.Add(Me.lblTitleGoukei)
        Me.pnlList.Controls.Add(Me.lblSo_Guide3)
        Me.pnlList.Controls.Add(Me.lblKinGakuTani2_So)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoTaisakuShikin_Shibo_So)
        Me.pnlList.Controls.Add(Me.Label39)
        Me.pnlList.Controls.Add(Me.Label40)
        Me.pnlList.Controls.Add(Me.pnlLastHoshuTsukigaku_Shibo2_So)
        Me.pnlList.Controls.Add(Me.lblTitleSoShibou2)
        Me.pnlList.Controls.Add(Me.Label38)
        Me.pnlList.Controls.Add(Me.Label36)
        Me.pnlList.Controls.Add(Me.pnlLastHoshuTsukigaku_Shibo1_So)
        Me.pnlList.Controls.Add(Me.lblTitleSoShibou1)
        Me.pnlList.Controls.Add(Me.lblSo_Guide2)
        Me.pnlList.Controls.Add(Me.lblKinGakuTani1_So)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoTaisakuShikin_So)
        Me.pnlList.Controls.Add(Me.pnlKousekiRate_So)
        Me.pnlList.Controls.Add(Me.pnlYakuinZaininNensu_So)
        Me.pnlList.Controls.Add(Me.Label28)
        Me.pnlList.Controls.Add(Me.Label29)
        Me.pnlList.Controls.Add(Me.pnlLastHoshuTsukigaku_So)
        Me.pnlList.Controls.Add(Me.lblKinGakuTani_Ji)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoTaisakuShikin_Ji)
        Me.pnlList.Controls.Add(Me.lblJi_Guide2)
        Me.pnlList.Controls.Add(Me.pnlMotiKabuHiritu_Ji)
        Me.pnlList.Controls.Add(Me.pnlHoujinKoryo_Ji)
        Me.pnlList.Controls.Add(Me.pnlHoujinKoryo_Ka)
        Me.pnlList.Controls.Add(Me.Label22)
        Me.pnlList.Controls.Add(Me.Label10)
        Me.pnlList.Controls.Add(Me.pnlJishaKabuHoshiki_Ji)
        Me.pnlList.Controls.Add(Me.lblKinGakuTani_Ka)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoTaisakuShikin_Ka)
        Me.pnlList.Controls.Add(Me.lblKinGakuTani_U)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoTaisakuShikin_U)
        Me.pnlList.Controls.Add(Me.pnlHitsuyoNensu_U)
        Me.pnlList.Controls.Add(Me.Label19)
        Me.pnlList.Controls.Add(Me.pnlGerakuWariai_U)
        Me.pnlList.Controls.Add(Me.pnlArariekiRitu_U)
        Me.pnlList.Controls.Add(Me.Label17)
        Me.pnlList.Controls.Add(Me.Label16)
        Me.pnlList.Controls.Add(Me.lbl3)
        Me.pnlList.Controls.Add(Me.lblSo_Guide1)
        Me.pnlList.Controls.Add(Me.lblTitleSo)
        Me.pnlList.Controls.Add(Me.pnlJishaKabuKakaku_Ji)
        Me.pnlList.Controls.Add(Me.lblJi_Guide1)
        Me.pnlList.Controls.Add(Me.lblTitleJi)
        Me.pnlList.Controls.Add(Me.pnlUriageDaka_U)
        Me.pnlList.Controls.Add(Me.lblU_Guide)
        Me.pnlList.Controls.Add(Me.lblTitleU)
        Me.pnlList.Controls.Add(Me.pnlKariireKin_Ka)
        Me.pnlList.Controls.Add(Me.lblKa_Guide)
        Me.pnlList.Controls.Add(Me.lblTitleKa)
        Me.pnlList.Controls.Add(Me.lblFutowaku6)
        Me.pnlList.Controls.Add(Me.lblFutowaku5)
        Me.pnlList.Controls.Add(Me.lblFutowaku4)
        Me.pnlList.Controls.Add(Me.lblFutowaku3)
        Me.pnlList.Controls.Add(Me.lblFutowaku2)
        Me.pnlList.Controls.Add(Me.lblFutowaku1)
        Me.pnlList.Controls.Add(Me.pnlShiboTaisakuHoho_So)
        Me.pnlList.Location = New System.Drawing.Point(0, 0)
        Me.pnlList.Margin = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(948, 850)
        Me.pnlList.TabIndex = 2
        '
        'lblKinGakuTani_Goukei
        '
        Me.lblKinGakuTani_Goukei.BackColor = System.Drawing.Color.White
        Me.lblKinGakuTani_Goukei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinGakuTani_Goukei.Location = New System.Drawing.Point(767, 807)
        Me.lblKinGakuTani_Goukei.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblKinGakuTani_Goukei.Name = "lblKinGakuTani_Goukei"
        Me.lblKinGakuTani_Goukei.Size = New System.Drawing.Size(59, 18)
        Me.lblKinGakuTani_Goukei.TabIndex = 291
        Me.lblKinGakuTani_Goukei.Text = "千円"
        Me.lblKinGakuTani_Goukei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHitsuyoTaisakuShikin_Goukei
        '
        Me.pnlHitsuyoTaisakuShikin_Goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoTaisakuShikin_Goukei.Controls.Add(Me.numHitsuyoTaisakuShikin_Goukei)
        Me.pnlHitsuyoTaisakuShikin_Goukei.Controls.Add(Me.lblHitsuyoTaisakuShikin_Goukei)
        Me.pnlHitsuyoTaisakuShikin_Goukei.Location = New System.Drawing.Point(494, 800)
        Me.pnlHitsuyoTaisakuShikin_Goukei.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.pnlHitsuyoTaisakuShikin_Goukei.Name = "pnlHitsuyoTaisakuShikin_Goukei"
        Me.pnlHitsuyoTaisakuShikin_Goukei.Size = New System.Drawing.Size(270, 33)
        Me.pnlHitsuyoTaisakuShikin_Goukei.TabIndex = 60
        '
        'numHitsuyoTaisakuShikin_Goukei
        '
        Me.numHitsuyoTaisakuShikin_Goukei.BackColor = System.Drawing.Color.LightGray
        Me.numHitsuyoTaisakuShikin_Goukei.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numHitsuyoTaisakuShikin_Goukei.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1})
        Me.numHitsuyoTaisakuShikin_Goukei.Fields.DecimalPart.MaxDigits = 0
        Me.numHitsuyoTaisakuShikin_Goukei.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHitsuyoTaisakuShikin_Goukei.Fields.IntegerPart.MaxDigits = 15
        Me.numHitsuyoTaisakuShikin_Goukei.Fields.IntegerPart.MinDigits = 1
        Me.numHitsuyoTaisakuShikin_Goukei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHitsuyoTaisakuShikin_Goukei.HighlightText = True
        Me.numHitsuyoTaisakuShikin_Goukei.Location = New System.Drawing.Point(140, 4)
        Me.numHitsuyoTaisakuShikin_Goukei.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHitsuyoTaisakuShikin_Goukei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHitsuyoTaisakuShikin_Goukei.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHitsuyoTaisakuShikin_Goukei.Name = "numHitsuyoTaisakuShikin_Goukei"
        Me.numHitsuyoTaisakuShikin_Goukei.ReadOnly = True
        Me.numHitsuyoTaisakuShikin_Goukei.Size = New System.Drawing.Size(125, 24)
        Me.numHitsuyoTaisakuShikin_Goukei.Spin.AllowSpin = False
        Me.numHitsuyoTaisakuShikin_Goukei.TabIndex = 212
        Me.numHitsuyoTaisakuShikin_Goukei.TabStop = False
        Me.numHitsuyoTaisakuShikin_Goukei.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHitsuyoTaisakuShikin_Goukei
        '
        Me.lblHitsuyoTaisakuShikin_Goukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblHitsuyoTaisakuShikin_Goukei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHitsuyoTaisakuShikin_Goukei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoTaisakuShikin_Goukei.Location = New System.Drawing.Point(-1, -1)
        Me.lblHitsuyoTaisakuShikin_Goukei.Name = "lblHitsuyoTaisakuShikin_Goukei"
        Me.lblHitsuyoTaisakuShikin_Goukei.Size = New System.Drawing.Size(137, 33)
        Me.lblHitsuyoTaisakuShikin_Goukei.TabIndex = 210
        Me.lblHitsuyoTaisakuShikin_Goukei.Text = "必要対策資金合計"
        Me.lblHitsuyoTaisakuShikin_Goukei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitleGoukei
        '
        Me.lblTitleGoukei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTitleGoukei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleGoukei.ForeColor = System.Drawing.Color.White
        Me.lblTitleGoukei.Location = New System.Drawing.Point(5, 773)
        Me.lblTitleGoukei.Name = "lblTitleGoukei"
        Me.lblTitleGoukei.Size = New System.Drawing.Size(759, 10)
        Me.lblTitleGoukei.TabIndex = 289
        Me.lblTitleGoukei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSo_Guide3
        '
        Me.lblSo_Guide3.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_Guide3.Location = New System.Drawing.Point(5, 738)
        Me.lblSo_Guide3.Name = "lblSo_Guide3"
        Me.lblSo_Guide3.Size = New System.Drawing.Size(657, 20)
        Me.lblSo_Guide3.TabIndex = 288
        Me.lblSo_Guide3.Text = "※役員死亡退職金、弔慰金を後継者が受取り、代償分割などの資金に充てることを想定" &
    "しています。"
        Me.lblSo_Guide3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKinGakuTani2_So
        '
        Me.lblKinGakuTani2_So.BackColor = System.Drawing.Color.White
        Me.lblKinGakuTani2_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinGakuTani2_So.Location = New System.Drawing.Point(767, 702)
        Me.lblKinGakuTani2_So.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblKinGakuTani2_So.Name = "lblKinGakuTani2_So"
        Me.lblKinGakuTani2_So.Size = New System.Drawing.Size(59, 18)
        Me.lblKinGakuTani2_So.TabIndex = 287
        Me.lblKinGakuTani2_So.Text = "千円"
        Me.lblKinGakuTani2_So.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHitsuyoTaisakuShikin_Shibo_So
        '
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.Controls.Add(Me.numHitsuyoTaisakuShikin_Shibo_So)
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.Controls.Add(Me.lblHitsuyoTaisakuShikin_Shibo_So)
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.Location = New System.Drawing.Point(631, 672)
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.Name = "pnlHitsuyoTaisakuShikin_Shibo_So"
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.Size = New System.Drawing.Size(133, 56)
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.TabIndex = 48
        '
        'numHitsuyoTaisakuShikin_Shibo_So
        '
        Me.numHitsuyoTaisakuShikin_Shibo_So.BackColor = System.Drawing.Color.LightGray
        Me.numHitsuyoTaisakuShikin_Shibo_So.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numHitsuyoTaisakuShikin_Shibo_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField2, NumberIntegerPartDisplayField2})
        Me.numHitsuyoTaisakuShikin_Shibo_So.Fields.DecimalPart.MaxDigits = 0
        Me.numHitsuyoTaisakuShikin_Shibo_So.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHitsuyoTaisakuShikin_Shibo_So.Fields.IntegerPart.MaxDigits = 15
        Me.numHitsuyoTaisakuShikin_Shibo_So.Fields.IntegerPart.MinDigits = 1
        Me.numHitsuyoTaisakuShikin_Shibo_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHitsuyoTaisakuShikin_Shibo_So.HighlightText = True
        Me.numHitsuyoTaisakuShikin_Shibo_So.Location = New System.Drawing.Point(3, 28)
        Me.numHitsuyoTaisakuShikin_Shibo_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHitsuyoTaisakuShikin_Shibo_So.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHitsuyoTaisakuShikin_Shibo_So.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHitsuyoTaisakuShikin_Shibo_So.Name = "numHitsuyoTaisakuShikin_Shibo_So"
        Me.numHitsuyoTaisakuShikin_Shibo_So.ReadOnly = True
        Me.numHitsuyoTaisakuShikin_Shibo_So.Size = New System.Drawing.Size(125, 24)
        Me.numHitsuyoTaisakuShikin_Shibo_So.Spin.AllowSpin = False
        Me.numHitsuyoTaisakuShikin_Shibo_So.TabIndex = 212
        Me.numHitsuyoTaisakuShikin_Shibo_So.TabStop = False
        Me.numHitsuyoTaisakuShikin_Shibo_So.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHitsuyoTaisakuShikin_Shibo_So
        '
        Me.lblHitsuyoTaisakuShikin_Shibo_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblHitsuyoTaisakuShikin_Shibo_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHitsuyoTaisakuShikin_Shibo_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoTaisakuShikin_Shibo_So.Location = New System.Drawing.Point(-1, -1)
        Me.lblHitsuyoTaisakuShikin_Shibo_So.Name = "lblHitsuyoTaisakuShikin_Shibo_So"
        Me.lblHitsuyoTaisakuShikin_Shibo_So.Size = New System.Drawing.Size(133, 25)
        Me.lblHitsuyoTaisakuShikin_Shibo_So.TabIndex = 210
        Me.lblHitsuyoTaisakuShikin_Shibo_So.Text = "必要対策資金"
        Me.lblHitsuyoTaisakuShikin_Shibo_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(532, 702)
        Me.Label39.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(72, 18)
        Me.Label39.TabIndex = 284
        Me.Label39.Text = "６か月"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(504, 702)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 18)
        Me.Label40.TabIndex = 283
        Me.Label40.Text = "×"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLastHoshuTsukigaku_Shibo2_So
        '
        Me.pnlLastHoshuTsukigaku_Shibo2_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLastHoshuTsukigaku_Shibo2_So.Controls.Add(Me.numLastHoshuTsukigaku_Shibo2_So)
        Me.pnlLastHoshuTsukigaku_Shibo2_So.Controls.Add(Me.tlblLastHoshuTsukigaku_Shibo2_So)
        Me.pnlLastHoshuTsukigaku_Shibo2_So.Location = New System.Drawing.Point(365, 672)
        Me.pnlLastHoshuTsukigaku_Shibo2_So.Name = "pnlLastHoshuTsukigaku_Shibo2_So"
        Me.pnlLastHoshuTsukigaku_Shibo2_So.Size = New System.Drawing.Size(133, 56)
        Me.pnlLastHoshuTsukigaku_Shibo2_So.TabIndex = 46
        '
        'numLastHoshuTsukigaku_Shibo2_So
        '
        Me.numLastHoshuTsukigaku_Shibo2_So.BackColor = System.Drawing.Color.LightGray
        Me.numLastHoshuTsukigaku_Shibo2_So.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numLastHoshuTsukigaku_Shibo2_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField3, NumberIntegerPartDisplayField3})
        Me.numLastHoshuTsukigaku_Shibo2_So.Fields.DecimalPart.MaxDigits = 0
        Me.numLastHoshuTsukigaku_Shibo2_So.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numLastHoshuTsukigaku_Shibo2_So.Fields.IntegerPart.MaxDigits = 15
        Me.numLastHoshuTsukigaku_Shibo2_So.Fields.IntegerPart.MinDigits = 1
        Me.numLastHoshuTsukigaku_Shibo2_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numLastHoshuTsukigaku_Shibo2_So.HighlightText = True
        Me.numLastHoshuTsukigaku_Shibo2_So.Location = New System.Drawing.Point(3, 28)
        Me.numLastHoshuTsukigaku_Shibo2_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numLastHoshuTsukigaku_Shibo2_So.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numLastHoshuTsukigaku_Shibo2_So.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numLastHoshuTsukigaku_Shibo2_So.Name = "numLastHoshuTsukigaku_Shibo2_So"
        Me.numLastHoshuTsukigaku_Shibo2_So.ReadOnly = True
        Me.numLastHoshuTsukigaku_Shibo2_So.Size = New System.Drawing.Size(125, 24)
        Me.numLastHoshuTsukigaku_Shibo2_So.Spin.AllowSpin = False
        Me.numLastHoshuTsukigaku_Shibo2_So.TabIndex = 212
        Me.numLastHoshuTsukigaku_Shibo2_So.TabStop = False
        Me.numLastHoshuTsukigaku_Shibo2_So.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'tlblLastHoshuTsukigaku_Shibo2_So
        '
        Me.tlblLastHoshuTsukigaku_Shibo2_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblLastHoshuTsukigaku_Shibo2_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblLastHoshuTsukigaku_Shibo2_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblLastHoshuTsukigaku_Shibo2_So.Location = New System.Drawing.Point(-1, -1)
        Me.tlblLastHoshuTsukigaku_Shibo2_So.Name = "tlblLastHoshuTsukigaku_Shibo2_So"
        Me.tlblLastHoshuTsukigaku_Shibo2_So.Size = New System.Drawing.Size(133, 25)
        Me.tlblLastHoshuTsukigaku_Shibo2_So.TabIndex = 211
        Me.tlblLastHoshuTsukigaku_Shibo2_So.Text = "最終報酬月額"
        Me.tlblLastHoshuTsukigaku_Shibo2_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitleSoShibou2
        '
        Me.lblTitleSoShibou2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTitleSoShibou2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleSoShibou2.ForeColor = System.Drawing.Color.White
        Me.lblTitleSoShibou2.Location = New System.Drawing.Point(339, 642)
        Me.lblTitleSoShibou2.Name = "lblTitleSoShibou2"
        Me.lblTitleSoShibou2.Size = New System.Drawing.Size(250, 24)
        Me.lblTitleSoShibou2.TabIndex = 281
        Me.lblTitleSoShibou2.Text = "業務外の死亡の場合"
        Me.lblTitleSoShibou2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(226, 702)
        Me.Label38.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 18)
        Me.Label38.TabIndex = 279
        Me.Label38.Text = "３６か月"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(198, 702)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 18)
        Me.Label36.TabIndex = 278
        Me.Label36.Text = "×"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLastHoshuTsukigaku_Shibo1_So
        '
        Me.pnlLastHoshuTsukigaku_Shibo1_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLastHoshuTsukigaku_Shibo1_So.Controls.Add(Me.numLastHoshuTsukigaku_Shibo1_So)
        Me.pnlLastHoshuTsukigaku_Shibo1_So.Controls.Add(Me.tlblLastHoshuTsukigaku_Shibo1_So)
        Me.pnlLastHoshuTsukigaku_Shibo1_So.Location = New System.Drawing.Point(59, 672)
        Me.pnlLastHoshuTsukigaku_Shibo1_So.Name = "pnlLastHoshuTsukigaku_Shibo1_So"
        Me.pnlLastHoshuTsukigaku_Shibo1_So.Size = New System.Drawing.Size(133, 56)
        Me.pnlLastHoshuTsukigaku_Shibo1_So.TabIndex = 45
        '
        'numLastHoshuTsukigaku_Shibo1_So
        '
        Me.numLastHoshuTsukigaku_Shibo1_So.BackColor = System.Drawing.Color.LightGray
        Me.numLastHoshuTsukigaku_Shibo1_So.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField4.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numLastHoshuTsukigaku_Shibo1_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField4, NumberIntegerPartDisplayField4})
        Me.numLastHoshuTsukigaku_Shibo1_So.Fields.DecimalPart.MaxDigits = 0
        Me.numLastHoshuTsukigaku_Shibo1_So.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numLastHoshuTsukigaku_Shibo1_So.Fields.IntegerPart.MaxDigits = 15
        Me.numLastHoshuTsukigaku_Shibo1_So.Fields.IntegerPart.MinDigits = 1
        Me.numLastHoshuTsukigaku_Shibo1_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numLastHoshuTsukigaku_Shibo1_So.HighlightText = True
        Me.numLastHoshuTsukigaku_Shibo1_So.Location = New System.Drawing.Point(3, 28)
        Me.numLastHoshuTsukigaku_Shibo1_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numLastHoshuTsukigaku_Shibo1_So.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numLastHoshuTsukigaku_Shibo1_So.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numLastHoshuTsukigaku_Shibo1_So.Name = "numLastHoshuTsukigaku_Shibo1_So"
        Me.numLastHoshuTsukigaku_Shibo1_So.ReadOnly = True
        Me.numLastHoshuTsukigaku_Shibo1_So.Size = New System.Drawing.Size(125, 24)
        Me.numLastHoshuTsukigaku_Shibo1_So.Spin.AllowSpin = False
        Me.numLastHoshuTsukigaku_Shibo1_So.TabIndex = 212
        Me.numLastHoshuTsukigaku_Shibo1_So.TabStop = False
        Me.numLastHoshuTsukigaku_Shibo1_So.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'tlblLastHoshuTsukigaku_Shibo1_So
        '
        Me.tlblLastHoshuTsukigaku_Shibo1_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblLastHoshuTsukigaku_Shibo1_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblLastHoshuTsukigaku_Shibo1_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblLastHoshuTsukigaku_Shibo1_So.Location = New System.Drawing.Point(-1, -1)
        Me.tlblLastHoshuTsukigaku_Shibo1_So.Name = "tlblLastHoshuTsukigaku_Shibo1_So"
        Me.tlblLastHoshuTsukigaku_Shibo1_So.Size = New System.Drawing.Size(133, 25)
        Me.tlblLastHoshuTsukigaku_Shibo1_So.TabIndex = 211
        Me.tlblLastHoshuTsukigaku_Shibo1_So.Text = "最終報酬月額"
        Me.tlblLastHoshuTsukigaku_Shibo1_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitleSoShibou1
        '
        Me.lblTitleSoShibou1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTitleSoShibou1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleSoShibou1.ForeColor = System.Drawing.Color.White
        Me.lblTitleSoShibou1.Location = New System.Drawing.Point(33, 642)
        Me.lblTitleSoShibou1.Name = "lblTitleSoShibou1"
        Me.lblTitleSoShibou1.Size = New System.Drawing.Size(250, 24)
        Me.lblTitleSoShibou1.TabIndex = 276
        Me.lblTitleSoShibou1.Text = "業務上死亡の場合"
        Me.lblTitleSoShibou1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSo_Guide2
        '
        Me.lblSo_Guide2.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_Guide2.Location = New System.Drawing.Point(5, 605)
        Me.lblSo_Guide2.Name = "lblSo_Guide2"
        Me.lblSo_Guide2.Size = New System.Drawing.Size(657, 20)
        Me.lblSo_Guide2.TabIndex = 275
        Me.lblSo_Guide2.Text = "※上記数値は「役員退職金対策」のシミュレーションを実施した代表者の結果が表示さ" &
    "れます。"
        Me.lblSo_Guide2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKinGakuTani1_So
        '
        Me.lblKinGakuTani1_So.BackColor = System.Drawing.Color.White
        Me.lblKinGakuTani1_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinGakuTani1_So.Location = New System.Drawing.Point(767, 576)
        Me.lblKinGakuTani1_So.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblKinGakuTani1_So.Name = "lblKinGakuTani1_So"
        Me.lblKinGakuTani1_So.Size = New System.Drawing.Size(59, 18)
        Me.lblKinGakuTani1_So.TabIndex = 274
        Me.lblKinGakuTani1_So.Text = "千円"
        Me.lblKinGakuTani1_So.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHitsuyoTaisakuShikin_So
        '
        Me.pnlHitsuyoTaisakuShikin_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoTaisakuShikin_So.Controls.Add(Me.numHitsuyoTaisakuShikin_So)
        Me.pnlHitsuyoTaisakuShikin_So.Controls.Add(Me.lblHitsuyoTaisakuShikin_So)
        Me.pnlHitsuyoTaisakuShikin_So.Location = New System.Drawing.Point(631, 546)
        Me.pnlHitsuyoTaisakuShikin_So.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.pnlHitsuyoTaisakuShikin_So.Name = "pnlHitsuyoTaisakuShikin_So"
        Me.pnlHitsuyoTaisakuShikin_So.Size = New System.Drawing.Size(133, 56)
        Me.pnlHitsuyoTaisakuShikin_So.TabIndex = 43
        '
        'numHitsuyoTaisakuShikin_So
        '
        Me.numHitsuyoTaisakuShikin_So.BackColor = System.Drawing.Color.LightGray
        Me.numHitsuyoTaisakuShikin_So.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField5.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numHitsuyoTaisakuShikin_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField5, NumberIntegerPartDisplayField5})
        Me.numHitsuyoTaisakuShikin_So.Fields.DecimalPart.MaxDigits = 0
        Me.numHitsuyoTaisakuShikin_So.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHitsuyoTaisakuShikin_So.Fields.IntegerPart.MaxDigits = 15
        Me.numHitsuyoTaisakuShikin_So.Fields.IntegerPart.MinDigits = 1
        Me.numHitsuyoTaisakuShikin_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHitsuyoTaisakuShikin_So.HighlightText = True
        Me.numHitsuyoTaisakuShikin_So.Location = New System.Drawing.Point(3, 28)
        Me.numHitsuyoTaisakuShikin_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHitsuyoTaisakuShikin_So.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHitsuyoTaisakuShikin_So.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHitsuyoTaisakuShikin_So.Name = "numHitsuyoTaisakuShikin_So"
        Me.numHitsuyoTaisakuShikin_So.ReadOnly = True
        Me.numHitsuyoTaisakuShikin_So.Size = New System.Drawing.Size(125, 24)
        Me.numHitsuyoTaisakuShikin_So.Spin.AllowSpin = False
        Me.numHitsuyoTaisakuShikin_So.TabIndex = 212
        Me.numHitsuyoTaisakuShikin_So.TabStop = False
        Me.numHitsuyoTaisakuShikin_So.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHitsuyoTaisakuShikin_So
        '
        Me.lblHitsuyoTaisakuShikin_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblHitsuyoTaisakuShikin_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHitsuyoTaisakuShikin_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoTaisakuShikin_So.Location = New System.Drawing.Point(-1, -1)
        Me.lblHitsuyoTaisakuShikin_So.Name = "lblHitsuyoTaisakuShikin_So"
        Me.lblHitsuyoTaisakuShikin_So.Size = New System.Drawing.Size(133, 25)
        Me.lblHitsuyoTaisakuShikin_So.TabIndex = 210
        Me.lblHitsuyoTaisakuShikin_So.Text = "必要対策資金"
        Me.lblHitsuyoTaisakuShikin_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlKousekiRate_So
        '
        Me.pnlKousekiRate_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKousekiRate_So.Controls.Add(Me.numKousekiRate_So)
        Me.pnlKousekiRate_So.Controls.Add(Me.tlblKousekiRate_So)
        Me.pnlKousekiRate_So.Location = New System.Drawing.Point(338, 546)
        Me.pnlKousekiRate_So.Name = "pnlKousekiRate_So"
        Me.pnlKousekiRate_So.Size = New System.Drawing.Size(100, 56)
        Me.pnlKousekiRate_So.TabIndex = 42
        '
        'numKousekiRate_So
        '
        NumberIntegerPartDisplayField6.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField1.MaxDigits = 2
        NumberDecimalPartDisplayField1.MinDigits = 2
        Me.numKousekiRate_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField6, NumberIntegerPartDisplayField6, NumberDecimalSeparatorDisplayField1, NumberDecimalPartDisplayField1})
        Me.numKousekiRate_So.Fields.DecimalPart.MaxDigits = 2
        Me.numKousekiRate_So.Fields.DecimalPart.MinDigits = 2
        Me.numKousekiRate_So.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numKousekiRate_So.Fields.IntegerPart.MaxDigits = 3
        Me.numKousekiRate_So.Fields.IntegerPart.MinDigits = 1
        Me.numKousekiRate_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKousekiRate_So.HighlightText = True
        Me.numKousekiRate_So.Location = New System.Drawing.Point(3, 27)
        Me.numKousekiRate_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numKousekiRate_So.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.numKousekiRate_So.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKousekiRate_So.Name = "numKousekiRate_So"
        Me.numKousekiRate_So.Size = New System.Drawing.Size(92, 24)
        Me.numKousekiRate_So.Spin.AllowSpin = False
        Me.numKousekiRate_So.TabIndex = 207
        Me.numKousekiRate_So.Value = New Decimal(New Integer() {99999, 0, 0, 131072})
        '
        'tlblKousekiRate_So
        '
        Me.tlblKousekiRate_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKousekiRate_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblKousekiRate_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKousekiRate_So.Location = New System.Drawing.Point(-1, -1)
        Me.tlblKousekiRate_So.Name = "tlblKousekiRate_So"
        Me.tlblKousekiRate_So.Size = New System.Drawing.Size(100, 25)
        Me.tlblKousekiRate_So.TabIndex = 208
        Me.tlblKousekiRate_So.Text = "功績倍率"
        Me.tlblKousekiRate_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlYakuinZaininNensu_So
        '
        Me.pnlYakuinZaininNensu_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlYakuinZaininNensu_So.Controls.Add(Me.numYakuinZaininNensu_So)
        Me.pnlYakuinZaininNensu_So.Controls.Add(Me.tlblYakuinZaininNensu_So)
        Me.pnlYakuinZaininNensu_So.Location = New System.Drawing.Point(198, 546)
        Me.pnlYakuinZaininNensu_So.Name = "pnlYakuinZaininNensu_So"
        Me.pnlYakuinZaininNensu_So.Size = New System.Drawing.Size(100, 56)
        Me.pnlYakuinZaininNensu_So.TabIndex = 41
        '
        'numYakuinZaininNensu_So
        '
        NumberIntegerPartDisplayField7.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField2.MaxDigits = 0
        Me.numYakuinZaininNensu_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField7, NumberIntegerPartDisplayField7, NumberDecimalSeparatorDisplayField2, NumberDecimalPartDisplayField2})
        Me.numYakuinZaininNensu_So.Fields.DecimalPart.MaxDigits = 0
        Me.numYakuinZaininNensu_So.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numYakuinZaininNensu_So.Fields.IntegerPart.MaxDigits = 3
        Me.numYakuinZaininNensu_So.Fields.IntegerPart.MinDigits = 1
        Me.numYakuinZaininNensu_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numYakuinZaininNensu_So.HighlightText = True
        Me.numYakuinZaininNensu_So.Location = New System.Drawing.Point(3, 27)
        Me.numYakuinZaininNensu_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numYakuinZaininNensu_So.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numYakuinZaininNensu_So.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numYakuinZaininNensu_So.Name = "numYakuinZaininNensu_So"
        Me.numYakuinZaininNensu_So.Size = New System.Drawing.Size(92, 24)
        Me.numYakuinZaininNensu_So.Spin.AllowSpin = False
        Me.numYakuinZaininNensu_So.TabIndex = 277
        Me.numYakuinZaininNensu_So.Value = New Decimal(New Integer() {999, 0, 0, -2147483648})
        '
        'tlblYakuinZaininNensu_So
        '
        Me.tlblYakuinZaininNensu_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblYakuinZaininNensu_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblYakuinZaininNensu_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblYakuinZaininNensu_So.Location = New System.Drawing.Point(-1, -1)
        Me.tlblYakuinZaininNensu_So.Name = "tlblYakuinZaininNensu_So"
        Me.tlblYakuinZaininNensu_So.Size = New System.Drawing.Size(100, 25)
        Me.tlblYakuinZaininNensu_So.TabIndex = 208
        Me.tlblYakuinZaininNensu_So.Text = "役員在任年数"
        Me.tlblYakuinZaininNensu_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(304, 576)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 18)
        Me.Label28.TabIndex = 270
        Me.Label28.Text = "×"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(164, 576)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 18)
        Me.Label29.TabIndex = 269
        Me.Label29.Text = "×"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlLastHoshuTsukigaku_So
        '
        Me.pnlLastHoshuTsukigaku_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLastHoshuTsukigaku_So.Controls.Add(Me.numLastHoshuTsukigaku_So)
        Me.pnlLastHoshuTsukigaku_So.Controls.Add(Me.tlblLastHoshuTsukigaku_So)
        Me.pnlLastHoshuTsukigaku_So.Location = New System.Drawing.Point(25, 546)
        Me.pnlLastHoshuTsukigaku_So.Name = "pnlLastHoshuTsukigaku_So"
        Me.pnlLastHoshuTsukigaku_So.Size = New System.Drawing.Size(133, 56)
        Me.pnlLastHoshuTsukigaku_So.TabIndex = 40
        '
        'numLastHoshuTsukigaku_So
        '
        Me.numLastHoshuTsukigaku_So.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField8.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numLastHoshuTsukigaku_So.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField8, NumberIntegerPartDisplayField8})
        Me.numLastHoshuTsukigaku_So.Fields.DecimalPart.MaxDigits = 0
        Me.numLastHoshuTsukigaku_So.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numLastHoshuTsukigaku_So.Fields.IntegerPart.MaxDigits = 12
        Me.numLastHoshuTsukigaku_So.Fields.IntegerPart.MinDigits = 1
        Me.numLastHoshuTsukigaku_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numLastHoshuTsukigaku_So.HighlightText = True
        Me.numLastHoshuTsukigaku_So.Location = New System.Drawing.Point(3, 27)
        Me.numLastHoshuTsukigaku_So.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numLastHoshuTsukigaku_So.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numLastHoshuTsukigaku_So.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numLastHoshuTsukigaku_So.Name = "numLastHoshuTsukigaku_So"
        Me.numLastHoshuTsukigaku_So.Size = New System.Drawing.Size(125, 24)
        Me.numLastHoshuTsukigaku_So.Spin.AllowSpin = False
        Me.numLastHoshuTsukigaku_So.TabIndex = 210
        Me.numLastHoshuTsukigaku_So.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'tlblLastHoshuTsukigaku_So
        '
        Me.tlblLastHoshuTsukigaku_So.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblLastHoshuTsukigaku_So.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblLastHoshuTsukigaku_So.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblLastHoshuTsukigaku_So.Location = New System.Drawing.Point(-1, -1)
        Me.tlblLastHoshuTsukigaku_So.Name = "tlblLastHoshuTsukigaku_So"
        Me.tlblLastHoshuTsukigaku_So.Size = New System.Drawing.Size(133, 25)
        Me.tlblLastHoshuTsukigaku_So.TabIndex = 211
        Me.tlblLastHoshuTsukigaku_So.Text = "最終報酬月額"
        Me.tlblLastHoshuTsukigaku_So.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKinGakuTani_Ji
        '
        Me.lblKinGakuTani_Ji.BackColor = System.Drawing.Color.White
        Me.lblKinGakuTani_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinGakuTani_Ji.Location = New System.Drawing.Point(767, 382)
        Me.lblKinGakuTani_Ji.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblKinGakuTani_Ji.Name = "lblKinGakuTani_Ji"
        Me.lblKinGakuTani_Ji.Size = New System.Drawing.Size(59, 18)
        Me.lblKinGakuTani_Ji.TabIndex = 267
        Me.lblKinGakuTani_Ji.Text = "千円"
        Me.lblKinGakuTani_Ji.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHitsuyoTaisakuShikin_Ji
        '
        Me.pnlHitsuyoTaisakuShikin_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoTaisakuShikin_Ji.Controls.Add(Me.numHitsuyoTaisakuShikin_Ji)
        Me.pnlHitsuyoTaisakuShikin_Ji.Controls.Add(Me.lblHitsuyoTaisakuShikin_Ji)
        Me.pnlHitsuyoTaisakuShikin_Ji.Location = New System.Drawing.Point(631, 352)
        Me.pnlHitsuyoTaisakuShikin_Ji.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.pnlHitsuyoTaisakuShikin_Ji.Name = "pnlHitsuyoTaisakuShikin_Ji"
        Me.pnlHitsuyoTaisakuShikin_Ji.Size = New System.Drawing.Size(133, 56)
        Me.pnlHitsuyoTaisakuShikin_Ji.TabIndex = 34
        '
        'numHitsuyoTaisakuShikin_Ji
        '
        Me.numHitsuyoTaisakuShikin_Ji.BackColor = System.Drawing.Color.LightGray
        Me.numHitsuyoTaisakuShikin_Ji.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField9.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numHitsuyoTaisakuShikin_Ji.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField9, NumberIntegerPartDisplayField9})
        Me.numHitsuyoTaisakuShikin_Ji.Fields.DecimalPart.MaxDigits = 0
        Me.numHitsuyoTaisakuShikin_Ji.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHitsuyoTaisakuShikin_Ji.Fields.IntegerPart.MaxDigits = 15
        Me.numHitsuyoTaisakuShikin_Ji.Fields.IntegerPart.MinDigits = 1
        Me.numHitsuyoTaisakuShikin_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHitsuyoTaisakuShikin_Ji.HighlightText = True
        Me.numHitsuyoTaisakuShikin_Ji.Location = New System.Drawing.Point(3, 28)
        Me.numHitsuyoTaisakuShikin_Ji.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHitsuyoTaisakuShikin_Ji.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHitsuyoTaisakuShikin_Ji.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHitsuyoTaisakuShikin_Ji.Name = "numHitsuyoTaisakuShikin_Ji"
        Me.numHitsuyoTaisakuShikin_Ji.ReadOnly = True
        Me.numHitsuyoTaisakuShikin_Ji.Size = New System.Drawing.Size(125, 24)
        Me.numHitsuyoTaisakuShikin_Ji.Spin.AllowSpin = False
        Me.numHitsuyoTaisakuShikin_Ji.TabIndex = 212
        Me.numHitsuyoTaisakuShikin_Ji.TabStop = False
        Me.numHitsuyoTaisakuShikin_Ji.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHitsuyoTaisakuShikin_Ji
        '
        Me.lblHitsuyoTaisakuShikin_Ji.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblHitsuyoTaisakuShikin_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHitsuyoTaisakuShikin_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoTaisakuShikin_Ji.Location = New System.Drawing.Point(-1, -1)
        Me.lblHitsuyoTaisakuShikin_Ji.Name = "lblHitsuyoTaisakuShikin_Ji"
        Me.lblHitsuyoTaisakuShikin_Ji.Size = New System.Drawing.Size(133, 25)
        Me.lblHitsuyoTaisakuShikin_Ji.TabIndex = 210
        Me.lblHitsuyoTaisakuShikin_Ji.Text = "必要対策資金"
        Me.lblHitsuyoTaisakuShikin_Ji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJi_Guide2
        '
        Me.lblJi_Guide2.BackColor = System.Drawing.Color.Transparent
        Me.lblJi_Guide2.Location = New System.Drawing.Point(5, 442)
        Me.lblJi_Guide2.Name = "lblJi_Guide2"
        Me.lblJi_Guide2.Size = New System.Drawing.Size(657, 20)
        Me.lblJi_Guide2.TabIndex = 265
        Me.lblJi_Guide2.Text = "※上記数値は「自社株概算評価額」のシミュレーションを実施した結果が表示されます" &
    "。"
        Me.lblJi_Guide2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMotiKabuHiritu_Ji
        '
        Me.pnlMotiKabuHiritu_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMotiKabuHiritu_Ji.Controls.Add(Me.Label2)
        Me.pnlMotiKabuHiritu_Ji.Controls.Add(Me.numMotiKabuHiritu_Ji)
        Me.pnlMotiKabuHiritu_Ji.Controls.Add(Me.tlblMotiKabuHiritu_Ji)
        Me.pnlMotiKabuHiritu_Ji.Location = New System.Drawing.Point(399, 352)
        Me.pnlMotiKabuHiritu_Ji.Name = "pnlMotiKabuHiritu_Ji"
        Me.pnlMotiKabuHiritu_Ji.Size = New System.Drawing.Size(100, 56)
        Me.pnlMotiKabuHiritu_Ji.TabIndex = 33
        '
        'numMotiKabuHiritu_Ji
        '
        NumberIntegerPartDisplayField10.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField3.MaxDigits = 1
        NumberDecimalPartDisplayField3.MinDigits = 1
        Me.numMotiKabuHiritu_Ji.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField10, NumberIntegerPartDisplayField10, NumberDecimalSeparatorDisplayField3, NumberDecimalPartDisplayField3})
        Me.numMotiKabuHiritu_Ji.Fields.DecimalPart.MaxDigits = 1
        Me.numMotiKabuHiritu_Ji.Fields.DecimalPart.MinDigits = 1
        Me.numMotiKabuHiritu_Ji.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numMotiKabuHiritu_Ji.Fields.IntegerPart.MaxDigits = 3
        Me.numMotiKabuHiritu_Ji.Fields.IntegerPart.MinDigits = 1
        Me.numMotiKabuHiritu_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numMotiKabuHiritu_Ji.HighlightText = True
        Me.numMotiKabuHiritu_Ji.Location = New System.Drawing.Point(23, 27)
        Me.numMotiKabuHiritu_Ji.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numMotiKabuHiritu_Ji.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numMotiKabuHiritu_Ji.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numMotiKabuHiritu_Ji.Name = "numMotiKabuHiritu_Ji"
        Me.numMotiKabuHiritu_Ji.Size = New System.Drawing.Size(52, 24)
        Me.numMotiKabuHiritu_Ji.Spin.AllowSpin = False
        Me.numMotiKabuHiritu_Ji.TabIndex = 207
        Me.numMotiKabuHiritu_Ji.Value = New Decimal(New Integer() {1000, 0, 0, 65536})
        '
        'tlblMotiKabuHiritu_Ji
        '
        Me.tlblMotiKabuHiritu_Ji.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblMotiKabuHiritu_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblMotiKabuHiritu_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblMotiKabuHiritu_Ji.Location = New System.Drawing.Point(-1, -1)
        Me.tlblMotiKabuHiritu_Ji.Name = "tlblMotiKabuHiritu_Ji"
        Me.tlblMotiKabuHiritu_Ji.Size = New System.Drawing.Size(100, 25)
        Me.tlblMotiKabuHiritu_Ji.TabIndex = 208
        Me.tlblMotiKabuHiritu_Ji.Text = "持株比率"
        Me.tlblMotiKabuHiritu_Ji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHoujinKoryo_Ji
        '
        Me.pnlHoujinKoryo_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHoujinKoryo_Ji.Controls.Add(Me.numHoujinKoryo_Ji)
        Me.pnlHoujinKoryo_Ji.Controls.Add(Me.tlblHoujinKoryo_Ji)
        Me.pnlHoujinKoryo_Ji.Location = New System.Drawing.Point(259, 352)
        Me.pnlHoujinKoryo_Ji.Name = "pnlHoujinKoryo_Ji"
        Me.pnlHoujinKoryo_Ji.Size = New System.Drawing.Size(100, 56)
        Me.pnlHoujinKoryo_Ji.TabIndex = 32
        '
        'numHoujinKoryo_Ji
        '
        NumberIntegerPartDisplayField11.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField4.MaxDigits = 2
        NumberDecimalPartDisplayField4.MinDigits = 2
        Me.numHoujinKoryo_Ji.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField11, NumberIntegerPartDisplayField11, NumberDecimalSeparatorDisplayField4, NumberDecimalPartDisplayField4})
        Me.numHoujinKoryo_Ji.Fields.DecimalPart.MaxDigits = 2
        Me.numHoujinKoryo_Ji.Fields.DecimalPart.MinDigits = 2
        Me.numHoujinKoryo_Ji.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHoujinKoryo_Ji.Fields.IntegerPart.MaxDigits = 2
        Me.numHoujinKoryo_Ji.Fields.IntegerPart.MinDigits = 1
        Me.numHoujinKoryo_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHoujinKoryo_Ji.HighlightText = True
        Me.numHoujinKoryo_Ji.Location = New System.Drawing.Point(3, 27)
        Me.numHoujinKoryo_Ji.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHoujinKoryo_Ji.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numHoujinKoryo_Ji.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numHoujinKoryo_Ji.Name = "numHoujinKoryo_Ji"
        Me.numHoujinKoryo_Ji.Size = New System.Drawing.Size(92, 24)
        Me.numHoujinKoryo_Ji.Spin.AllowSpin = False
        Me.numHoujinKoryo_Ji.TabIndex = 207
        Me.numHoujinKoryo_Ji.Value = New Decimal(New Integer() {9999, 0, 0, 131072})
        '
        'tlblHoujinKoryo_Ji
        '
        Me.tlblHoujinKoryo_Ji.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblHoujinKoryo_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblHoujinKoryo_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHoujinKoryo_Ji.Location = New System.Drawing.Point(-1, -1)
        Me.tlblHoujinKoryo_Ji.Name = "tlblHoujinKoryo_Ji"
        Me.tlblHoujinKoryo_Ji.Size = New System.Drawing.Size(100, 25)
        Me.tlblHoujinKoryo_Ji.TabIndex = 208
        Me.tlblHoujinKoryo_Ji.Text = "法人税考慮"
        Me.tlblHoujinKoryo_Ji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHoujinKoryo_Ka
        '
        Me.pnlHoujinKoryo_Ka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHoujinKoryo_Ka.Controls.Add(Me.numHoujinKoryo_Ka)
        Me.pnlHoujinKoryo_Ka.Controls.Add(Me.tlblHoujinKoryo_Ka)
        Me.pnlHoujinKoryo_Ka.Location = New System.Drawing.Point(198, 70)
        Me.pnlHoujinKoryo_Ka.Name = "pnlHoujinKoryo_Ka"
        Me.pnlHoujinKoryo_Ka.Size = New System.Drawing.Size(100, 56)
        Me.pnlHoujinKoryo_Ka.TabIndex = 11
        '
        'numHoujinKoryo_Ka
        '
        NumberIntegerPartDisplayField12.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField5.MaxDigits = 2
        NumberDecimalPartDisplayField5.MinDigits = 2
        Me.numHoujinKoryo_Ka.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField12, NumberIntegerPartDisplayField12, NumberDecimalSeparatorDisplayField5, NumberDecimalPartDisplayField5})
        Me.numHoujinKoryo_Ka.Fields.DecimalPart.MaxDigits = 2
        Me.numHoujinKoryo_Ka.Fields.DecimalPart.MinDigits = 2
        Me.numHoujinKoryo_Ka.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHoujinKoryo_Ka.Fields.IntegerPart.MaxDigits = 2
        Me.numHoujinKoryo_Ka.Fields.IntegerPart.MinDigits = 1
        Me.numHoujinKoryo_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHoujinKoryo_Ka.HighlightText = True
        Me.numHoujinKoryo_Ka.Location = New System.Drawing.Point(3, 27)
        Me.numHoujinKoryo_Ka.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHoujinKoryo_Ka.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numHoujinKoryo_Ka.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numHoujinKoryo_Ka.Name = "numHoujinKoryo_Ka"
        Me.numHoujinKoryo_Ka.Size = New System.Drawing.Size(92, 24)
        Me.numHoujinKoryo_Ka.Spin.AllowSpin = False
        Me.numHoujinKoryo_Ka.TabIndex = 207
        Me.numHoujinKoryo_Ka.Value = New Decimal(New Integer() {9999, 0, 0, 131072})
        '
        'tlblHoujinKoryo_Ka
        '
        Me.tlblHoujinKoryo_Ka.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblHoujinKoryo_Ka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblHoujinKoryo_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHoujinKoryo_Ka.Location = New System.Drawing.Point(-1, -1)
        Me.tlblHoujinKoryo_Ka.Name = "tlblHoujinKoryo_Ka"
        Me.tlblHoujinKoryo_Ka.Size = New System.Drawing.Size(100, 25)
        Me.tlblHoujinKoryo_Ka.TabIndex = 208
        Me.tlblHoujinKoryo_Ka.Text = "法人税考慮"
        Me.tlblHoujinKoryo_Ka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(365, 382)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 18)
        Me.Label22.TabIndex = 261
        Me.Label22.Text = "×"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(225, 382)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 18)
        Me.Label10.TabIndex = 260
        Me.Label10.Text = "×"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlJishaKabuHoshiki_Ji
        '
        Me.pnlJishaKabuHoshiki_Ji.Controls.Add(Me.optHukumiekiHoushiki_Ji)
        Me.pnlJishaKabuHoshiki_Ji.Controls.Add(Me.optJyunsisanHoushiki_Ji)
        Me.pnlJishaKabuHoshiki_Ji.Location = New System.Drawing.Point(25, 410)
        Me.pnlJishaKabuHoshiki_Ji.Name = "pnlJishaKabuHoshiki_Ji"
        Me.pnlJishaKabuHoshiki_Ji.Size = New System.Drawing.Size(219, 29)
        Me.pnlJishaKabuHoshiki_Ji.TabIndex = 31
        '
        'optHukumiekiHoushiki_Ji
        '
        Me.optHukumiekiHoushiki_Ji.AutoSize = True
        Me.optHukumiekiHoushiki_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHukumiekiHoushiki_Ji.Location = New System.Drawing.Point(102, 3)
        Me.optHukumiekiHoushiki_Ji.Name = "optHukumiekiHoushiki_Ji"
        Me.optHukumiekiHoushiki_Ji.Size = New System.Drawing.Size(90, 21)
        Me.optHukumiekiHoushiki_Ji.TabIndex = 8
        Me.optHukumiekiHoushiki_Ji.Text = "含み益方式"
        Me.optHukumiekiHoushiki_Ji.UseVisualStyleBackColor = True
        '
        'optJyunsisanHoushiki_Ji
        '
        Me.optJyunsisanHoushiki_Ji.AutoSize = True
        Me.optJyunsisanHoushiki_Ji.Checked = True
        Me.optJyunsisanHoushiki_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optJyunsisanHoushiki_Ji.Location = New System.Drawing.Point(5, 3)
        Me.optJyunsisanHoushiki_Ji.Name = "optJyunsisanHoushiki_Ji"
        Me.optJyunsisanHoushiki_Ji.Size = New System.Drawing.Size(91, 21)
        Me.optJyunsisanHoushiki_Ji.TabIndex = 7
        Me.optJyunsisanHoushiki_Ji.TabStop = True
        Me.optJyunsisanHoushiki_Ji.Text = "純資産方式"
        Me.optJyunsisanHoushiki_Ji.UseVisualStyleBackColor = True
        '
        'lblKinGakuTani_Ka
        '
        Me.lblKinGakuTani_Ka.BackColor = System.Drawing.Color.White
        Me.lblKinGakuTani_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinGakuTani_Ka.Location = New System.Drawing.Point(767, 100)
        Me.lblKinGakuTani_Ka.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblKinGakuTani_Ka.Name = "lblKinGakuTani_Ka"
        Me.lblKinGakuTani_Ka.Size = New System.Drawing.Size(59, 18)
        Me.lblKinGakuTani_Ka.TabIndex = 258
        Me.lblKinGakuTani_Ka.Text = "千円"
        Me.lblKinGakuTani_Ka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHitsuyoTaisakuShikin_Ka
        '
        Me.pnlHitsuyoTaisakuShikin_Ka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoTaisakuShikin_Ka.Controls.Add(Me.numHitsuyoTaisakuShikin_Ka)
        Me.pnlHitsuyoTaisakuShikin_Ka.Controls.Add(Me.lblHitsuyoTaisakuShikin_Ka)
        Me.pnlHitsuyoTaisakuShikin_Ka.Location = New System.Drawing.Point(631, 70)
        Me.pnlHitsuyoTaisakuShikin_Ka.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.pnlHitsuyoTaisakuShikin_Ka.Name = "pnlHitsuyoTaisakuShikin_Ka"
        Me.pnlHitsuyoTaisakuShikin_Ka.Size = New System.Drawing.Size(133, 56)
        Me.pnlHitsuyoTaisakuShikin_Ka.TabIndex = 12
        '
        'numHitsuyoTaisakuShikin_Ka
        '
        Me.numHitsuyoTaisakuShikin_Ka.BackColor = System.Drawing.Color.LightGray
        Me.numHitsuyoTaisakuShikin_Ka.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField13.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numHitsuyoTaisakuShikin_Ka.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField13, NumberIntegerPartDisplayField13})
        Me.numHitsuyoTaisakuShikin_Ka.Fields.DecimalPart.MaxDigits = 0
        Me.numHitsuyoTaisakuShikin_Ka.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHitsuyoTaisakuShikin_Ka.Fields.IntegerPart.MaxDigits = 15
        Me.numHitsuyoTaisakuShikin_Ka.Fields.IntegerPart.MinDigits = 1
        Me.numHitsuyoTaisakuShikin_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHitsuyoTaisakuShikin_Ka.HighlightText = True
        Me.numHitsuyoTaisakuShikin_Ka.Location = New System.Drawing.Point(3, 28)
        Me.numHitsuyoTaisakuShikin_Ka.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHitsuyoTaisakuShikin_Ka.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHitsuyoTaisakuShikin_Ka.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHitsuyoTaisakuShikin_Ka.Name = "numHitsuyoTaisakuShikin_Ka"
        Me.numHitsuyoTaisakuShikin_Ka.ReadOnly = True
        Me.numHitsuyoTaisakuShikin_Ka.Size = New System.Drawing.Size(125, 24)
        Me.numHitsuyoTaisakuShikin_Ka.Spin.AllowSpin = False
        Me.numHitsuyoTaisakuShikin_Ka.TabIndex = 211
        Me.numHitsuyoTaisakuShikin_Ka.TabStop = False
        Me.numHitsuyoTaisakuShikin_Ka.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHitsuyoTaisakuShikin_Ka
        '
        Me.lblHitsuyoTaisakuShikin_Ka.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblHitsuyoTaisakuShikin_Ka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHitsuyoTaisakuShikin_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoTaisakuShikin_Ka.Location = New System.Drawing.Point(-1, -1)
        Me.lblHitsuyoTaisakuShikin_Ka.Name = "lblHitsuyoTaisakuShikin_Ka"
        Me.lblHitsuyoTaisakuShikin_Ka.Size = New System.Drawing.Size(133, 25)
        Me.lblHitsuyoTaisakuShikin_Ka.TabIndex = 210
        Me.lblHitsuyoTaisakuShikin_Ka.Text = "必要対策資金"
        Me.lblHitsuyoTaisakuShikin_Ka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKinGakuTani_U
        '
        Me.lblKinGakuTani_U.BackColor = System.Drawing.Color.White
        Me.lblKinGakuTani_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinGakuTani_U.Location = New System.Drawing.Point(767, 242)
        Me.lblKinGakuTani_U.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblKinGakuTani_U.Name = "lblKinGakuTani_U"
        Me.lblKinGakuTani_U.Size = New System.Drawing.Size(59, 18)
        Me.lblKinGakuTani_U.TabIndex = 256
        Me.lblKinGakuTani_U.Text = "千円"
        Me.lblKinGakuTani_U.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHitsuyoTaisakuShikin_U
        '
        Me.pnlHitsuyoTaisakuShikin_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoTaisakuShikin_U.Controls.Add(Me.numHitsuyoTaisakuShikin_U)
        Me.pnlHitsuyoTaisakuShikin_U.Controls.Add(Me.lblHitsuyoTaisakuShikin_U)
        Me.pnlHitsuyoTaisakuShikin_U.Location = New System.Drawing.Point(631, 212)
        Me.pnlHitsuyoTaisakuShikin_U.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.pnlHitsuyoTaisakuShikin_U.Name = "pnlHitsuyoTaisakuShikin_U"
        Me.pnlHitsuyoTaisakuShikin_U.Size = New System.Drawing.Size(133, 56)
        Me.pnlHitsuyoTaisakuShikin_U.TabIndex = 24
        '
        'numHitsuyoTaisakuShikin_U
        '
        Me.numHitsuyoTaisakuShikin_U.BackColor = System.Drawing.Color.LightGray
        Me.numHitsuyoTaisakuShikin_U.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField14.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numHitsuyoTaisakuShikin_U.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField14, NumberIntegerPartDisplayField14})
        Me.numHitsuyoTaisakuShikin_U.Fields.DecimalPart.MaxDigits = 0
        Me.numHitsuyoTaisakuShikin_U.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHitsuyoTaisakuShikin_U.Fields.IntegerPart.MaxDigits = 15
        Me.numHitsuyoTaisakuShikin_U.Fields.IntegerPart.MinDigits = 1
        Me.numHitsuyoTaisakuShikin_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHitsuyoTaisakuShikin_U.HighlightText = True
        Me.numHitsuyoTaisakuShikin_U.Location = New System.Drawing.Point(3, 28)
        Me.numHitsuyoTaisakuShikin_U.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numHitsuyoTaisakuShikin_U.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHitsuyoTaisakuShikin_U.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHitsuyoTaisakuShikin_U.Name = "numHitsuyoTaisakuShikin_U"
        Me.numHitsuyoTaisakuShikin_U.ReadOnly = True
        Me.numHitsuyoTaisakuShikin_U.Size = New System.Drawing.Size(125, 24)
        Me.numHitsuyoTaisakuShikin_U.Spin.AllowSpin = False
        Me.numHitsuyoTaisakuShikin_U.TabIndex = 212
        Me.numHitsuyoTaisakuShikin_U.TabStop = False
        Me.numHitsuyoTaisakuShikin_U.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHitsuyoTaisakuShikin_U
        '
        Me.lblHitsuyoTaisakuShikin_U.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblHitsuyoTaisakuShikin_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHitsuyoTaisakuShikin_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoTaisakuShikin_U.Location = New System.Drawing.Point(-1, -1)
        Me.lblHitsuyoTaisakuShikin_U.Name = "lblHitsuyoTaisakuShikin_U"
        Me.lblHitsuyoTaisakuShikin_U.Size = New System.Drawing.Size(133, 25)
        Me.lblHitsuyoTaisakuShikin_U.TabIndex = 210
        Me.lblHitsuyoTaisakuShikin_U.Text = "必要対策資金"
        Me.lblHitsuyoTaisakuShikin_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHitsuyoNensu_U
        '
        Me.pnlHitsuyoNensu_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHitsuyoNensu_U.Controls.Add(Me.cboHitsuyoNensu_U)
        Me.pnlHitsuyoNensu_U.Controls.Add(Me.tlblHitsuyoNensu_U)
        Me.pnlHitsuyoNensu_U.Location = New System.Drawing.Point(478, 212)
        Me.pnlHitsuyoNensu_U.Name = "pnlHitsuyoNensu_U"
        Me.pnlHitsuyoNensu_U.Size = New System.Drawing.Size(100, 56)
        Me.pnlHitsuyoNensu_U.TabIndex = 23
        '
        'cboHitsuyoNensu_U
        '
        Me.cboHitsuyoNensu_U.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboHitsuyoNensu_U.DropDown.AllowResize = False
        Me.cboHitsuyoNensu_U.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHitsuyoNensu_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHitsuyoNensu_U.ListHeaderPane.Height = 24
        Me.cboHitsuyoNensu_U.ListHeaderPane.Visible = False
        Me.cboHitsuyoNensu_U.Location = New System.Drawing.Point(23, 27)
        Me.cboHitsuyoNensu_U.MaxDropDownItems = 10
        Me.cboHitsuyoNensu_U.Name = "cboHitsuyoNensu_U"
        Me.cboHitsuyoNensu_U.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.cboHitsuyoNensu_U.Size = New System.Drawing.Size(52, 24)
        Me.cboHitsuyoNensu_U.TabIndex = 209
        Me.cboHitsuyoNensu_U.UseCompatibleDrawing = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'tlblHitsuyoNensu_U
        '
        Me.tlblHitsuyoNensu_U.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblHitsuyoNensu_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblHitsuyoNensu_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHitsuyoNensu_U.Location = New System.Drawing.Point(-1, -1)
        Me.tlblHitsuyoNensu_U.Name = "tlblHitsuyoNensu_U"
        Me.tlblHitsuyoNensu_U.Size = New System.Drawing.Size(100, 25)
        Me.tlblHitsuyoNensu_U.TabIndex = 208
        Me.tlblHitsuyoNensu_U.Text = "必要年数"
        Me.tlblHitsuyoNensu_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(444, 242)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 18)
        Me.Label19.TabIndex = 253
        Me.Label19.Text = "×"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlGerakuWariai_U
        '
        Me.pnlGerakuWariai_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGerakuWariai_U.Controls.Add(Me.cboGerakuWariai_U)
        Me.pnlGerakuWariai_U.Controls.Add(Me.tlblGerakuWariai_U)
        Me.pnlGerakuWariai_U.Location = New System.Drawing.Point(338, 212)
        Me.pnlGerakuWariai_U.Name = "pnlGerakuWariai_U"
        Me.pnlGerakuWariai_U.Size = New System.Drawing.Size(100, 56)
        Me.pnlGerakuWariai_U.TabIndex = 22
        '
        'cboGerakuWariai_U
        '
        Me.cboGerakuWariai_U.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cboGerakuWariai_U.DropDown.AllowResize = False
        Me.cboGerakuWariai_U.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGerakuWariai_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboGerakuWariai_U.ListHeaderPane.Height = 24
        Me.cboGerakuWariai_U.ListHeaderPane.Visible = False
        Me.cboGerakuWariai_U.Location = New System.Drawing.Point(16, 27)
        Me.cboGerakuWariai_U.MaxDropDownItems = 10
        Me.cboGerakuWariai_U.Name = "cboGerakuWariai_U"
        Me.cboGerakuWariai_U.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboGerakuWariai_U.Size = New System.Drawing.Size(64, 24)
        Me.cboGerakuWariai_U.TabIndex = 209
        Me.cboGerakuWariai_U.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'tlblGerakuWariai_U
        '
        Me.tlblGerakuWariai_U.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblGerakuWariai_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblGerakuWariai_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblGerakuWariai_U.Location = New System.Drawing.Point(-1, -1)
        Me.tlblGerakuWariai_U.Name = "tlblGerakuWariai_U"
        Me.tlblGerakuWariai_U.Size = New System.Drawing.Size(100, 25)
        Me.tlblGerakuWariai_U.TabIndex = 208
        Me.tlblGerakuWariai_U.Text = "下落割合"
        Me.tlblGerakuWariai_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlArariekiRitu_U
        '
        Me.pnlArariekiRitu_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlArariekiRitu_U.Controls.Add(Me.Label1)
        Me.pnlArariekiRitu_U.Controls.Add(Me.numArariekiRitu_U)
        Me.pnlArariekiRitu_U.Controls.Add(Me.tlblArariekiRitu_U)
        Me.pnlArariekiRitu_U.Location = New System.Drawing.Point(198, 212)
        Me.pnlArariekiRitu_U.Name = "pnlArariekiRitu_U"
        Me.pnlArariekiRitu_U.Size = New System.Drawing.Size(100, 56)
        Me.pnlArariekiRitu_U.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 18)
        Me.Label1.TabIndex = 251
        Me.Label1.Text = "％"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numArariekiRitu_U
        '
        NumberIntegerPartDisplayField15.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField6.MaxDigits = 1
        NumberDecimalPartDisplayField6.MinDigits = 1
        Me.numArariekiRitu_U.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField15, NumberIntegerPartDisplayField15, NumberDecimalSeparatorDisplayField6, NumberDecimalPartDisplayField6})
        Me.numArariekiRitu_U.Fields.DecimalPart.MaxDigits = 1
        Me.numArariekiRitu_U.Fields.DecimalPart.MinDigits = 1
        Me.numArariekiRitu_U.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numArariekiRitu_U.Fields.IntegerPart.MaxDigits = 3
        Me.numArariekiRitu_U.Fields.IntegerPart.MinDigits = 1
        Me.numArariekiRitu_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numArariekiRitu_U.HighlightText = True
        Me.numArariekiRitu_U.Location = New System.Drawing.Point(23, 27)
        Me.numArariekiRitu_U.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numArariekiRitu_U.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.numArariekiRitu_U.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numArariekiRitu_U.Name = "numArariekiRitu_U"
        Me.numArariekiRitu_U.Size = New System.Drawing.Size(52, 24)
        Me.numArariekiRitu_U.Spin.AllowSpin = False
        Me.numArariekiRitu_U.TabIndex = 207
        Me.numArariekiRitu_U.Value = New Decimal(New Integer() {9999, 0, 0, 65536})
        '
        'tlblArariekiRitu_U
        '
        Me.tlblArariekiRitu_U.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblArariekiRitu_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblArariekiRitu_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblArariekiRitu_U.Location = New System.Drawing.Point(-1, -1)
        Me.tlblArariekiRitu_U.Name = "tlblArariekiRitu_U"
        Me.tlblArariekiRitu_U.Size = New System.Drawing.Size(100, 25)
        Me.tlblArariekiRitu_U.TabIndex = 208
        Me.tlblArariekiRitu_U.Text = "粗利益率"
        Me.tlblArariekiRitu_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(304, 242)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 18)
        Me.Label17.TabIndex = 250
        Me.Label17.Text = "×"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(164, 242)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 18)
        Me.Label16.TabIndex = 249
        Me.Label16.Text = "×"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.White
        Me.lbl3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3.Location = New System.Drawing.Point(164, 100)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(28, 18)
        Me.lbl3.TabIndex = 248
        Me.lbl3.Text = "×"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSo_Guide1
        '
        Me.lblSo_Guide1.BackColor = System.Drawing.Color.Transparent
        Me.lblSo_Guide1.Location = New System.Drawing.Point(5, 505)
        Me.lblSo_Guide1.Name = "lblSo_Guide1"
        Me.lblSo_Guide1.Size = New System.Drawing.Size(714, 38)
        Me.lblSo_Guide1.TabIndex = 247
        Me.lblSo_Guide1.Text = "多くの中小企業の後継者や遺族には、相続税が課税されます。 また、後継者とそれ以外の家族が相続し" &
    "た資産に差があると、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "遺産相続で争うケースもあります。後継者や家族に不満を残さないための資金準備が必要です"
        '
        'lblTitleSo
        '
        Me.lblTitleSo.BackColor = System.Drawing.Color.Blue
        Me.lblTitleSo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleSo.ForeColor = System.Drawing.Color.White
        Me.lblTitleSo.Location = New System.Drawing.Point(5, 477)
        Me.lblTitleSo.Name = "lblTitleSo"
        Me.lblTitleSo.Size = New System.Drawing.Size(759, 24)
        Me.lblTitleSo.TabIndex = 246
        Me.lblTitleSo.Text = "「そ」　相続対策資金"
        Me.lblTitleSo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlJishaKabuKakaku_Ji
        '
        Me.pnlJishaKabuKakaku_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJishaKabuKakaku_Ji.Controls.Add(Me.numJishaKabuKakaku_Ji)
        Me.pnlJishaKabuKakaku_Ji.Controls.Add(Me.tlblJishaKabuKakaku_Ji)
        Me.pnlJishaKabuKakaku_Ji.Location = New System.Drawing.Point(25, 352)
        Me.pnlJishaKabuKakaku_Ji.Name = "pnlJishaKabuKakaku_Ji"
        Me.pnlJishaKabuKakaku_Ji.Size = New System.Drawing.Size(192, 56)
        Me.pnlJishaKabuKakaku_Ji.TabIndex = 30
        '
        'numJishaKabuKakaku_Ji
        '
        Me.numJishaKabuKakaku_Ji.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField16.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numJishaKabuKakaku_Ji.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField16, NumberIntegerPartDisplayField16})
        Me.numJishaKabuKakaku_Ji.Fields.DecimalPart.MaxDigits = 0
        Me.numJishaKabuKakaku_Ji.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numJishaKabuKakaku_Ji.Fields.IntegerPart.MaxDigits = 12
        Me.numJishaKabuKakaku_Ji.Fields.IntegerPart.MinDigits = 1
        Me.numJishaKabuKakaku_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numJishaKabuKakaku_Ji.HighlightText = True
        Me.numJishaKabuKakaku_Ji.Location = New System.Drawing.Point(32, 27)
        Me.numJishaKabuKakaku_Ji.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numJishaKabuKakaku_Ji.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numJishaKabuKakaku_Ji.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numJishaKabuKakaku_Ji.Name = "numJishaKabuKakaku_Ji"
        Me.numJishaKabuKakaku_Ji.Size = New System.Drawing.Size(125, 24)
        Me.numJishaKabuKakaku_Ji.Spin.AllowSpin = False
        Me.numJishaKabuKakaku_Ji.TabIndex = 210
        Me.numJishaKabuKakaku_Ji.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'tlblJishaKabuKakaku_Ji
        '
        Me.tlblJishaKabuKakaku_Ji.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblJishaKabuKakaku_Ji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblJishaKabuKakaku_Ji.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblJishaKabuKakaku_Ji.Location = New System.Drawing.Point(-1, -1)
        Me.tlblJishaKabuKakaku_Ji.Name = "tlblJishaKabuKakaku_Ji"
        Me.tlblJishaKabuKakaku_Ji.Size = New System.Drawing.Size(192, 25)
        Me.tlblJishaKabuKakaku_Ji.TabIndex = 211
        Me.tlblJishaKabuKakaku_Ji.Text = "自社株価格（概算）"
        Me.tlblJishaKabuKakaku_Ji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJi_Guide1
        '
        Me.lblJi_Guide1.BackColor = System.Drawing.Color.Transparent
        Me.lblJi_Guide1.Location = New System.Drawing.Point(5, 311)
        Me.lblJi_Guide1.Name = "lblJi_Guide1"
        Me.lblJi_Guide1.Size = New System.Drawing.Size(714, 38)
        Me.lblJi_Guide1.TabIndex = 244
        Me.lblJi_Guide1.Text = "経営権を保持するためには、2/3以上の株を確保する必要があります。そのために、後継者は" &
    "分散している自社株を買い戻したり、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "相続した自社株への相続税の支払いのために、資金が必要となります。"
        '
        'lblTitleJi
        '
        Me.lblTitleJi.BackColor = System.Drawing.Color.Blue
        Me.lblTitleJi.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleJi.ForeColor = System.Drawing.Color.White
        Me.lblTitleJi.Location = New System.Drawing.Point(5, 283)
        Me.lblTitleJi.Name = "lblTitleJi"
        Me.lblTitleJi.Size = New System.Drawing.Size(759, 24)
        Me.lblTitleJi.TabIndex = 243
        Me.lblTitleJi.Text = "「じ」　自社株対策資金"
        Me.lblTitleJi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlUriageDaka_U
        '
        Me.pnlUriageDaka_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUriageDaka_U.Controls.Add(Me.numUriageDaka_U)
        Me.pnlUriageDaka_U.Controls.Add(Me.tlblUriageDaka_U)
        Me.pnlUriageDaka_U.Location = New System.Drawing.Point(25, 212)
        Me.pnlUriageDaka_U.Name = "pnlUriageDaka_U"
        Me.pnlUriageDaka_U.Size = New System.Drawing.Size(133, 56)
        Me.pnlUriageDaka_U.TabIndex = 20
        '
        'numUriageDaka_U
        '
        Me.numUriageDaka_U.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField17.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numUriageDaka_U.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField17, NumberIntegerPartDisplayField17})
        Me.numUriageDaka_U.Fields.DecimalPart.MaxDigits = 0
        Me.numUriageDaka_U.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numUriageDaka_U.Fields.IntegerPart.MaxDigits = 12
        Me.numUriageDaka_U.Fields.IntegerPart.MinDigits = 1
        Me.numUriageDaka_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numUriageDaka_U.HighlightText = True
        Me.numUriageDaka_U.Location = New System.Drawing.Point(3, 27)
        Me.numUriageDaka_U.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numUriageDaka_U.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numUriageDaka_U.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numUriageDaka_U.Name = "numUriageDaka_U"
        Me.numUriageDaka_U.Size = New System.Drawing.Size(125, 24)
        Me.numUriageDaka_U.Spin.AllowSpin = False
        Me.numUriageDaka_U.TabIndex = 210
        Me.numUriageDaka_U.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'tlblUriageDaka_U
        '
        Me.tlblUriageDaka_U.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblUriageDaka_U.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblUriageDaka_U.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblUriageDaka_U.Location = New System.Drawing.Point(-1, -1)
        Me.tlblUriageDaka_U.Name = "tlblUriageDaka_U"
        Me.tlblUriageDaka_U.Size = New System.Drawing.Size(133, 25)
        Me.tlblUriageDaka_U.TabIndex = 211
        Me.tlblUriageDaka_U.Text = "売上高"
        Me.tlblUriageDaka_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblU_Guide
        '
        Me.lblU_Guide.BackColor = System.Drawing.Color.Transparent
        Me.lblU_Guide.Location = New System.Drawing.Point(5, 171)
        Me.lblU_Guide.Name = "lblU_Guide"
        Me.lblU_Guide.Size = New System.Drawing.Size(714, 38)
        Me.lblU_Guide.TabIndex = 241
        Me.lblU_Guide.Text = "経営者が亡くなった後も、後継者が会社を安定して経営するための運転資金が必要となり" &
    "ます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "従業員の給与や取引先への支払いなど、会社の経営が滞らないように、運転資金を準備しておきましょう。 "
        '
        'lblTitleU
        '
        Me.lblTitleU.BackColor = System.Drawing.Color.Blue
        Me.lblTitleU.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleU.ForeColor = System.Drawing.Color.White
        Me.lblTitleU.Location = New System.Drawing.Point(5, 143)
        Me.lblTitleU.Name = "lblTitleU"
        Me.lblTitleU.Size = New System.Drawing.Size(759, 24)
        Me.lblTitleU.TabIndex = 240
        Me.lblTitleU.Text = "「う」　運転資金"
        Me.lblTitleU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKariireKin_Ka
        '
        Me.pnlKariireKin_Ka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKariireKin_Ka.Controls.Add(Me.numKariireKin_Ka)
        Me.pnlKariireKin_Ka.Controls.Add(Me.tlblKariireKin_Ka)
        Me.pnlKariireKin_Ka.Location = New System.Drawing.Point(25, 70)
        Me.pnlKariireKin_Ka.Name = "pnlKariireKin_Ka"
        Me.pnlKariireKin_Ka.Size = New System.Drawing.Size(133, 56)
        Me.pnlKariireKin_Ka.TabIndex = 10
        '
        'numKariireKin_Ka
        '
        Me.numKariireKin_Ka.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField18.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numKariireKin_Ka.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField18, NumberIntegerPartDisplayField18})
        Me.numKariireKin_Ka.Fields.DecimalPart.MaxDigits = 0
        Me.numKariireKin_Ka.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numKariireKin_Ka.Fields.IntegerPart.MaxDigits = 12
        Me.numKariireKin_Ka.Fields.IntegerPart.MinDigits = 1
        Me.numKariireKin_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKariireKin_Ka.HighlightText = True
        Me.numKariireKin_Ka.Location = New System.Drawing.Point(3, 27)
        Me.numKariireKin_Ka.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.AllowNull
        Me.numKariireKin_Ka.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numKariireKin_Ka.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numKariireKin_Ka.Name = "numKariireKin_Ka"
        Me.numKariireKin_Ka.Size = New System.Drawing.Size(125, 24)
        Me.numKariireKin_Ka.Spin.AllowSpin = False
        Me.numKariireKin_Ka.TabIndex = 210
        Me.numKariireKin_Ka.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'tlblKariireKin_Ka
        '
        Me.tlblKariireKin_Ka.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKariireKin_Ka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblKariireKin_Ka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKariireKin_Ka.Location = New System.Drawing.Point(-1, -1)
        Me.tlblKariireKin_Ka.Name = "tlblKariireKin_Ka"
        Me.tlblKariireKin_Ka.Size = New System.Drawing.Size(133, 25)
        Me.tlblKariireKin_Ka.TabIndex = 211
        Me.tlblKariireKin_Ka.Text = "借入金"
        Me.tlblKariireKin_Ka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKa_Guide
        '
        Me.lblKa_Guide.BackColor = System.Drawing.Color.Transparent
        Me.lblKa_Guide.Location = New System.Drawing.Point(5, 29)
        Me.lblKa_Guide.Name = "lblKa_Guide"
        Me.lblKa_Guide.Size = New System.Drawing.Size(714, 38)
        Me.lblKa_Guide.TabIndex = 238
        Me.lblKa_Guide.Text = "金融機関等からの借入金があると、返済が滞ると残された後継者やその家族に返済義務が" &
    "降りかかります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "突然残された多額の借金で後継者たちが悩まないように、借入金残高や期間にあわせた" &
    "保障を確保します。 "
        '
        'lblTitleKa
        '
        Me.lblTitleKa.BackColor = System.Drawing.Color.Blue
        Me.lblTitleKa.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleKa.ForeColor = System.Drawing.Color.White
        Me.lblTitleKa.Location = New System.Drawing.Point(5, 1)
        Me.lblTitleKa.Name = "lblTitleKa"
        Me.lblTitleKa.Size = New System.Drawing.Size(759, 24)
        Me.lblTitleKa.TabIndex = 237
        Me.lblTitleKa.Text = "「か」　借入金返済資金"
        Me.lblTitleKa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFutowaku6
        '
        Me.lblFutowaku6.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku6.Location = New System.Drawing.Point(493, 799)
        Me.lblFutowaku6.Name = "lblFutowaku6"
        Me.lblFutowaku6.Size = New System.Drawing.Size(272, 35)
        Me.lblFutowaku6.TabIndex = 297
        '
        'lblFutowaku5
        '
        Me.lblFutowaku5.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku5.Location = New System.Drawing.Point(630, 671)
        Me.lblFutowaku5.Name = "lblFutowaku5"
        Me.lblFutowaku5.Size = New System.Drawing.Size(135, 58)
        Me.lblFutowaku5.TabIndex = 47
        '
        'lblFutowaku4
        '
        Me.lblFutowaku4.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku4.Location = New System.Drawing.Point(630, 545)
        Me.lblFutowaku4.Name = "lblFutowaku4"
        Me.lblFutowaku4.Size = New System.Drawing.Size(135, 58)
        Me.lblFutowaku4.TabIndex = 295
        '
        'lblFutowaku3
        '
        Me.lblFutowaku3.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku3.Location = New System.Drawing.Point(630, 351)
        Me.lblFutowaku3.Name = "lblFutowaku3"
        Me.lblFutowaku3.Size = New System.Drawing.Size(135, 58)
        Me.lblFutowaku3.TabIndex = 294
        '
        'lblFutowaku2
        '
        Me.lblFutowaku2.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku2.Location = New System.Drawing.Point(630, 211)
        Me.lblFutowaku2.Name = "lblFutowaku2"
        Me.lblFutowaku2.Size = New System.Drawing.Size(135, 58)
        Me.lblFutowaku2.TabIndex = 293
        '
        'lblFutowaku1
        '
        Me.lblFutowaku1.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku1.Location = New System.Drawing.Point(630, 69)
        Me.lblFutowaku1.Name = "lblFutowaku1"
        Me.lblFutowaku1.Size = New System.Drawing.Size(135, 58)
        Me.lblFutowaku1.TabIndex = 292
        '
        'pnlShiboTaisakuHoho_So
        '
        Me.pnlShiboTaisakuHoho_So.BackColor = System.Drawing.Color.White
        Me.pnlShiboTaisakuHoho_So.Controls.Add(Me.optShiboTaisakuHoho2)
        Me.pnlShiboTaisakuHoho_So.Controls.Add(Me.optShiboTaisakuHoho1)
        Me.pnlShiboTaisakuHoho_So.Location = New System.Drawing.Point(31, 697)
        Me.pnlShiboTaisakuHoho_So.Name = "pnlShiboTaisakuHoho_So"
        Me.pnlShiboTaisakuHoho_So.Size = New System.Drawing.Size(470, 36)
        Me.pnlShiboTaisakuHoho_So.TabIndex = 44
        '
        'optShiboTaisakuHoho2
        '
        Me.optShiboTaisakuHoho2.AutoSize = True
        Me.optShiboTaisakuHoho2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShiboTaisakuHoho2.Location = New System.Drawing.Point(318, 10)
        Me.optShiboTaisakuHoho2.Name = "optShiboTaisakuHoho2"
        Me.optShiboTaisakuHoho2.Size = New System.Drawing.Size(14, 13)
        Me.optShiboTaisakuHoho2.TabIndex = 10
        Me.optShiboTaisakuHoho2.UseVisualStyleBackColor = True
        '
        'optShiboTaisakuHoho1
        '
        Me.optShiboTaisakuHoho1.AutoSize = True
        Me.optShiboTaisakuHoho1.BackColor = System.Drawing.Color.White
        Me.optShiboTaisakuHoho1.Checked = True
        Me.optShiboTaisakuHoho1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShiboTaisakuHoho1.Location = New System.Drawing.Point(12, 10)
        Me.optShiboTaisakuHoho1.Name = "optShiboTaisakuHoho1"
        Me.optShiboTaisakuHoho1.Size = New System.Drawing.Size(14, 13)
        Me.optShiboTaisakuHoho1.TabIndex = 9
        Me.optShiboTaisakuHoho1.TabStop = True
        Me.optShiboTaisakuHoho1.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 26)
        Me.MenuStrip1.TabIndex = 212
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'mnuSave
        '
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(139, 22)
        Me.mnuSave.Text = "ToolStripMenuItem1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 18)
        Me.Label2.TabIndex = 252
        Me.Label2.Text = "％"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmJigHoshou04
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmJigHoshou04"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlArea1.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        Me.pnlList.ResumeLayout(False)
        Me.pnlHitsuyoTaisakuShikin_Goukei.ResumeLayout(False)
        CType(Me.numHitsuyoTaisakuShikin_Goukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHitsuyoTaisakuShikin_Shibo_So.ResumeLayout(False)
        CType(Me.numHitsuyoTaisakuShikin_Shibo_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLastHoshuTsukigaku_Shibo2_So.ResumeLayout(False)
        CType(Me.numLastHoshuTsukigaku_Shibo2_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLastHoshuTsukigaku_Shibo1_So.ResumeLayout(False)
        CType(Me.numLastHoshuTsukigaku_Shibo1_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHitsuyoTaisakuShikin_So.ResumeLayout(False)
        CType(Me.numHitsuyoTaisakuShikin_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKousekiRate_So.ResumeLayout(False)
        CType(Me.numKousekiRate_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlYakuinZaininNensu_So.ResumeLayout(False)
        CType(Me.numYakuinZaininNensu_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLastHoshuTsukigaku_So.ResumeLayout(False)
        CType(Me.numLastHoshuTsukigaku_So, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHitsuyoTaisakuShikin_Ji.ResumeLayout(False)
        CType(Me.numHitsuyoTaisakuShikin_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMotiKabuHiritu_Ji.ResumeLayout(False)
        CType(Me.numMotiKabuHiritu_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHoujinKoryo_Ji.ResumeLayout(False)
        CType(Me.numHoujinKoryo_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHoujinKoryo_Ka.ResumeLayout(False)
        CType(Me.numHoujinKoryo_Ka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJishaKabuHoshiki_Ji.ResumeLayout(False)
        Me.pnlJishaKabuHoshiki_Ji.PerformLayout()
        Me.pnlHitsuyoTaisakuShikin_Ka.ResumeLayout(False)
        CType(Me.numHitsuyoTaisakuShikin_Ka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHitsuyoTaisakuShikin_U.ResumeLayout(False)
        CType(Me.numHitsuyoTaisakuShikin_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHitsuyoNensu_U.ResumeLayout(False)
        CType(Me.cboHitsuyoNensu_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGerakuWariai_U.ResumeLayout(False)
        CType(Me.cboGerakuWariai_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlArariekiRitu_U.ResumeLayout(False)
        CType(Me.numArariekiRitu_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJishaKabuKakaku_Ji.ResumeLayout(False)
        CType(Me.numJishaKabuKakaku_Ji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUriageDaka_U.ResumeLayout(False)
        CType(Me.numUriageDaka_U, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKariireKin_Ka.ResumeLayout(False)
        CType(Me.numKariireKin_Ka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShiboTaisakuHoho_So.ResumeLayout(False)
        Me.pnlShiboTaisakuHoho_So.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
