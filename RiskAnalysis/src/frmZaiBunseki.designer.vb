Partial Class frmZaiBunseki
    Inherits RiskAnalysis.frmBaseForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NumberSignDisplayField1 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBunseki))
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.numEditKingaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMemo = New System.Windows.Forms.Label()
        Me.pnlSetup = New System.Windows.Forms.Panel()
        Me.pnlGyoushuChu = New System.Windows.Forms.Panel()
        Me.cboChuBunrui = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.tlblGyoushuChu = New System.Windows.Forms.Label()
        Me.pnlKibo = New System.Windows.Forms.Panel()
        Me.tlblKibo = New System.Windows.Forms.Label()
        Me.cboKibo = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.pnlGyoushuDai = New System.Windows.Forms.Panel()
        Me.cboGyoushu = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.tlblGyoushuDai = New System.Windows.Forms.Label()
        Me.pnlBunruiSel = New System.Windows.Forms.Panel()
        Me.tlblBunruiSel = New System.Windows.Forms.Label()
        Me.rdoChuBunrui = New System.Windows.Forms.RadioButton()
        Me.rdoKibo = New System.Windows.Forms.RadioButton()
        Me.lblSettei = New System.Windows.Forms.Label()
        Me.btnDisp = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.pnlScroll = New System.Windows.Forms.Panel()
        Me.pnlList = New System.Windows.Forms.Panel()
        Me.lblTitle43 = New System.Windows.Forms.Label()
        Me.lblTitle42 = New System.Windows.Forms.Label()
        Me.lblTitle41 = New System.Windows.Forms.Label()
        Me.lblTitle40 = New System.Windows.Forms.Label()
        Me.lblTitle34 = New System.Windows.Forms.Label()
        Me.lblTitle33 = New System.Windows.Forms.Label()
        Me.lblTitle32 = New System.Windows.Forms.Label()
        Me.lblTitle31 = New System.Windows.Forms.Label()
        Me.lblTitle30 = New System.Windows.Forms.Label()
        Me.lblTitle24 = New System.Windows.Forms.Label()
        Me.lblTitle23 = New System.Windows.Forms.Label()
        Me.lblTitle22 = New System.Windows.Forms.Label()
        Me.lblTitle21 = New System.Windows.Forms.Label()
        Me.lblTitle20 = New System.Windows.Forms.Label()
        Me.lblTitle11 = New System.Windows.Forms.Label()
        Me.lblTitle10 = New System.Windows.Forms.Label()
        Me.grdDt43 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt42 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt41 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt34 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt33 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt32 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt31 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt24 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt23 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt22 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt21 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdDt11 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.LinkGroup40 = New System.Windows.Forms.LinkLabel()
        Me.LinkGroup30 = New System.Windows.Forms.LinkLabel()
        Me.LinkGroup20 = New System.Windows.Forms.LinkLabel()
        Me.LinkGroup10 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.numEditKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlSetup.SuspendLayout()
        Me.pnlGyoushuChu.SuspendLayout()
        CType(Me.cboChuBunrui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKibo.SuspendLayout()
        CType(Me.cboKibo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGyoushuDai.SuspendLayout()
        CType(Me.cboGyoushu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBunruiSel.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.pnlList.SuspendLayout()
        CType(Me.grdDt43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDt11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.numEditKingaku)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.MenuStrip1)
        Me.pnlMain.Controls.Add(Me.lblOperationMark)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(993, 590)
        Me.pnlMain.TabIndex = 900
        '
        'numEditKingaku
        '
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 3, 3, 0}
        Me.numEditKingaku.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1})
        Me.numEditKingaku.Fields.DecimalPart.MaxDigits = 2
        Me.numEditKingaku.Fields.DecimalPart.MinDigits = 2
        Me.numEditKingaku.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numEditKingaku.Fields.IntegerPart.MaxDigits = 6
        Me.numEditKingaku.Fields.IntegerPart.MinDigits = 1
        Me.numEditKingaku.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numEditKingaku.HighlightText = True
        Me.numEditKingaku.Location = New System.Drawing.Point(862, 9)
        Me.numEditKingaku.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numEditKingaku.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.numEditKingaku.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147352576})
        Me.numEditKingaku.Name = "numEditKingaku"
        Me.numEditKingaku.Size = New System.Drawing.Size(120, 20)
        Me.numEditKingaku.Spin.AllowSpin = False
        Me.numEditKingaku.TabIndex = 165
        Me.numEditKingaku.TabStop = False
        Me.numEditKingaku.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblMemo)
        Me.Panel1.Controls.Add(Me.pnlSetup)
        Me.Panel1.Controls.Add(Me.btnDisp)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.pnlScroll)
        Me.Panel1.Controls.Add(Me.LinkGroup40)
        Me.Panel1.Controls.Add(Me.LinkGroup30)
        Me.Panel1.Controls.Add(Me.LinkGroup20)
        Me.Panel1.Controls.Add(Me.LinkGroup10)
        Me.Panel1.Location = New System.Drawing.Point(3, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(989, 544)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(657, 20)
        Me.Label1.TabIndex = 267
        Me.Label1.Text = "※業種別標準値は平成30年（2018年）時点までのデータとなります。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMemo
        '
        Me.lblMemo.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo.Location = New System.Drawing.Point(3, 174)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(657, 20)
        Me.lblMemo.TabIndex = 266
        Me.lblMemo.Text = "※業種別標準値のデータが存在しない、もしくは値がマイナス値である場合は、数値が表示されま" & _
    "せんのでご注意下さい。"
        Me.lblMemo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSetup
        '
        Me.pnlSetup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSetup.Controls.Add(Me.pnlGyoushuChu)
        Me.pnlSetup.Controls.Add(Me.pnlKibo)
        Me.pnlSetup.Controls.Add(Me.pnlGyoushuDai)
        Me.pnlSetup.Controls.Add(Me.pnlBunruiSel)
        Me.pnlSetup.Controls.Add(Me.lblSettei)
        Me.pnlSetup.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSetup.Location = New System.Drawing.Point(6, 5)
        Me.pnlSetup.Name = "pnlSetup"
        Me.pnlSetup.Size = New System.Drawing.Size(861, 129)
        Me.pnlSetup.TabIndex = 2
        '
        'pnlGyoushuChu
        '
        Me.pnlGyoushuChu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGyoushuChu.Controls.Add(Me.cboChuBunrui)
        Me.pnlGyoushuChu.Controls.Add(Me.tlblGyoushuChu)
        Me.pnlGyoushuChu.Location = New System.Drawing.Point(136, 63)
        Me.pnlGyoushuChu.Name = "pnlGyoushuChu"
        Me.pnlGyoushuChu.Size = New System.Drawing.Size(724, 33)
        Me.pnlGyoushuChu.TabIndex = 167
        '
        'cboChuBunrui
        '
        Me.cboChuBunrui.DropDown.AllowResize = False
        Me.cboChuBunrui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChuBunrui.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboChuBunrui.ListHeaderPane.Height = 24
        Me.cboChuBunrui.ListHeaderPane.Visible = False
        Me.cboChuBunrui.Location = New System.Drawing.Point(136, 4)
        Me.cboChuBunrui.MaxDropDownItems = 10
        Me.cboChuBunrui.Name = "cboChuBunrui"
        Me.cboChuBunrui.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.cboChuBunrui.Size = New System.Drawing.Size(191, 24)
        Me.cboChuBunrui.TabIndex = 8
        Me.cboChuBunrui.UseCompatibleDrawing = True
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'tlblGyoushuChu
        '
        Me.tlblGyoushuChu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblGyoushuChu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblGyoushuChu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblGyoushuChu.Location = New System.Drawing.Point(-1, -1)
        Me.tlblGyoushuChu.Name = "tlblGyoushuChu"
        Me.tlblGyoushuChu.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblGyoushuChu.Size = New System.Drawing.Size(131, 33)
        Me.tlblGyoushuChu.TabIndex = 6
        Me.tlblGyoushuChu.Text = "業種(中分類)"
        Me.tlblGyoushuChu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKibo
        '
        Me.pnlKibo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKibo.Controls.Add(Me.tlblKibo)
        Me.pnlKibo.Controls.Add(Me.cboKibo)
        Me.pnlKibo.Location = New System.Drawing.Point(136, 95)
        Me.pnlKibo.Name = "pnlKibo"
        Me.pnlKibo.Size = New System.Drawing.Size(724, 33)
        Me.pnlKibo.TabIndex = 168
        '
        'tlblKibo
        '
        Me.tlblKibo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblKibo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblKibo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKibo.Location = New System.Drawing.Point(-1, -1)
        Me.tlblKibo.Name = "tlblKibo"
        Me.tlblKibo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblKibo.Size = New System.Drawing.Size(131, 33)
        Me.tlblKibo.TabIndex = 167
        Me.tlblKibo.Text = "従業員情報"
        Me.tlblKibo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboKibo
        '
        Me.cboKibo.DropDown.AllowResize = False
        Me.cboKibo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKibo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKibo.ListHeaderPane.Height = 24
        Me.cboKibo.ListHeaderPane.Visible = False
        Me.cboKibo.Location = New System.Drawing.Point(136, 4)
        Me.cboKibo.MaxDropDownItems = 10
        Me.cboKibo.Name = "cboKibo"
        Me.cboKibo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboKibo.Size = New System.Drawing.Size(80, 24)
        Me.cboKibo.TabIndex = 165
        Me.cboKibo.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'pnlGyoushuDai
        '
        Me.pnlGyoushuDai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGyoushuDai.Controls.Add(Me.cboGyoushu)
        Me.pnlGyoushuDai.Controls.Add(Me.tlblGyoushuDai)
        Me.pnlGyoushuDai.Location = New System.Drawing.Point(136, 31)
        Me.pnlGyoushuDai.Name = "pnlGyoushuDai"
        Me.pnlGyoushuDai.Size = New System.Drawing.Size(724, 33)
        Me.pnlGyoushuDai.TabIndex = 166
        '
        'cboGyoushu
        '
        Me.cboGyoushu.DropDown.AllowResize = False
        Me.cboGyoushu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGyoushu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboGyoushu.ListHeaderPane.Height = 24
        Me.cboGyoushu.ListHeaderPane.Visible = False
        Me.cboGyoushu.Location = New System.Drawing.Point(136, 4)
        Me.cboGyoushu.MaxDropDownItems = 10
        Me.cboGyoushu.Name = "cboGyoushu"
        Me.cboGyoushu.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.cboGyoushu.Size = New System.Drawing.Size(197, 24)
        Me.cboGyoushu.TabIndex = 5
        Me.cboGyoushu.UseCompatibleDrawing = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'tlblGyoushuDai
        '
        Me.tlblGyoushuDai.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblGyoushuDai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblGyoushuDai.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblGyoushuDai.Location = New System.Drawing.Point(-1, -1)
        Me.tlblGyoushuDai.Name = "tlblGyoushuDai"
        Me.tlblGyoushuDai.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblGyoushuDai.Size = New System.Drawing.Size(131, 33)
        Me.tlblGyoushuDai.TabIndex = 6
        Me.tlblGyoushuDai.Text = "業種(大分類)"
        Me.tlblGyoushuDai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlBunruiSel
        '
        Me.pnlBunruiSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBunruiSel.Controls.Add(Me.tlblBunruiSel)
        Me.pnlBunruiSel.Controls.Add(Me.rdoChuBunrui)
        Me.pnlBunruiSel.Controls.Add(Me.rdoKibo)
        Me.pnlBunruiSel.Location = New System.Drawing.Point(136, -1)
        Me.pnlBunruiSel.Name = "pnlBunruiSel"
        Me.pnlBunruiSel.Size = New System.Drawing.Size(724, 33)
        Me.pnlBunruiSel.TabIndex = 165
        '
        'tlblBunruiSel
        '
        Me.tlblBunruiSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tlblBunruiSel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblBunruiSel.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblBunruiSel.Location = New System.Drawing.Point(-1, -1)
        Me.tlblBunruiSel.Name = "tlblBunruiSel"
        Me.tlblBunruiSel.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblBunruiSel.Size = New System.Drawing.Size(131, 33)
        Me.tlblBunruiSel.TabIndex = 167
        Me.tlblBunruiSel.Text = "分類選択"
        Me.tlblBunruiSel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoChuBunrui
        '
        Me.rdoChuBunrui.AutoSize = True
        Me.rdoChuBunrui.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoChuBunrui.Location = New System.Drawing.Point(330, 5)
        Me.rdoChuBunrui.Name = "rdoChuBunrui"
        Me.rdoChuBunrui.Size = New System.Drawing.Size(103, 21)
        Me.rdoChuBunrui.TabIndex = 6
        Me.rdoChuBunrui.Text = "業種(中分類)"
        Me.rdoChuBunrui.UseVisualStyleBackColor = True
        '
        'rdoKibo
        '
        Me.rdoKibo.AutoSize = True
        Me.rdoKibo.Checked = True
        Me.rdoKibo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoKibo.Location = New System.Drawing.Point(137, 5)
        Me.rdoKibo.Name = "rdoKibo"
        Me.rdoKibo.Size = New System.Drawing.Size(165, 21)
        Me.rdoKibo.TabIndex = 5
        Me.rdoKibo.TabStop = True
        Me.rdoKibo.Text = "業種(大分類)×従業員数"
        Me.rdoKibo.UseVisualStyleBackColor = True
        '
        'lblSettei
        '
        Me.lblSettei.BackColor = System.Drawing.Color.Blue
        Me.lblSettei.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSettei.ForeColor = System.Drawing.Color.White
        Me.lblSettei.Location = New System.Drawing.Point(0, 0)
        Me.lblSettei.Name = "lblSettei"
        Me.lblSettei.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSettei.Size = New System.Drawing.Size(136, 128)
        Me.lblSettei.TabIndex = 2
        Me.lblSettei.Text = "条件設定"
        Me.lblSettei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDisp
        '
        Me.btnDisp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDisp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDisp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDisp.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDisp.Location = New System.Drawing.Point(873, 6)
        Me.btnDisp.Name = "btnDisp"
        Me.btnDisp.Size = New System.Drawing.Size(100, 128)
        Me.btnDisp.TabIndex = 3
        Me.btnDisp.Text = "表示"
        Me.btnDisp.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(783, 144)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(190, 25)
        Me.btnSave.TabIndex = 23
        Me.btnSave.Text = "結果の保存"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'pnlScroll
        '
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.BackColor = System.Drawing.Color.White
        Me.pnlScroll.Controls.Add(Me.pnlList)
        Me.pnlScroll.Location = New System.Drawing.Point(-2, 219)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(992, 324)
        Me.pnlScroll.TabIndex = 10
        '
        'pnlList
        '
        Me.pnlList.BackColor = System.Drawing.Color.White
        Me.pnlList.Controls.Add(Me.lblTitle43)
        Me.pnlList.Controls.Add(Me.lblTitle42)
        Me.pnlList.Controls.Add(Me.lblTitle41)
        Me.pnlList.Controls.Add(Me.lblTitle40)
        Me.pnlList.Controls.Add(Me.lblTitle34)
        Me.pnlList.Controls.Add(Me.lblTitle33)
        Me.pnlList.Controls.Add(Me.lblTitle32)
        Me.pnlList.Controls.Add(Me.lblTitle31)
        Me.pnlList.Controls.Add(Me.lblTitle30)
        Me.pnlList.Controls.Add(Me.lblTitle24)
        Me.pnlList.Controls.Add(Me.lblTitle23)
        Me.pnlList.Controls.Add(Me.lblTitle22)
        Me.pnlList.Controls.Add(Me.lblTitle21)
        Me.pnlList.Controls.Add(Me.lblTitle20)
        Me.pnlList.Controls.Add(Me.lblTitle11)
        Me.pnlList.Controls.Add(Me.lblTitle10)
        Me.pnlList.Controls.Add(Me.grdDt43)
        Me.pnlList.Controls.Add(Me.grdDt42)
        Me.pnlList.Controls.Add(Me.grdDt41)
        Me.pnlList.Controls.Add(Me.grdDt34)
        Me.pnlList.Controls.Add(Me.grdDt33)
        Me.pnlList.Controls.Add(Me.grdDt32)
        Me.pnlList.Controls.Add(Me.grdDt31)
        Me.pnlList.Controls.Add(Me.grdDt24)
        Me.pnlList.Controls.Add(Me.grdDt23)
        Me.pnlList.Controls.Add(Me.grdDt22)
        Me.pnlList.Controls.Add(Me.grdDt21)
        Me.pnlList.Controls.Add(Me.grdDt11)
        Me.pnlList.Location = New System.Drawing.Point(0, 0)
        Me.pnlList.Margin = New System.Windows.Forms.Padding(0, 5, 5, 5)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(975, 2222)
        Me.pnlList.TabIndex = 2
        Me.pnlList.TabStop = True
        '
        'lblTitle43
        '
        Me.lblTitle43.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle43.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle43.Location = New System.Drawing.Point(5, 2029)
        Me.lblTitle43.Name = "lblTitle43"
        Me.lblTitle43.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle43.TabIndex = 183
        Me.lblTitle43.Text = "タイトル"
        Me.lblTitle43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle42
        '
        Me.lblTitle42.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle42.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle42.Location = New System.Drawing.Point(5, 1855)
        Me.lblTitle42.Name = "lblTitle42"
        Me.lblTitle42.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle42.TabIndex = 182
        Me.lblTitle42.Text = "タイトル"
        Me.lblTitle42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle41
        '
        Me.lblTitle41.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle41.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle41.Location = New System.Drawing.Point(5, 1681)
        Me.lblTitle41.Name = "lblTitle41"
        Me.lblTitle41.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle41.TabIndex = 181
        Me.lblTitle41.Text = "タイトル"
        Me.lblTitle41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle40
        '
        Me.lblTitle40.BackColor = System.Drawing.Color.Blue
        Me.lblTitle40.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle40.ForeColor = System.Drawing.Color.White
        Me.lblTitle40.Location = New System.Drawing.Point(5, 1656)
        Me.lblTitle40.Name = "lblTitle40"
        Me.lblTitle40.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitle40.Size = New System.Drawing.Size(910, 24)
        Me.lblTitle40.TabIndex = 180
        Me.lblTitle40.Text = "グループ40"
        Me.lblTitle40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle34
        '
        Me.lblTitle34.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle34.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle34.Location = New System.Drawing.Point(5, 1477)
        Me.lblTitle34.Name = "lblTitle34"
        Me.lblTitle34.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle34.TabIndex = 179
        Me.lblTitle34.Text = "タイトル"
        Me.lblTitle34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle33
        '
        Me.lblTitle33.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle33.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle33.Location = New System.Drawing.Point(5, 1303)
        Me.lblTitle33.Name = "lblTitle33"
        Me.lblTitle33.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle33.TabIndex = 178
        Me.lblTitle33.Text = "タイトル"
        Me.lblTitle33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle32
        '
        Me.lblTitle32.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle32.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle32.Location = New System.Drawing.Point(5, 1129)
        Me.lblTitle32.Name = "lblTitle32"
        Me.lblTitle32.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle32.TabIndex = 177
        Me.lblTitle32.Text = "タイトル"
        Me.lblTitle32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle31
        '
        Me.lblTitle31.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle31.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle31.Location = New System.Drawing.Point(5, 955)
        Me.lblTitle31.Name = "lblTitle31"
        Me.lblTitle31.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle31.TabIndex = 176
        Me.lblTitle31.Text = "タイトル"
        Me.lblTitle31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle30
        '
        Me.lblTitle30.BackColor = System.Drawing.Color.Blue
        Me.lblTitle30.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle30.ForeColor = System.Drawing.Color.White
        Me.lblTitle30.Location = New System.Drawing.Point(5, 930)
        Me.lblTitle30.Name = "lblTitle30"
        Me.lblTitle30.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitle30.Size = New System.Drawing.Size(910, 24)
        Me.lblTitle30.TabIndex = 175
        Me.lblTitle30.Text = "グループ30"
        Me.lblTitle30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle24
        '
        Me.lblTitle24.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle24.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle24.Location = New System.Drawing.Point(5, 751)
        Me.lblTitle24.Name = "lblTitle24"
        Me.lblTitle24.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle24.TabIndex = 174
        Me.lblTitle24.Text = "タイトル"
        Me.lblTitle24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle23
        '
        Me.lblTitle23.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle23.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle23.Location = New System.Drawing.Point(5, 577)
        Me.lblTitle23.Name = "lblTitle23"
        Me.lblTitle23.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle23.TabIndex = 173
        Me.lblTitle23.Text = "タイトル"
        Me.lblTitle23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle22
        '
        Me.lblTitle22.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle22.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle22.Location = New System.Drawing.Point(5, 403)
        Me.lblTitle22.Name = "lblTitle22"
        Me.lblTitle22.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle22.TabIndex = 172
        Me.lblTitle22.Text = "タイトル"
        Me.lblTitle22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle21
        '
        Me.lblTitle21.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle21.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle21.Location = New System.Drawing.Point(5, 229)
        Me.lblTitle21.Name = "lblTitle21"
        Me.lblTitle21.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle21.TabIndex = 171
        Me.lblTitle21.Text = "タイトル"
        Me.lblTitle21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle20
        '
        Me.lblTitle20.BackColor = System.Drawing.Color.Blue
        Me.lblTitle20.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle20.ForeColor = System.Drawing.Color.White
        Me.lblTitle20.Location = New System.Drawing.Point(5, 204)
        Me.lblTitle20.Name = "lblTitle20"
        Me.lblTitle20.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitle20.Size = New System.Drawing.Size(910, 24)
        Me.lblTitle20.TabIndex = 170
        Me.lblTitle20.Text = "グループ20"
        Me.lblTitle20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle11
        '
        Me.lblTitle11.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle11.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle11.Location = New System.Drawing.Point(5, 25)
        Me.lblTitle11.Name = "lblTitle11"
        Me.lblTitle11.Size = New System.Drawing.Size(840, 24)
        Me.lblTitle11.TabIndex = 169
        Me.lblTitle11.Text = "タイトル"
        Me.lblTitle11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle10
        '
        Me.lblTitle10.BackColor = System.Drawing.Color.Blue
        Me.lblTitle10.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle10.ForeColor = System.Drawing.Color.White
        Me.lblTitle10.Location = New System.Drawing.Point(5, 0)
        Me.lblTitle10.Name = "lblTitle10"
        Me.lblTitle10.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitle10.Size = New System.Drawing.Size(910, 24)
        Me.lblTitle10.TabIndex = 168
        Me.lblTitle10.Text = "グループ10"
        Me.lblTitle10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdDt43
        '
        Me.grdDt43.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt43.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt43.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt43.ColumnInfo = resources.GetString("grdDt43.ColumnInfo")
        Me.grdDt43.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt43.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt43.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt43.Location = New System.Drawing.Point(8, 2054)
        Me.grdDt43.Name = "grdDt43"
        Me.grdDt43.Rows.Count = 6
        Me.grdDt43.Rows.DefaultSize = 23
        Me.grdDt43.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt43.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt43.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt43.Size = New System.Drawing.Size(854, 142)
        Me.grdDt43.StyleInfo = resources.GetString("grdDt43.StyleInfo")
        Me.grdDt43.TabIndex = 21
        '
        'grdDt42
        '
        Me.grdDt42.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt42.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt42.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt42.ColumnInfo = resources.GetString("grdDt42.ColumnInfo")
        Me.grdDt42.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt42.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt42.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt42.Location = New System.Drawing.Point(8, 1880)
        Me.grdDt42.Name = "grdDt42"
        Me.grdDt42.Rows.Count = 6
        Me.grdDt42.Rows.DefaultSize = 23
        Me.grdDt42.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt42.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt42.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt42.Size = New System.Drawing.Size(704, 142)
        Me.grdDt42.StyleInfo = resources.GetString("grdDt42.StyleInfo")
        Me.grdDt42.TabIndex = 20
        '
        'grdDt41
        '
        Me.grdDt41.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt41.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt41.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt41.ColumnInfo = resources.GetString("grdDt41.ColumnInfo")
        Me.grdDt41.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt41.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt41.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt41.Location = New System.Drawing.Point(8, 1706)
        Me.grdDt41.Name = "grdDt41"
        Me.grdDt41.Rows.Count = 6
        Me.grdDt41.Rows.DefaultSize = 23
        Me.grdDt41.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt41.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt41.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt41.Size = New System.Drawing.Size(854, 142)
        Me.grdDt41.StyleInfo = resources.GetString("grdDt41.StyleInfo")
        Me.grdDt41.TabIndex = 19
        '
        'grdDt34
        '
        Me.grdDt34.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt34.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt34.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt34.ColumnInfo = resources.GetString("grdDt34.ColumnInfo")
        Me.grdDt34.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt34.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt34.Location = New System.Drawing.Point(8, 1502)
        Me.grdDt34.Name = "grdDt34"
        Me.grdDt34.Rows.Count = 6
        Me.grdDt34.Rows.DefaultSize = 23
        Me.grdDt34.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt34.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt34.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt34.Size = New System.Drawing.Size(704, 142)
        Me.grdDt34.StyleInfo = resources.GetString("grdDt34.StyleInfo")
        Me.grdDt34.TabIndex = 18
        '
        'grdDt33
        '
        Me.grdDt33.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt33.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt33.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt33.ColumnInfo = resources.GetString("grdDt33.ColumnInfo")
        Me.grdDt33.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt33.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt33.Location = New System.Drawing.Point(8, 1328)
        Me.grdDt33.Name = "grdDt33"
        Me.grdDt33.Rows.Count = 6
        Me.grdDt33.Rows.DefaultSize = 23
        Me.grdDt33.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt33.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt33.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt33.Size = New System.Drawing.Size(704, 142)
        Me.grdDt33.StyleInfo = resources.GetString("grdDt33.StyleInfo")
        Me.grdDt33.TabIndex = 17
        '
        'grdDt32
        '
        Me.grdDt32.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt32.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt32.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt32.ColumnInfo = resources.GetString("grdDt32.ColumnInfo")
        Me.grdDt32.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt32.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt32.Location = New System.Drawing.Point(8, 1154)
        Me.grdDt32.Name = "grdDt32"
        Me.grdDt32.Rows.Count = 6
        Me.grdDt32.Rows.DefaultSize = 23
        Me.grdDt32.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt32.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt32.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt32.Size = New System.Drawing.Size(704, 142)
        Me.grdDt32.StyleInfo = resources.GetString("grdDt32.StyleInfo")
        Me.grdDt32.TabIndex = 16
        '
        'grdDt31
        '
        Me.grdDt31.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt31.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt31.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt31.ColumnInfo = resources.GetString("grdDt31.ColumnInfo")
        Me.grdDt31.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt31.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt31.Location = New System.Drawing.Point(8, 980)
        Me.grdDt31.Name = "grdDt31"
        Me.grdDt31.Rows.Count = 6
        Me.grdDt31.Rows.DefaultSize = 23
        Me.grdDt31.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt31.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt31.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt31.Size = New System.Drawing.Size(704, 142)
        Me.grdDt31.StyleInfo = resources.GetString("grdDt31.StyleInfo")
        Me.grdDt31.TabIndex = 15
        '
        'grdDt24
        '
        Me.grdDt24.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt24.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt24.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt24.ColumnInfo = resources.GetString("grdDt24.ColumnInfo")
        Me.grdDt24.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt24.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt24.Location = New System.Drawing.Point(8, 776)
        Me.grdDt24.Name = "grdDt24"
        Me.grdDt24.Rows.Count = 6
        Me.grdDt24.Rows.DefaultSize = 23
        Me.grdDt24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt24.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt24.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt24.Size = New System.Drawing.Size(704, 142)
        Me.grdDt24.StyleInfo = resources.GetString("grdDt24.StyleInfo")
        Me.grdDt24.TabIndex = 14
        '
        'grdDt23
        '
        Me.grdDt23.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt23.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt23.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt23.ColumnInfo = resources.GetString("grdDt23.ColumnInfo")
        Me.grdDt23.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt23.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt23.Location = New System.Drawing.Point(8, 602)
        Me.grdDt23.Name = "grdDt23"
        Me.grdDt23.Rows.Count = 6
        Me.grdDt23.Rows.DefaultSize = 23
        Me.grdDt23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt23.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt23.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt23.Size = New System.Drawing.Size(704, 142)
        Me.grdDt23.StyleInfo = resources.GetString("grdDt23.StyleInfo")
        Me.grdDt23.TabIndex = 13
        '
        'grdDt22
        '
        Me.grdDt22.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt22.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt22.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt22.ColumnInfo = resources.GetString("grdDt22.ColumnInfo")
        Me.grdDt22.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt22.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt22.Location = New System.Drawing.Point(8, 428)
        Me.grdDt22.Name = "grdDt22"
        Me.grdDt22.Rows.Count = 6
        Me.grdDt22.Rows.DefaultSize = 23
        Me.grdDt22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt22.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt22.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt22.Size = New System.Drawing.Size(704, 142)
        Me.grdDt22.StyleInfo = resources.GetString("grdDt22.StyleInfo")
        Me.grdDt22.TabIndex = 12
        '
        'grdDt21
        '
        Me.grdDt21.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt21.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt21.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt21.ColumnInfo = resources.GetString("grdDt21.ColumnInfo")
        Me.grdDt21.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt21.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt21.Location = New System.Drawing.Point(8, 254)
        Me.grdDt21.Name = "grdDt21"
        Me.grdDt21.Rows.Count = 6
        Me.grdDt21.Rows.DefaultSize = 23
        Me.grdDt21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt21.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt21.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt21.Size = New System.Drawing.Size(704, 142)
        Me.grdDt21.StyleInfo = resources.GetString("grdDt21.StyleInfo")
        Me.grdDt21.TabIndex = 11
        '
        'grdDt11
        '
        Me.grdDt11.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdDt11.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.grdDt11.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.grdDt11.ColumnInfo = resources.GetString("grdDt11.ColumnInfo")
        Me.grdDt11.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDt11.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdDt11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdDt11.Location = New System.Drawing.Point(8, 50)
        Me.grdDt11.Name = "grdDt11"
        Me.grdDt11.Rows.Count = 6
        Me.grdDt11.Rows.DefaultSize = 23
        Me.grdDt11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdDt11.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.grdDt11.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdDt11.Size = New System.Drawing.Size(404, 142)
        Me.grdDt11.StyleInfo = resources.GetString("grdDt11.StyleInfo")
        Me.grdDt11.TabIndex = 10
        '
        'LinkGroup40
        '
        Me.LinkGroup40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkGroup40.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkGroup40.Location = New System.Drawing.Point(573, 144)
        Me.LinkGroup40.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkGroup40.Name = "LinkGroup40"
        Me.LinkGroup40.Size = New System.Drawing.Size(190, 25)
        Me.LinkGroup40.TabIndex = 9
        Me.LinkGroup40.TabStop = True
        Me.LinkGroup40.Text = "グループ４0"
        Me.LinkGroup40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkGroup30
        '
        Me.LinkGroup30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkGroup30.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkGroup30.Location = New System.Drawing.Point(384, 144)
        Me.LinkGroup30.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkGroup30.Name = "LinkGroup30"
        Me.LinkGroup30.Size = New System.Drawing.Size(190, 25)
        Me.LinkGroup30.TabIndex = 8
        Me.LinkGroup30.TabStop = True
        Me.LinkGroup30.Text = "グループ３0"
        Me.LinkGroup30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkGroup20
        '
        Me.LinkGroup20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkGroup20.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkGroup20.Location = New System.Drawing.Point(195, 144)
        Me.LinkGroup20.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkGroup20.Name = "LinkGroup20"
        Me.LinkGroup20.Size = New System.Drawing.Size(190, 25)
        Me.LinkGroup20.TabIndex = 7
        Me.LinkGroup20.TabStop = True
        Me.LinkGroup20.Text = "グループ２0"
        Me.LinkGroup20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkGroup10
        '
        Me.LinkGroup10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkGroup10.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkGroup10.Location = New System.Drawing.Point(6, 144)
        Me.LinkGroup10.Margin = New System.Windows.Forms.Padding(3, 10, 0, 0)
        Me.LinkGroup10.Name = "LinkGroup10"
        Me.LinkGroup10.Size = New System.Drawing.Size(190, 25)
        Me.LinkGroup10.TabIndex = 6
        Me.LinkGroup10.TabStop = True
        Me.LinkGroup10.Text = "グループ１0"
        Me.LinkGroup10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(993, 26)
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
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(8, 9)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 123
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(750, 30)
        Me.lblOperation.TabIndex = 122
        Me.lblOperation.Text = "財務指標分析"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmZaiBunseki
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmZaiBunseki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.numEditKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlSetup.ResumeLayout(False)
        Me.pnlGyoushuChu.ResumeLayout(False)
        CType(Me.cboChuBunrui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKibo.ResumeLayout(False)
        CType(Me.cboKibo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGyoushuDai.ResumeLayout(False)
        CType(Me.cboGyoushu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBunruiSel.ResumeLayout(False)
        Me.pnlBunruiSel.PerformLayout()
        Me.pnlScroll.ResumeLayout(False)
        Me.pnlList.ResumeLayout(False)
        CType(Me.grdDt43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
