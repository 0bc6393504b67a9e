Partial Class frmZaiKyouka02
    Inherits frmBaseForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKyouka02))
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
        Dim NumberSignDisplayField7 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField7 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField8 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField8 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField9 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField9 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField10 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField10 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField11 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField11 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.pnlSetup = New System.Windows.Forms.Panel()
        Me.cmdDsp = New System.Windows.Forms.Button()
        Me.cboShiyouchi = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.cboShiyouNensu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSetup1 = New System.Windows.Forms.Label()
        Me.lblSetup3 = New System.Windows.Forms.Label()
        Me.lblSetup2 = New System.Windows.Forms.Label()
        Me.tlblSetup = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.tabMain = New GrapeCity.Win.Containers.GcTabControl()
        Me.GcTabPage1 = New GrapeCity.Win.Containers.GcTabPage()
        Me.grdRieki = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GcTabPage2 = New GrapeCity.Win.Containers.GcTabPage()
        Me.lblPer10 = New System.Windows.Forms.Label()
        Me.lblPer9 = New System.Windows.Forms.Label()
        Me.lblPer8 = New System.Windows.Forms.Label()
        Me.lblPer7 = New System.Windows.Forms.Label()
        Me.lblPer6 = New System.Windows.Forms.Label()
        Me.lblPer5 = New System.Windows.Forms.Label()
        Me.lblPer4 = New System.Windows.Forms.Label()
        Me.lblPer3 = New System.Windows.Forms.Label()
        Me.lblPer2 = New System.Windows.Forms.Label()
        Me.lblPer1 = New System.Windows.Forms.Label()
        Me.grdResSimulation = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.tlblHenreiType = New System.Windows.Forms.Label()
        Me.cboHenreiType = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.cmdInitHenreiRitu = New GrapeCity.Win.Buttons.GcButton()
        Me.grdHenreiRitu = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdRiekiTaxSagaku = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdHenreiKingaku = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.numHenreiRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.pnlKaiyakunen = New System.Windows.Forms.Panel()
        Me.scrKaiyakunen = New System.Windows.Forms.HScrollBar()
        Me.numKaiyakunen = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblKaiyakunen = New System.Windows.Forms.Label()
        Me.tlblKaiyakunen = New System.Windows.Forms.Label()
        Me.pnlNenHokenryou = New System.Windows.Forms.Panel()
        Me.lblNenHokenryouTani = New System.Windows.Forms.Label()
        Me.numNenHokenryou = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblNenHokenryou = New System.Windows.Forms.Label()
        Me.pnlSonkinritu = New System.Windows.Forms.Panel()
        Me.scrSonkinRitu = New System.Windows.Forms.HScrollBar()
        Me.numSonkinRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblPercent1 = New System.Windows.Forms.Label()
        Me.tlblSonkinRitu = New System.Windows.Forms.Label()
        Me.pnlHokenryou = New System.Windows.Forms.Panel()
        Me.numFutanHokenRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numFutanHokenGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblPercent2 = New System.Windows.Forms.Label()
        Me.tlblHokenryou = New System.Windows.Forms.Label()
        Me.pnlSvTax = New System.Windows.Forms.Panel()
        Me.numSetuzeiGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblSvTax = New System.Windows.Forms.Label()
        Me.pnlCv = New System.Windows.Forms.Panel()
        Me.numHenreiGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblCv = New System.Windows.Forms.Label()
        Me.pnlHokenRuikei = New System.Windows.Forms.Panel()
        Me.numHokenRuikei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblHokenRuikei = New System.Windows.Forms.Label()
        Me.GcTabPage3 = New GrapeCity.Win.Containers.GcTabPage()
        Me.pnlHokenryouS = New System.Windows.Forms.Panel()
        Me.numFutanHokenRituKai = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numFutanHokenGakuKai = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblPercent3 = New System.Windows.Forms.Label()
        Me.tlblHokenryouS = New System.Windows.Forms.Label()
        Me.pnlCvS = New System.Windows.Forms.Panel()
        Me.numHenreiGakuKai = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblCvS = New System.Windows.Forms.Label()
        Me.pnlHokenRuikeiS = New System.Windows.Forms.Panel()
        Me.numHokenRuikeiKai = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblHokenRuikeiS = New System.Windows.Forms.Label()
        Me.pnlSvTaxS = New System.Windows.Forms.Panel()
        Me.numSetuzeiGakuKai = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.tlblSvTaxS = New System.Windows.Forms.Label()
        Me.grdSonsitu = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlSetup.SuspendLayout()
        CType(Me.cboShiyouchi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShiyouNensu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMain.SuspendLayout()
        Me.GcTabPage1.SuspendLayout()
        CType(Me.grdRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcTabPage2.SuspendLayout()
        CType(Me.grdResSimulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboHenreiType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHenreiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRiekiTaxSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHenreiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHenreiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKaiyakunen.SuspendLayout()
        CType(Me.numKaiyakunen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNenHokenryou.SuspendLayout()
        CType(Me.numNenHokenryou, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSonkinritu.SuspendLayout()
        CType(Me.numSonkinRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHokenryou.SuspendLayout()
        CType(Me.numFutanHokenRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFutanHokenGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSvTax.SuspendLayout()
        CType(Me.numSetuzeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCv.SuspendLayout()
        CType(Me.numHenreiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHokenRuikei.SuspendLayout()
        CType(Me.numHokenRuikei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcTabPage3.SuspendLayout()
        Me.pnlHokenryouS.SuspendLayout()
        CType(Me.numFutanHokenRituKai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFutanHokenGakuKai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCvS.SuspendLayout()
        CType(Me.numHenreiGakuKai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHokenRuikeiS.SuspendLayout()
        CType(Me.numHokenRuikeiKai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSvTaxS.SuspendLayout()
        CType(Me.numSetuzeiGakuKai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSonsitu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'lblKingakuTani
        '
        Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
        Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKingakuTani.Location = New System.Drawing.Point(777, 13)
        Me.lblKingakuTani.Name = "lblKingakuTani"
        Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblKingakuTani.Size = New System.Drawing.Size(100, 25)
        Me.lblKingakuTani.TabIndex = 213
        Me.lblKingakuTani.Text = "（単位：百万円）"
        Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSetup
        '
        Me.pnlSetup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSetup.Controls.Add(Me.cmdDsp)
        Me.pnlSetup.Controls.Add(Me.cboShiyouchi)
        Me.pnlSetup.Controls.Add(Me.cboShiyouNensu)
        Me.pnlSetup.Controls.Add(Me.lblSetup1)
        Me.pnlSetup.Controls.Add(Me.lblSetup3)
        Me.pnlSetup.Controls.Add(Me.lblSetup2)
        Me.pnlSetup.Controls.Add(Me.tlblSetup)
        Me.pnlSetup.Location = New System.Drawing.Point(8, 55)
        Me.pnlSetup.Name = "pnlSetup"
        Me.pnlSetup.Size = New System.Drawing.Size(502, 25)
        Me.pnlSetup.TabIndex = 3
        Me.pnlSetup.TabStop = True
        '
        'cmdDsp
        '
        Me.cmdDsp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDsp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDsp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDsp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdDsp.Location = New System.Drawing.Point(398, 1)
        Me.cmdDsp.Name = "cmdDsp"
        Me.cmdDsp.Size = New System.Drawing.Size(100, 21)
        Me.cmdDsp.TabIndex = 10
        Me.cmdDsp.Text = "表示"
        Me.cmdDsp.UseVisualStyleBackColor = False
        '
        'cboShiyouchi
        '
        CType(Me.cboShiyouchi.DropDown, GrapeCity.Win.Editors.DropDown).AllowResize = False
        Me.cboShiyouchi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShiyouchi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShiyouchi.ListHeaderPane.Height = 19
        Me.cboShiyouchi.ListHeaderPane.Visible = False
        Me.cboShiyouchi.Location = New System.Drawing.Point(269, 2)
        Me.cboShiyouchi.MaxDropDownItems = 10
        Me.cboShiyouchi.Name = "cboShiyouchi"
        Me.cboShiyouchi.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.cboShiyouchi.Size = New System.Drawing.Size(68, 19)
        Me.cboShiyouchi.TabIndex = 8
        Me.cboShiyouchi.UseCompatibleDrawing = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'cboShiyouNensu
        '
        CType(Me.cboShiyouNensu.DropDown, GrapeCity.Win.Editors.DropDown).AllowResize = False
        Me.cboShiyouNensu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShiyouNensu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShiyouNensu.ListHeaderPane.Height = 19
        Me.cboShiyouNensu.ListHeaderPane.Visible = False
        Me.cboShiyouNensu.Location = New System.Drawing.Point(184, 2)
        Me.cboShiyouNensu.MaxDropDownItems = 10
        Me.cboShiyouNensu.Name = "cboShiyouNensu"
        Me.cboShiyouNensu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboShiyouNensu.Size = New System.Drawing.Size(36, 19)
        Me.cboShiyouNensu.TabIndex = 6
        Me.cboShiyouNensu.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'lblSetup1
        '
        Me.lblSetup1.BackColor = System.Drawing.Color.White
        Me.lblSetup1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetup1.Location = New System.Drawing.Point(140, 1)
        Me.lblSetup1.Name = "lblSetup1"
        Me.lblSetup1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSetup1.Size = New System.Drawing.Size(38, 20)
        Me.lblSetup1.TabIndex = 5
        Me.lblSetup1.Text = "過去"
        Me.lblSetup1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSetup3
        '
        Me.lblSetup3.BackColor = System.Drawing.Color.White
        Me.lblSetup3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetup3.Location = New System.Drawing.Point(343, 1)
        Me.lblSetup3.Name = "lblSetup3"
        Me.lblSetup3.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSetup3.Size = New System.Drawing.Size(51, 20)
        Me.lblSetup3.TabIndex = 9
        Me.lblSetup3.Text = "を使用"
        Me.lblSetup3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSetup2
        '
        Me.lblSetup2.BackColor = System.Drawing.Color.White
        Me.lblSetup2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetup2.Location = New System.Drawing.Point(224, 1)
        Me.lblSetup2.Name = "lblSetup2"
        Me.lblSetup2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSetup2.Size = New System.Drawing.Size(38, 20)
        Me.lblSetup2.TabIndex = 7
        Me.lblSetup2.Text = "年"
        Me.lblSetup2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblSetup
        '
        Me.tlblSetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblSetup.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSetup.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSetup.Location = New System.Drawing.Point(0, 0)
        Me.tlblSetup.Name = "tlblSetup"
        Me.tlblSetup.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSetup.Size = New System.Drawing.Size(136, 23)
        Me.tlblSetup.TabIndex = 4
        Me.tlblSetup.Text = "設定"
        Me.tlblSetup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(883, 14)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 25)
        Me.btnSave.TabIndex = 62
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Location = New System.Drawing.Point(8, 9)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 0
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(498, 30)
        Me.lblOperation.TabIndex = 1
        Me.lblOperation.Text = "個別シミュレーション ＞ 財務強化対策 ＞ 保険加入シミュレーション"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabMain
        '
        Me.tabMain.Appearance = GrapeCity.Win.Containers.TabAppearance.Button
        Me.tabMain.BackColor = System.Drawing.Color.White
        Me.tabMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.tabMain.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabMain.HotTrack = True
        Me.tabMain.HotTrackEffect = GrapeCity.Win.Containers.HotTrackEffect.Color
        Me.tabMain.Location = New System.Drawing.Point(0, 64)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Size = New System.Drawing.Size(991, 523)
        Me.tabMain.TabIndentation = 550
        Me.tabMain.TabIndex = mcintKaiyakunen_Maximum
        Me.tabMain.TabPages.Add(Me.GcTabPage1)
        Me.tabMain.TabPages.Add(Me.GcTabPage2)
        Me.tabMain.TabPages.Add(Me.GcTabPage3)
        Me.tabMain.TabSpace = 3
        '
        'GcTabPage1
        '
        Me.GcTabPage1.BackColor = System.Drawing.Color.White
        Me.GcTabPage1.Controls.Add(Me.grdRieki)
        Me.GcTabPage1.Location = New System.Drawing.Point(4, 23)
        Me.GcTabPage1.Name = "GcTabPage1"
        Me.GcTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage1.Size = New System.Drawing.Size(983, 496)
        Me.GcTabPage1.TabIndex = 0
        Me.GcTabPage1.Text = "利益の推移"
        '
        'grdRieki
        '
        Me.grdRieki.ColumnInfo = resources.GetString("grdRieki.ColumnInfo")
        Me.grdRieki.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdRieki.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdRieki.Location = New System.Drawing.Point(3, 8)
        Me.grdRieki.Name = "grdRieki"
        Me.grdRieki.Rows.Count = 14
        Me.grdRieki.Rows.DefaultSize = 18
        Me.grdRieki.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdRieki.Size = New System.Drawing.Size(958, 256)
        Me.grdRieki.TabIndex = 12
        '
        'GcTabPage2
        '
        Me.GcTabPage2.BackColor = System.Drawing.Color.White
        Me.GcTabPage2.Controls.Add(Me.lblPer10)
        Me.GcTabPage2.Controls.Add(Me.lblPer9)
        Me.GcTabPage2.Controls.Add(Me.lblPer8)
        Me.GcTabPage2.Controls.Add(Me.lblPer7)
        Me.GcTabPage2.Controls.Add(Me.lblPer6)
        Me.GcTabPage2.Controls.Add(Me.lblPer5)
        Me.GcTabPage2.Controls.Add(Me.lblPer4)
        Me.GcTabPage2.Controls.Add(Me.lblPer3)
        Me.GcTabPage2.Controls.Add(Me.lblPer2)
        Me.GcTabPage2.Controls.Add(Me.lblPer1)
        Me.GcTabPage2.Controls.Add(Me.grdResSimulation)
        Me.GcTabPage2.Controls.Add(Me.tlblHenreiType)
        Me.GcTabPage2.Controls.Add(Me.cboHenreiType)
        Me.GcTabPage2.Controls.Add(Me.cmdInitHenreiRitu)
        Me.GcTabPage2.Controls.Add(Me.grdHenreiRitu)
        Me.GcTabPage2.Controls.Add(Me.grdRiekiTaxSagaku)
        Me.GcTabPage2.Controls.Add(Me.grdHenreiKingaku)
        Me.GcTabPage2.Controls.Add(Me.numHenreiRitu)
        Me.GcTabPage2.Controls.Add(Me.pnlKaiyakunen)
        Me.GcTabPage2.Controls.Add(Me.pnlNenHokenryou)
        Me.GcTabPage2.Controls.Add(Me.pnlSonkinritu)
        Me.GcTabPage2.Controls.Add(Me.pnlHokenryou)
        Me.GcTabPage2.Controls.Add(Me.pnlSvTax)
        Me.GcTabPage2.Controls.Add(Me.pnlCv)
        Me.GcTabPage2.Controls.Add(Me.pnlHokenRuikei)
        Me.GcTabPage2.Location = New System.Drawing.Point(4, 23)
        Me.GcTabPage2.Name = "GcTabPage2"
        Me.GcTabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage2.Size = New System.Drawing.Size(983, 496)
        Me.GcTabPage2.TabIndex = 3
        Me.GcTabPage2.Text = "シミュレーションの推移"
        '
        'lblPer10
        '
        Me.lblPer10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer10.Location = New System.Drawing.Point(946, 61)
        Me.lblPer10.Name = "lblPer10"
        Me.lblPer10.Size = New System.Drawing.Size(10, 14)
        Me.lblPer10.TabIndex = 98
        Me.lblPer10.Text = "%"
        Me.lblPer10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer9
        '
        Me.lblPer9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer9.Location = New System.Drawing.Point(863, 61)
        Me.lblPer9.Name = "lblPer9"
        Me.lblPer9.Size = New System.Drawing.Size(10, 14)
        Me.lblPer9.TabIndex = 97
        Me.lblPer9.Text = "%"
        Me.lblPer9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer8
        '
        Me.lblPer8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer8.Location = New System.Drawing.Point(781, 61)
        Me.lblPer8.Name = "lblPer8"
        Me.lblPer8.Size = New System.Drawing.Size(10, 14)
        Me.lblPer8.TabIndex = 96
        Me.lblPer8.Text = "%"
        Me.lblPer8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer7
        '
        Me.lblPer7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer7.Location = New System.Drawing.Point(699, 61)
        Me.lblPer7.Name = "lblPer7"
        Me.lblPer7.Size = New System.Drawing.Size(10, 14)
        Me.lblPer7.TabIndex = 95
        Me.lblPer7.Text = "%"
        Me.lblPer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer6
        '
        Me.lblPer6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer6.Location = New System.Drawing.Point(617, 61)
        Me.lblPer6.Name = "lblPer6"
        Me.lblPer6.Size = New System.Drawing.Size(10, 14)
        Me.lblPer6.TabIndex = 94
        Me.lblPer6.Text = "%"
        Me.lblPer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer5
        '
        Me.lblPer5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer5.Location = New System.Drawing.Point(535, 61)
        Me.lblPer5.Name = "lblPer5"
        Me.lblPer5.Size = New System.Drawing.Size(10, 14)
        Me.lblPer5.TabIndex = 93
        Me.lblPer5.Text = "%"
        Me.lblPer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer4
        '
        Me.lblPer4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer4.Location = New System.Drawing.Point(453, 61)
        Me.lblPer4.Name = "lblPer4"
        Me.lblPer4.Size = New System.Drawing.Size(10, 14)
        Me.lblPer4.TabIndex = 92
        Me.lblPer4.Text = "%"
        Me.lblPer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer3
        '
        Me.lblPer3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer3.Location = New System.Drawing.Point(371, 61)
        Me.lblPer3.Name = "lblPer3"
        Me.lblPer3.Size = New System.Drawing.Size(10, 14)
        Me.lblPer3.TabIndex = 91
        Me.lblPer3.Text = "%"
        Me.lblPer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer2
        '
        Me.lblPer2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer2.Location = New System.Drawing.Point(289, 61)
        Me.lblPer2.Name = "lblPer2"
        Me.lblPer2.Size = New System.Drawing.Size(10, 14)
        Me.lblPer2.TabIndex = 90
        Me.lblPer2.Text = "%"
        Me.lblPer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPer1
        '
        Me.lblPer1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPer1.Location = New System.Drawing.Point(207, 61)
        Me.lblPer1.Name = "lblPer1"
        Me.lblPer1.Size = New System.Drawing.Size(10, 14)
        Me.lblPer1.TabIndex = 0
        Me.lblPer1.Text = "%"
        Me.lblPer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdResSimulation
        '
        Me.grdResSimulation.ColumnInfo = resources.GetString("grdResSimulation.ColumnInfo")
        Me.grdResSimulation.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdResSimulation.Location = New System.Drawing.Point(3, 87)
        Me.grdResSimulation.Name = "grdResSimulation"
        Me.grdResSimulation.Rows.Count = 16
        Me.grdResSimulation.Rows.DefaultSize = 18
        Me.grdResSimulation.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdResSimulation.Size = New System.Drawing.Size(958, 292)
        Me.grdResSimulation.TabIndex = 30
        '
        'tlblHenreiType
        '
        Me.tlblHenreiType.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblHenreiType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblHenreiType.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHenreiType.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblHenreiType.Location = New System.Drawing.Point(19, 41)
        Me.tlblHenreiType.Name = "tlblHenreiType"
        Me.tlblHenreiType.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblHenreiType.Size = New System.Drawing.Size(70, 20)
        Me.tlblHenreiType.TabIndex = 26
        Me.tlblHenreiType.Text = "返戻率"
        Me.tlblHenreiType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboHenreiType
        '
        CType(Me.cboHenreiType.DropDown, GrapeCity.Win.Editors.DropDown).AllowResize = False
        Me.cboHenreiType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHenreiType.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHenreiType.ListHeaderPane.Height = 19
        Me.cboHenreiType.ListHeaderPane.Visible = False
        Me.cboHenreiType.Location = New System.Drawing.Point(19, 60)
        Me.cboHenreiType.MaxDropDownItems = 10
        Me.cboHenreiType.Name = "cboHenreiType"
        Me.cboHenreiType.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.cboHenreiType.Size = New System.Drawing.Size(70, 19)
        Me.cboHenreiType.TabIndex = 27
        Me.cboHenreiType.UseCompatibleDrawing = True
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'cmdInitHenreiRitu
        '
        Me.cmdInitHenreiRitu.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdInitHenreiRitu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdInitHenreiRitu.FlatStyle = GrapeCity.Win.Common.FlatStyleEx.Standard
        Me.cmdInitHenreiRitu.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdInitHenreiRitu.Location = New System.Drawing.Point(103, 39)
        Me.cmdInitHenreiRitu.Name = "cmdInitHenreiRitu"
        Me.cmdInitHenreiRitu.Size = New System.Drawing.Size(21, 42)
        Me.cmdInitHenreiRitu.TabIndex = 28
        Me.cmdInitHenreiRitu.TabStop = False
        Me.cmdInitHenreiRitu.Text = "初期化"
        Me.cmdInitHenreiRitu.TextAppearance = New GrapeCity.Win.Buttons.OrientationTextAppearance(GrapeCity.Win.Common.TextEffect.Standard, GrapeCity.Win.Common.TextOrientation.Upward, GrapeCity.Win.Buttons.TextAdjustment.Inside)
        Me.cmdInitHenreiRitu.UseVisualStyleBackColor = False
        '
        'grdHenreiRitu
        '
        Me.grdHenreiRitu.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdHenreiRitu.ColumnInfo = resources.GetString("grdHenreiRitu.ColumnInfo")
        Me.grdHenreiRitu.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdHenreiRitu.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdHenreiRitu.Location = New System.Drawing.Point(136, 40)
        Me.grdHenreiRitu.Name = "grdHenreiRitu"
        Me.grdHenreiRitu.Rows.Count = 2
        Me.grdHenreiRitu.Rows.DefaultSize = 18
        Me.grdHenreiRitu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdHenreiRitu.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdHenreiRitu.Size = New System.Drawing.Size(824, 40)
        Me.grdHenreiRitu.StyleInfo = resources.GetString("grdHenreiRitu.StyleInfo")
        Me.grdHenreiRitu.TabIndex = 29
        '
        'grdRiekiTaxSagaku
        '
        Me.grdRiekiTaxSagaku.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdRiekiTaxSagaku.AllowEditing = False
        Me.grdRiekiTaxSagaku.ColumnInfo = resources.GetString("grdRiekiTaxSagaku.ColumnInfo")
        Me.grdRiekiTaxSagaku.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdRiekiTaxSagaku.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdRiekiTaxSagaku.Location = New System.Drawing.Point(3, 415)
        Me.grdRiekiTaxSagaku.Name = "grdRiekiTaxSagaku"
        Me.grdRiekiTaxSagaku.Rows.Count = 2
        Me.grdRiekiTaxSagaku.Rows.DefaultSize = 18
        Me.grdRiekiTaxSagaku.Rows.Fixed = 0
        Me.grdRiekiTaxSagaku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdRiekiTaxSagaku.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdRiekiTaxSagaku.Size = New System.Drawing.Size(958, 40)
        Me.grdRiekiTaxSagaku.TabIndex = 32
        '
        'grdHenreiKingaku
        '
        Me.grdHenreiKingaku.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdHenreiKingaku.AllowEditing = False
        Me.grdHenreiKingaku.ColumnInfo = resources.GetString("grdHenreiKingaku.ColumnInfo")
        Me.grdHenreiKingaku.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdHenreiKingaku.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdHenreiKingaku.Location = New System.Drawing.Point(3, 386)
        Me.grdHenreiKingaku.Name = "grdHenreiKingaku"
        Me.grdHenreiKingaku.Rows.Count = 1
        Me.grdHenreiKingaku.Rows.DefaultSize = 18
        Me.grdHenreiKingaku.Rows.Fixed = 0
        Me.grdHenreiKingaku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdHenreiKingaku.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdHenreiKingaku.Size = New System.Drawing.Size(958, 22)
        Me.grdHenreiKingaku.TabIndex = 31
        '
        'numHenreiRitu
        '
        Me.numHenreiRitu.Fields.IntegerPart.MinDigits = 1
        Me.numHenreiRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHenreiRitu.HighlightText = True
        Me.numHenreiRitu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numHenreiRitu.Location = New System.Drawing.Point(88, 36)
        Me.numHenreiRitu.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.HighlightAll
        Me.numHenreiRitu.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numHenreiRitu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numHenreiRitu.Name = "numHenreiRitu"
        Me.numHenreiRitu.Padding = New System.Windows.Forms.Padding(1, 1, 15, 1)
        Me.numHenreiRitu.Size = New System.Drawing.Size(17, 18)
        Me.numHenreiRitu.Spin.AllowSpin = False
        Me.numHenreiRitu.TabIndex = 89
        '
        'pnlKaiyakunen
        '
        Me.pnlKaiyakunen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKaiyakunen.Controls.Add(Me.scrKaiyakunen)
        Me.pnlKaiyakunen.Controls.Add(Me.numKaiyakunen)
        Me.pnlKaiyakunen.Controls.Add(Me.lblKaiyakunen)
        Me.pnlKaiyakunen.Controls.Add(Me.tlblKaiyakunen)
        Me.pnlKaiyakunen.Location = New System.Drawing.Point(624, 8)
        Me.pnlKaiyakunen.Name = "pnlKaiyakunen"
        Me.pnlKaiyakunen.Size = New System.Drawing.Size(334, 26)
        Me.pnlKaiyakunen.TabIndex = 21
        Me.pnlKaiyakunen.TabStop = True
        '
        'scrKaiyakunen
        '
        Me.scrKaiyakunen.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.scrKaiyakunen.LargeChange = 1
        Me.scrKaiyakunen.Location = New System.Drawing.Point(184, 1)
        Me.scrKaiyakunen.Maximum = mcintKaiyakunen_Maximum
        Me.scrKaiyakunen.Minimum = 1
        Me.scrKaiyakunen.Name = "scrKaiyakunen"
        Me.scrKaiyakunen.Size = New System.Drawing.Size(137, 20)
        Me.scrKaiyakunen.TabIndex = 25
        Me.scrKaiyakunen.Value = 1
        '
        'numKaiyakunen
        '
        Me.numKaiyakunen.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.numKaiyakunen.Fields.IntegerPart.MinDigits = 1
        Me.numKaiyakunen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKaiyakunen.HighlightText = True
        Me.numKaiyakunen.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numKaiyakunen.Location = New System.Drawing.Point(130, 4)
        Me.numKaiyakunen.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.HighlightAll
        Me.numKaiyakunen.MaxValue = New Decimal(New Integer() {mcintKaiyakunen_Maximum, 0, 0, 0})
        Me.numKaiyakunen.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numKaiyakunen.Name = "numKaiyakunen"
        Me.numKaiyakunen.Size = New System.Drawing.Size(22, 17)
        Me.numKaiyakunen.TabIndex = 23
        Me.numKaiyakunen.TabStop = False
        Me.numKaiyakunen.Value = New Decimal(New Integer() {mcintKaiyakunen_Maximum, 0, 0, 0})
        '
        'lblKaiyakunen
        '
        Me.lblKaiyakunen.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblKaiyakunen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaiyakunen.Location = New System.Drawing.Point(158, 5)
        Me.lblKaiyakunen.Name = "lblKaiyakunen"
        Me.lblKaiyakunen.Size = New System.Drawing.Size(20, 16)
        Me.lblKaiyakunen.TabIndex = 24
        Me.lblKaiyakunen.Text = "年"
        Me.lblKaiyakunen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblKaiyakunen
        '
        Me.tlblKaiyakunen.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblKaiyakunen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKaiyakunen.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblKaiyakunen.Location = New System.Drawing.Point(0, 0)
        Me.tlblKaiyakunen.Name = "tlblKaiyakunen"
        Me.tlblKaiyakunen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblKaiyakunen.Size = New System.Drawing.Size(120, 24)
        Me.tlblKaiyakunen.TabIndex = 22
        Me.tlblKaiyakunen.Text = "解約年度"
        Me.tlblKaiyakunen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlNenHokenryou
        '
        Me.pnlNenHokenryou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNenHokenryou.Controls.Add(Me.lblNenHokenryouTani)
        Me.pnlNenHokenryou.Controls.Add(Me.numNenHokenryou)
        Me.pnlNenHokenryou.Controls.Add(Me.tlblNenHokenryou)
        Me.pnlNenHokenryou.Location = New System.Drawing.Point(344, 8)
        Me.pnlNenHokenryou.Name = "pnlNenHokenryou"
        Me.pnlNenHokenryou.Size = New System.Drawing.Size(281, 26)
        Me.pnlNenHokenryou.TabIndex = 18
        Me.pnlNenHokenryou.TabStop = True
        '
        'lblNenHokenryouTani
        '
        Me.lblNenHokenryouTani.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblNenHokenryouTani.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNenHokenryouTani.Location = New System.Drawing.Point(227, 4)
        Me.lblNenHokenryouTani.Name = "lblNenHokenryouTani"
        Me.lblNenHokenryouTani.Size = New System.Drawing.Size(43, 16)
        Me.lblNenHokenryouTani.TabIndex = 25
        Me.lblNenHokenryouTani.Text = "百万円"
        Me.lblNenHokenryouTani.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numNenHokenryou
        '
        NumberSignDisplayField1.Text = "-"
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numNenHokenryou.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1})
        Me.numNenHokenryou.Fields.DecimalPart.MaxDigits = 0
        Me.numNenHokenryou.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numNenHokenryou.Fields.IntegerPart.MaxDigits = 12
        Me.numNenHokenryou.Fields.IntegerPart.MinDigits = 1
        Me.numNenHokenryou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numNenHokenryou.HighlightText = True
        Me.numNenHokenryou.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numNenHokenryou.Location = New System.Drawing.Point(130, 3)
        Me.numNenHokenryou.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.HighlightAll
        Me.numNenHokenryou.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numNenHokenryou.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numNenHokenryou.Name = "numNenHokenryou"
        Me.numNenHokenryou.Size = New System.Drawing.Size(90, 17)
        Me.numNenHokenryou.Spin.AllowSpin = False
        Me.numNenHokenryou.TabIndex = 20
        Me.numNenHokenryou.Value = New Decimal(New Integer() {999999999, 0, 0, 0})
        '
        'tlblNenHokenryou
        '
        Me.tlblNenHokenryou.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblNenHokenryou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblNenHokenryou.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblNenHokenryou.Location = New System.Drawing.Point(0, 0)
        Me.tlblNenHokenryou.Name = "tlblNenHokenryou"
        Me.tlblNenHokenryou.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblNenHokenryou.Size = New System.Drawing.Size(120, 24)
        Me.tlblNenHokenryou.TabIndex = 19
        Me.tlblNenHokenryou.Text = "年間保険料"
        Me.tlblNenHokenryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSonkinritu
        '
        Me.pnlSonkinritu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSonkinritu.Controls.Add(Me.scrSonkinRitu)
        Me.pnlSonkinritu.Controls.Add(Me.numSonkinRitu)
        Me.pnlSonkinritu.Controls.Add(Me.lblPercent1)
        Me.pnlSonkinritu.Controls.Add(Me.tlblSonkinRitu)
        Me.pnlSonkinritu.Location = New System.Drawing.Point(3, 8)
        Me.pnlSonkinritu.Name = "pnlSonkinritu"
        Me.pnlSonkinritu.Size = New System.Drawing.Size(342, 26)
        Me.pnlSonkinritu.TabIndex = 13
        Me.pnlSonkinritu.TabStop = True
        '
        'scrSonkinRitu
        '
        Me.scrSonkinRitu.LargeChange = 5
        Me.scrSonkinRitu.Location = New System.Drawing.Point(191, 1)
        Me.scrSonkinRitu.Name = "scrSonkinRitu"
        Me.scrSonkinRitu.Size = New System.Drawing.Size(137, 20)
        Me.scrSonkinRitu.SmallChange = 5
        Me.scrSonkinRitu.TabIndex = 17
        Me.scrSonkinRitu.TabStop = True
        '
        'numSonkinRitu
        '
        Me.numSonkinRitu.Fields.IntegerPart.MinDigits = 1
        Me.numSonkinRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSonkinRitu.HighlightText = True
        Me.numSonkinRitu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numSonkinRitu.Location = New System.Drawing.Point(130, 3)
        Me.numSonkinRitu.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.HighlightAll
        Me.numSonkinRitu.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numSonkinRitu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numSonkinRitu.Name = "numSonkinRitu"
        Me.numSonkinRitu.Size = New System.Drawing.Size(27, 17)
        Me.numSonkinRitu.TabIndex = 15
        Me.numSonkinRitu.TabStop = False
        Me.numSonkinRitu.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblPercent1
        '
        Me.lblPercent1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPercent1.Location = New System.Drawing.Point(161, 4)
        Me.lblPercent1.Name = "lblPercent1"
        Me.lblPercent1.Size = New System.Drawing.Size(20, 16)
        Me.lblPercent1.TabIndex = 16
        Me.lblPercent1.Text = "％"
        Me.lblPercent1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblSonkinRitu
        '
        Me.tlblSonkinRitu.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblSonkinRitu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSonkinRitu.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSonkinRitu.Location = New System.Drawing.Point(0, 0)
        Me.tlblSonkinRitu.Name = "tlblSonkinRitu"
        Me.tlblSonkinRitu.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSonkinRitu.Size = New System.Drawing.Size(120, 24)
        Me.tlblSonkinRitu.TabIndex = 14
        Me.tlblSonkinRitu.Text = "損金率"
        Me.tlblSonkinRitu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHokenryou
        '
        Me.pnlHokenryou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHokenryou.Controls.Add(Me.numFutanHokenRitu)
        Me.pnlHokenryou.Controls.Add(Me.numFutanHokenGaku)
        Me.pnlHokenryou.Controls.Add(Me.lblPercent2)
        Me.pnlHokenryou.Controls.Add(Me.tlblHokenryou)
        Me.pnlHokenryou.Location = New System.Drawing.Point(653, 463)
        Me.pnlHokenryou.Name = "pnlHokenryou"
        Me.pnlHokenryou.Size = New System.Drawing.Size(279, 25)
        Me.pnlHokenryou.TabIndex = 42
        Me.pnlHokenryou.TabStop = True
        '
        'numFutanHokenRitu
        '
        NumberSignDisplayField2.Text = "-"
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {0}
        Me.numFutanHokenRitu.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField2, NumberIntegerPartDisplayField2})
        Me.numFutanHokenRitu.Fields.IntegerPart.MinDigits = 1
        Me.numFutanHokenRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFutanHokenRitu.HighlightText = True
        Me.numFutanHokenRitu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numFutanHokenRitu.Location = New System.Drawing.Point(212, 3)
        Me.numFutanHokenRitu.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numFutanHokenRitu.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFutanHokenRitu.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFutanHokenRitu.Name = "numFutanHokenRitu"
        Me.numFutanHokenRitu.Size = New System.Drawing.Size(37, 17)
        Me.numFutanHokenRitu.TabIndex = 45
        Me.numFutanHokenRitu.Value = New Decimal(New Integer() {999, 0, 0, -2147483648})
        '
        'numFutanHokenGaku
        '
        NumberSignDisplayField3.Text = "-"
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFutanHokenGaku.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField3, NumberIntegerPartDisplayField3})
        Me.numFutanHokenGaku.Fields.DecimalPart.MaxDigits = 0
        Me.numFutanHokenGaku.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFutanHokenGaku.Fields.IntegerPart.MaxDigits = 12
        Me.numFutanHokenGaku.Fields.IntegerPart.MinDigits = 1
        Me.numFutanHokenGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFutanHokenGaku.HighlightText = True
        Me.numFutanHokenGaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numFutanHokenGaku.Location = New System.Drawing.Point(117, 3)
        Me.numFutanHokenGaku.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numFutanHokenGaku.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numFutanHokenGaku.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numFutanHokenGaku.Name = "numFutanHokenGaku"
        Me.numFutanHokenGaku.Size = New System.Drawing.Size(91, 17)
        Me.numFutanHokenGaku.TabIndex = 44
        Me.numFutanHokenGaku.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'lblPercent2
        '
        Me.lblPercent2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPercent2.Location = New System.Drawing.Point(254, 6)
        Me.lblPercent2.Name = "lblPercent2"
        Me.lblPercent2.Size = New System.Drawing.Size(20, 13)
        Me.lblPercent2.TabIndex = 46
        Me.lblPercent2.Text = "％"
        '
        'tlblHokenryou
        '
        Me.tlblHokenryou.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblHokenryou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHokenryou.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblHokenryou.Location = New System.Drawing.Point(0, 0)
        Me.tlblHokenryou.Name = "tlblHokenryou"
        Me.tlblHokenryou.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblHokenryou.Size = New System.Drawing.Size(109, 23)
        Me.tlblHokenryou.TabIndex = 43
        Me.tlblHokenryou.Text = "実質負担保険料"
        Me.tlblHokenryou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSvTax
        '
        Me.pnlSvTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSvTax.Controls.Add(Me.numSetuzeiGaku)
        Me.pnlSvTax.Controls.Add(Me.tlblSvTax)
        Me.pnlSvTax.Location = New System.Drawing.Point(436, 463)
        Me.pnlSvTax.Name = "pnlSvTax"
        Me.pnlSvTax.Size = New System.Drawing.Size(218, 25)
        Me.pnlSvTax.TabIndex = 39
        Me.pnlSvTax.TabStop = True
        '
        'numSetuzeiGaku
        '
        NumberSignDisplayField4.Text = "-"
        NumberIntegerPartDisplayField4.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSetuzeiGaku.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField4, NumberIntegerPartDisplayField4})
        Me.numSetuzeiGaku.Fields.DecimalPart.MaxDigits = 0
        Me.numSetuzeiGaku.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSetuzeiGaku.Fields.IntegerPart.MaxDigits = 12
        Me.numSetuzeiGaku.Fields.IntegerPart.MinDigits = 1
        Me.numSetuzeiGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSetuzeiGaku.HighlightText = True
        Me.numSetuzeiGaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numSetuzeiGaku.Location = New System.Drawing.Point(117, 3)
        Me.numSetuzeiGaku.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numSetuzeiGaku.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numSetuzeiGaku.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numSetuzeiGaku.Name = "numSetuzeiGaku"
        Me.numSetuzeiGaku.Size = New System.Drawing.Size(91, 17)
        Me.numSetuzeiGaku.TabIndex = 41
        Me.numSetuzeiGaku.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'tlblSvTax
        '
        Me.tlblSvTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblSvTax.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSvTax.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSvTax.Location = New System.Drawing.Point(0, 0)
        Me.tlblSvTax.Name = "tlblSvTax"
        Me.tlblSvTax.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSvTax.Size = New System.Drawing.Size(109, 23)
        Me.tlblSvTax.TabIndex = 40
        Me.tlblSvTax.Text = "税負担の軽減"
        Me.tlblSvTax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCv
        '
        Me.pnlCv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCv.Controls.Add(Me.numHenreiGaku)
        Me.pnlCv.Controls.Add(Me.tlblCv)
        Me.pnlCv.Location = New System.Drawing.Point(219, 463)
        Me.pnlCv.Name = "pnlCv"
        Me.pnlCv.Size = New System.Drawing.Size(218, 25)
        Me.pnlCv.TabIndex = 36
        Me.pnlCv.TabStop = True
        '
        'numHenreiGaku
        '
        NumberSignDisplayField5.Text = "-"
        NumberIntegerPartDisplayField5.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHenreiGaku.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField5, NumberIntegerPartDisplayField5})
        Me.numHenreiGaku.Fields.DecimalPart.MaxDigits = 0
        Me.numHenreiGaku.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHenreiGaku.Fields.IntegerPart.MaxDigits = 12
        Me.numHenreiGaku.Fields.IntegerPart.MinDigits = 1
        Me.numHenreiGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHenreiGaku.HighlightText = True
        Me.numHenreiGaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numHenreiGaku.Location = New System.Drawing.Point(118, 3)
        Me.numHenreiGaku.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numHenreiGaku.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numHenreiGaku.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numHenreiGaku.Name = "numHenreiGaku"
        Me.numHenreiGaku.Size = New System.Drawing.Size(91, 17)
        Me.numHenreiGaku.TabIndex = 38
        Me.numHenreiGaku.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'tlblCv
        '
        Me.tlblCv.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblCv.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblCv.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblCv.Location = New System.Drawing.Point(0, 0)
        Me.tlblCv.Name = "tlblCv"
        Me.tlblCv.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblCv.Size = New System.Drawing.Size(109, 23)
        Me.tlblCv.TabIndex = 37
        Me.tlblCv.Text = "解約返戻金"
        Me.tlblCv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHokenRuikei
        '
        Me.pnlHokenRuikei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHokenRuikei.Controls.Add(Me.numHokenRuikei)
        Me.pnlHokenRuikei.Controls.Add(Me.tlblHokenRuikei)
        Me.pnlHokenRuikei.Location = New System.Drawing.Point(3, 463)
        Me.pnlHokenRuikei.Name = "pnlHokenRuikei"
        Me.pnlHokenRuikei.Size = New System.Drawing.Size(218, 25)
        Me.pnlHokenRuikei.TabIndex = 33
        Me.pnlHokenRuikei.TabStop = True
        '
        'numHokenRuikei
        '
        NumberSignDisplayField6.Text = "-"
        NumberIntegerPartDisplayField6.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHokenRuikei.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField6, NumberIntegerPartDisplayField6})
        Me.numHokenRuikei.Fields.DecimalPart.MaxDigits = 0
        Me.numHokenRuikei.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHokenRuikei.Fields.IntegerPart.MaxDigits = 12
        Me.numHokenRuikei.Fields.IntegerPart.MinDigits = 1
        Me.numHokenRuikei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHokenRuikei.HighlightText = True
        Me.numHokenRuikei.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numHokenRuikei.Location = New System.Drawing.Point(117, 3)
        Me.numHokenRuikei.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numHokenRuikei.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numHokenRuikei.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numHokenRuikei.Name = "numHokenRuikei"
        Me.numHokenRuikei.Size = New System.Drawing.Size(91, 17)
        Me.numHokenRuikei.TabIndex = 35
        Me.numHokenRuikei.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'tlblHokenRuikei
        '
        Me.tlblHokenRuikei.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblHokenRuikei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHokenRuikei.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblHokenRuikei.Location = New System.Drawing.Point(0, 0)
        Me.tlblHokenRuikei.Name = "tlblHokenRuikei"
        Me.tlblHokenRuikei.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblHokenRuikei.Size = New System.Drawing.Size(109, 23)
        Me.tlblHokenRuikei.TabIndex = 34
        Me.tlblHokenRuikei.Text = "保険料累計"
        Me.tlblHokenRuikei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GcTabPage3
        '
        Me.GcTabPage3.BackColor = System.Drawing.Color.White
        Me.GcTabPage3.Controls.Add(Me.pnlHokenryouS)
        Me.GcTabPage3.Controls.Add(Me.pnlCvS)
        Me.GcTabPage3.Controls.Add(Me.pnlHokenRuikeiS)
        Me.GcTabPage3.Controls.Add(Me.pnlSvTaxS)
        Me.GcTabPage3.Controls.Add(Me.grdSonsitu)
        Me.GcTabPage3.Location = New System.Drawing.Point(4, 23)
        Me.GcTabPage3.Name = "GcTabPage3"
        Me.GcTabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage3.Size = New System.Drawing.Size(983, 496)
        Me.GcTabPage3.TabIndex = 2
        Me.GcTabPage3.Text = "解約時に損失等が発生した場合"
        '
        'pnlHokenryouS
        '
        Me.pnlHokenryouS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHokenryouS.Controls.Add(Me.numFutanHokenRituKai)
        Me.pnlHokenryouS.Controls.Add(Me.numFutanHokenGakuKai)
        Me.pnlHokenryouS.Controls.Add(Me.lblPercent3)
        Me.pnlHokenryouS.Controls.Add(Me.tlblHokenryouS)
        Me.pnlHokenryouS.Location = New System.Drawing.Point(654, 146)
        Me.pnlHokenryouS.Name = "pnlHokenryouS"
        Me.pnlHokenryouS.Size = New System.Drawing.Size(279, 25)
        Me.pnlHokenryouS.TabIndex = 57
        Me.pnlHokenryouS.TabStop = True
        '
        'numFutanHokenRituKai
        '
        NumberSignDisplayField7.Text = "-"
        NumberIntegerPartDisplayField7.GroupSizes = New Integer() {0}
        Me.numFutanHokenRituKai.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField7, NumberIntegerPartDisplayField7})
        Me.numFutanHokenRituKai.Fields.IntegerPart.MinDigits = 1
        Me.numFutanHokenRituKai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFutanHokenRituKai.HighlightText = True
        Me.numFutanHokenRituKai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numFutanHokenRituKai.Location = New System.Drawing.Point(212, 3)
        Me.numFutanHokenRituKai.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numFutanHokenRituKai.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numFutanHokenRituKai.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numFutanHokenRituKai.Name = "numFutanHokenRituKai"
        Me.numFutanHokenRituKai.Size = New System.Drawing.Size(37, 17)
        Me.numFutanHokenRituKai.TabIndex = 60
        Me.numFutanHokenRituKai.Value = New Decimal(New Integer() {999, 0, 0, -2147483648})
        '
        'numFutanHokenGakuKai
        '
        NumberSignDisplayField8.Text = "-"
        NumberIntegerPartDisplayField8.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFutanHokenGakuKai.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField8, NumberIntegerPartDisplayField8})
        Me.numFutanHokenGakuKai.Fields.DecimalPart.MaxDigits = 0
        Me.numFutanHokenGakuKai.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFutanHokenGakuKai.Fields.IntegerPart.MaxDigits = 12
        Me.numFutanHokenGakuKai.Fields.IntegerPart.MinDigits = 1
        Me.numFutanHokenGakuKai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFutanHokenGakuKai.HighlightText = True
        Me.numFutanHokenGakuKai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numFutanHokenGakuKai.Location = New System.Drawing.Point(117, 3)
        Me.numFutanHokenGakuKai.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numFutanHokenGakuKai.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numFutanHokenGakuKai.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numFutanHokenGakuKai.Name = "numFutanHokenGakuKai"
        Me.numFutanHokenGakuKai.Size = New System.Drawing.Size(91, 17)
        Me.numFutanHokenGakuKai.TabIndex = 59
        Me.numFutanHokenGakuKai.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'lblPercent3
        '
        Me.lblPercent3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPercent3.Location = New System.Drawing.Point(254, 6)
        Me.lblPercent3.Name = "lblPercent3"
        Me.lblPercent3.Size = New System.Drawing.Size(20, 13)
        Me.lblPercent3.TabIndex = 61
        Me.lblPercent3.Text = "％"
        '
        'tlblHokenryouS
        '
        Me.tlblHokenryouS.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblHokenryouS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHokenryouS.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblHokenryouS.Location = New System.Drawing.Point(0, 0)
        Me.tlblHokenryouS.Name = "tlblHokenryouS"
        Me.tlblHokenryouS.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblHokenryouS.Size = New System.Drawing.Size(109, 23)
        Me.tlblHokenryouS.TabIndex = 58
        Me.tlblHokenryouS.Text = "実質負担保険料"
        Me.tlblHokenryouS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCvS
        '
        Me.pnlCvS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCvS.Controls.Add(Me.numHenreiGakuKai)
        Me.pnlCvS.Controls.Add(Me.tlblCvS)
        Me.pnlCvS.Location = New System.Drawing.Point(220, 146)
        Me.pnlCvS.Name = "pnlCvS"
        Me.pnlCvS.Size = New System.Drawing.Size(218, 25)
        Me.pnlCvS.TabIndex = 51
        Me.pnlCvS.TabStop = True
        '
        'numHenreiGakuKai
        '
        NumberSignDisplayField9.Text = "-"
        NumberIntegerPartDisplayField9.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHenreiGakuKai.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField9, NumberIntegerPartDisplayField9})
        Me.numHenreiGakuKai.Fields.DecimalPart.MaxDigits = 0
        Me.numHenreiGakuKai.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHenreiGakuKai.Fields.IntegerPart.MaxDigits = 12
        Me.numHenreiGakuKai.Fields.IntegerPart.MinDigits = 1
        Me.numHenreiGakuKai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHenreiGakuKai.HighlightText = True
        Me.numHenreiGakuKai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numHenreiGakuKai.Location = New System.Drawing.Point(118, 3)
        Me.numHenreiGakuKai.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numHenreiGakuKai.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numHenreiGakuKai.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numHenreiGakuKai.Name = "numHenreiGakuKai"
        Me.numHenreiGakuKai.Size = New System.Drawing.Size(91, 17)
        Me.numHenreiGakuKai.TabIndex = 53
        Me.numHenreiGakuKai.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'tlblCvS
        '
        Me.tlblCvS.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblCvS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblCvS.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblCvS.Location = New System.Drawing.Point(0, 0)
        Me.tlblCvS.Name = "tlblCvS"
        Me.tlblCvS.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblCvS.Size = New System.Drawing.Size(109, 23)
        Me.tlblCvS.TabIndex = 52
        Me.tlblCvS.Text = "解約返戻金"
        Me.tlblCvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHokenRuikeiS
        '
        Me.pnlHokenRuikeiS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHokenRuikeiS.Controls.Add(Me.numHokenRuikeiKai)
        Me.pnlHokenRuikeiS.Controls.Add(Me.tlblHokenRuikeiS)
        Me.pnlHokenRuikeiS.Location = New System.Drawing.Point(3, 146)
        Me.pnlHokenRuikeiS.Name = "pnlHokenRuikeiS"
        Me.pnlHokenRuikeiS.Size = New System.Drawing.Size(218, 25)
        Me.pnlHokenRuikeiS.TabIndex = 48
        Me.pnlHokenRuikeiS.TabStop = True
        '
        'numHokenRuikeiKai
        '
        NumberSignDisplayField10.Text = "-"
        NumberIntegerPartDisplayField10.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHokenRuikeiKai.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField10, NumberIntegerPartDisplayField10})
        Me.numHokenRuikeiKai.Fields.DecimalPart.MaxDigits = 0
        Me.numHokenRuikeiKai.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHokenRuikeiKai.Fields.IntegerPart.MaxDigits = 12
        Me.numHokenRuikeiKai.Fields.IntegerPart.MinDigits = 1
        Me.numHokenRuikeiKai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHokenRuikeiKai.HighlightText = True
        Me.numHokenRuikeiKai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numHokenRuikeiKai.Location = New System.Drawing.Point(117, 3)
        Me.numHokenRuikeiKai.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numHokenRuikeiKai.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numHokenRuikeiKai.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numHokenRuikeiKai.Name = "numHokenRuikeiKai"
        Me.numHokenRuikeiKai.Size = New System.Drawing.Size(91, 17)
        Me.numHokenRuikeiKai.TabIndex = 50
        Me.numHokenRuikeiKai.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'tlblHokenRuikeiS
        '
        Me.tlblHokenRuikeiS.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblHokenRuikeiS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblHokenRuikeiS.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblHokenRuikeiS.Location = New System.Drawing.Point(0, 0)
        Me.tlblHokenRuikeiS.Name = "tlblHokenRuikeiS"
        Me.tlblHokenRuikeiS.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblHokenRuikeiS.Size = New System.Drawing.Size(109, 23)
        Me.tlblHokenRuikeiS.TabIndex = 49
        Me.tlblHokenRuikeiS.Text = "保険料累計"
        Me.tlblHokenRuikeiS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSvTaxS
        '
        Me.pnlSvTaxS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSvTaxS.Controls.Add(Me.numSetuzeiGakuKai)
        Me.pnlSvTaxS.Controls.Add(Me.tlblSvTaxS)
        Me.pnlSvTaxS.Location = New System.Drawing.Point(437, 146)
        Me.pnlSvTaxS.Name = "pnlSvTaxS"
        Me.pnlSvTaxS.Size = New System.Drawing.Size(218, 25)
        Me.pnlSvTaxS.TabIndex = 54
        Me.pnlSvTaxS.TabStop = True
        '
        'numSetuzeiGakuKai
        '
        NumberSignDisplayField11.Text = "-"
        NumberIntegerPartDisplayField11.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSetuzeiGakuKai.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField11, NumberIntegerPartDisplayField11})
        Me.numSetuzeiGakuKai.Fields.DecimalPart.MaxDigits = 0
        Me.numSetuzeiGakuKai.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSetuzeiGakuKai.Fields.IntegerPart.MaxDigits = 12
        Me.numSetuzeiGakuKai.Fields.IntegerPart.MinDigits = 1
        Me.numSetuzeiGakuKai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSetuzeiGakuKai.HighlightText = True
        Me.numSetuzeiGakuKai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numSetuzeiGakuKai.Location = New System.Drawing.Point(117, 3)
        Me.numSetuzeiGakuKai.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Typical
        Me.numSetuzeiGakuKai.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numSetuzeiGakuKai.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.numSetuzeiGakuKai.Name = "numSetuzeiGakuKai"
        Me.numSetuzeiGakuKai.Size = New System.Drawing.Size(91, 17)
        Me.numSetuzeiGakuKai.TabIndex = 56
        Me.numSetuzeiGakuKai.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'tlblSvTaxS
        '
        Me.tlblSvTaxS.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblSvTaxS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblSvTaxS.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblSvTaxS.Location = New System.Drawing.Point(0, 0)
        Me.tlblSvTaxS.Name = "tlblSvTaxS"
        Me.tlblSvTaxS.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblSvTaxS.Size = New System.Drawing.Size(109, 23)
        Me.tlblSvTaxS.TabIndex = 55
        Me.tlblSvTaxS.Text = "税負担の軽減"
        Me.tlblSvTaxS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grdSonsitu
        '
        Me.grdSonsitu.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdSonsitu.AllowEditing = False
        Me.grdSonsitu.ColumnInfo = resources.GetString("grdSonsitu.ColumnInfo")
        Me.grdSonsitu.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdSonsitu.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdSonsitu.Location = New System.Drawing.Point(3, 8)
        Me.grdSonsitu.Name = "grdSonsitu"
        Me.grdSonsitu.Rows.Count = 7
        Me.grdSonsitu.Rows.DefaultSize = 18
        Me.grdSonsitu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdSonsitu.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdSonsitu.Size = New System.Drawing.Size(958, 130)
        Me.grdSonsitu.TabIndex = 47
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 26)
        Me.MenuStrip1.TabIndex = 164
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
        'frmZaiKyouka02
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.lblKingakuTani)
        Me.Controls.Add(Me.pnlSetup)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblOperationMark)
        Me.Controls.Add(Me.lblOperation)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmZaiKyouka02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlSetup.ResumeLayout(False)
        CType(Me.cboShiyouchi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShiyouNensu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMain.ResumeLayout(False)
        Me.GcTabPage1.ResumeLayout(False)
        CType(Me.grdRieki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcTabPage2.ResumeLayout(False)
        CType(Me.grdResSimulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHenreiType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHenreiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRiekiTaxSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHenreiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHenreiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKaiyakunen.ResumeLayout(False)
        CType(Me.numKaiyakunen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNenHokenryou.ResumeLayout(False)
        CType(Me.numNenHokenryou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSonkinritu.ResumeLayout(False)
        CType(Me.numSonkinRitu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHokenryou.ResumeLayout(False)
        CType(Me.numFutanHokenRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFutanHokenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSvTax.ResumeLayout(False)
        CType(Me.numSetuzeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCv.ResumeLayout(False)
        CType(Me.numHenreiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHokenRuikei.ResumeLayout(False)
        CType(Me.numHokenRuikei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcTabPage3.ResumeLayout(False)
        Me.pnlHokenryouS.ResumeLayout(False)
        CType(Me.numFutanHokenRituKai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFutanHokenGakuKai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCvS.ResumeLayout(False)
        CType(Me.numHenreiGakuKai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHokenRuikeiS.ResumeLayout(False)
        CType(Me.numHokenRuikeiKai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSvTaxS.ResumeLayout(False)
        CType(Me.numSetuzeiGakuKai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSonsitu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
