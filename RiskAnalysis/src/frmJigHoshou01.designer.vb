Partial Class frmJigHoshou01
    Inherits RiskAnalysis.frmBaseForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NumberSignField14 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField5 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField10 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField9 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField4 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField11 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField12 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField15 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField15 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField15 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignField20 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField17 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField23 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField19 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField19 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField20 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField22 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField39 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField39 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignField6 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField25 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField25 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField27 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField7 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField9 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField16 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField5 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField14 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField19 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField19 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignField21 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField18 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField24 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField21 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField26 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField24 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField28 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField13 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField29 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField29 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignField29 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField23 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignField13 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField10 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnlArea3 = New System.Windows.Forms.Panel()
        Me.numResult03 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numResult02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numResult01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.TlblTitileKekka = New System.Windows.Forms.Label()
        Me.pnlArea2 = New System.Windows.Forms.Panel()
        Me.lblSetup1 = New System.Windows.Forms.Label()
        Me.cmdDisp = New System.Windows.Forms.Button()
        Me.grpCalc = New System.Windows.Forms.GroupBox()
        Me.chkCalc4 = New System.Windows.Forms.CheckBox()
        Me.chkCalc3 = New System.Windows.Forms.CheckBox()
        Me.chkCalc2 = New System.Windows.Forms.CheckBox()
        Me.chkCalc1 = New System.Windows.Forms.CheckBox()
        Me.cboUseValue = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.cboNen = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.TlblTitileSettei = New System.Windows.Forms.Label()
        Me.pnlArea1 = New System.Windows.Forms.Panel()
        Me.btnBackToYosokuInit = New System.Windows.Forms.Button()
        Me.chkManualInput = New System.Windows.Forms.CheckBox()
        Me.pnlSiki4 = New System.Windows.Forms.Panel()
        Me.numSiki4_04 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki4_03 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki4_02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki4_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki4e3 = New System.Windows.Forms.Label()
        Me.TlblSiki404 = New System.Windows.Forms.Label()
        Me.TlblSiki403 = New System.Windows.Forms.Label()
        Me.TlblSiki4e2 = New System.Windows.Forms.Label()
        Me.TlblSiki402 = New System.Windows.Forms.Label()
        Me.TlblSiki4e1 = New System.Windows.Forms.Label()
        Me.TlblSiki401 = New System.Windows.Forms.Label()
        Me.TlblBackColor4 = New System.Windows.Forms.Label()
        Me.pnlSiki3 = New System.Windows.Forms.Panel()
        Me.numSiki3_05 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki3_03 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki3_04 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki3_02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki3_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki304 = New System.Windows.Forms.Label()
        Me.TlblSiki3e3 = New System.Windows.Forms.Label()
        Me.TlblSiki3e2 = New System.Windows.Forms.Label()
        Me.TlblSiki3e4 = New System.Windows.Forms.Label()
        Me.TlblSiki305 = New System.Windows.Forms.Label()
        Me.TlblSiki303 = New System.Windows.Forms.Label()
        Me.TlblSiki302 = New System.Windows.Forms.Label()
        Me.TlblSiki3e1 = New System.Windows.Forms.Label()
        Me.TlblSiki301 = New System.Windows.Forms.Label()
        Me.TlblBackColor3 = New System.Windows.Forms.Label()
        Me.pnlSiki2 = New System.Windows.Forms.Panel()
        Me.numSiki2_04 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki = New System.Windows.Forms.Label()
        Me.TlblSiki2e3 = New System.Windows.Forms.Label()
        Me.numSiki2_05 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki2_02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki2_03 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki2_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki2e4 = New System.Windows.Forms.Label()
        Me.TlblSiki205 = New System.Windows.Forms.Label()
        Me.TlblSiki203 = New System.Windows.Forms.Label()
        Me.TlblSiki2e1 = New System.Windows.Forms.Label()
        Me.TlblSiki202 = New System.Windows.Forms.Label()
        Me.TlblSiki2e2 = New System.Windows.Forms.Label()
        Me.TlblSiki201 = New System.Windows.Forms.Label()
        Me.TlblBackColor2 = New System.Windows.Forms.Label()
        Me.pnlSiki1 = New System.Windows.Forms.Panel()
        Me.numSiki1_04 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki1_02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki1_03 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki1_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki1e3 = New System.Windows.Forms.Label()
        Me.TlblSiki104 = New System.Windows.Forms.Label()
        Me.TlblSiki102 = New System.Windows.Forms.Label()
        Me.TlblSiki1e1 = New System.Windows.Forms.Label()
        Me.TlblSiki103 = New System.Windows.Forms.Label()
        Me.TlblSiki1e2 = New System.Windows.Forms.Label()
        Me.TlblSiki101 = New System.Windows.Forms.Label()
        Me.TlblBackColor1 = New System.Windows.Forms.Label()
        Me.TlblCalc4 = New System.Windows.Forms.Label()
        Me.TlblCalc3 = New System.Windows.Forms.Label()
        Me.TlblCalc2 = New System.Windows.Forms.Label()
        Me.TlblCalc1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlArea3.SuspendLayout()
        CType(Me.numResult03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numResult02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numResult01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlArea2.SuspendLayout()
        Me.grpCalc.SuspendLayout()
        CType(Me.cboUseValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlArea1.SuspendLayout()
        Me.pnlSiki4.SuspendLayout()
        CType(Me.numSiki4_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki4_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki4_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki4_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSiki3.SuspendLayout()
        CType(Me.numSiki3_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki3_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki3_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSiki2.SuspendLayout()
        CType(Me.numSiki2_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki2_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki2_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki2_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSiki1.SuspendLayout()
        CType(Me.numSiki1_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.lblKingakuTani)
        Me.pnlMain.Controls.Add(Me.MenuStrip1)
        Me.pnlMain.Controls.Add(Me.cmdSave)
        Me.pnlMain.Controls.Add(Me.lblLine)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.pnlArea3)
        Me.pnlMain.Controls.Add(Me.pnlArea2)
        Me.pnlMain.Controls.Add(Me.pnlArea1)
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(992, 589)
        Me.pnlMain.TabIndex = 25
        '
        'lblKingakuTani
        '
        Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
        Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKingakuTani.Location = New System.Drawing.Point(776, 12)
        Me.lblKingakuTani.Name = "lblKingakuTani"
        Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblKingakuTani.Size = New System.Drawing.Size(100, 25)
        Me.lblKingakuTani.TabIndex = 212
        Me.lblKingakuTani.Text = "（単位：百万円）"
        Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(992, 26)
        Me.MenuStrip1.TabIndex = 211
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
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Location = New System.Drawing.Point(882, 12)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 25)
        Me.cmdSave.TabIndex = 30
        Me.cmdSave.Text = "保存"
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
        Me.lblOperation.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(594, 30)
        Me.lblOperation.TabIndex = 122
        Me.lblOperation.Text = "事業保障対策 ＞ 簡易式"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlArea3
        '
        Me.pnlArea3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlArea3.Controls.Add(Me.numResult03)
        Me.pnlArea3.Controls.Add(Me.numResult02)
        Me.pnlArea3.Controls.Add(Me.numResult01)
        Me.pnlArea3.Controls.Add(Me.lbl5)
        Me.pnlArea3.Controls.Add(Me.lbl4)
        Me.pnlArea3.Controls.Add(Me.lbl3)
        Me.pnlArea3.Controls.Add(Me.TlblTitileKekka)
        Me.pnlArea3.Location = New System.Drawing.Point(8, 500)
        Me.pnlArea3.Name = "pnlArea3"
        Me.pnlArea3.Size = New System.Drawing.Size(654, 55)
        Me.pnlArea3.TabIndex = 100
        '
        'numResult03
        '
        Me.numResult03.BackColor = System.Drawing.Color.LightGray
        Me.numResult03.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField5.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numResult03.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField14, NumberIntegerPartDisplayField5})
        Me.numResult03.Fields.DecimalPart.MaxDigits = 0
        Me.numResult03.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numResult03.Fields.IntegerPart.MaxDigits = 15
        Me.numResult03.Fields.IntegerPart.MinDigits = 1
        Me.numResult03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numResult03.HighlightText = True
        Me.numResult03.Location = New System.Drawing.Point(491, 26)
        Me.numResult03.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numResult03.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numResult03.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numResult03.Name = "numResult03"
        Me.numResult03.ReadOnly = True
        Me.numResult03.Size = New System.Drawing.Size(150, 20)
        Me.numResult03.Spin.AllowSpin = False
        Me.numResult03.TabIndex = 0
        Me.numResult03.TabStop = False
        '
        'numResult02
        '
        Me.numResult02.BackColor = System.Drawing.Color.LightGray
        Me.numResult02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField9.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numResult02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField10, NumberIntegerPartDisplayField9})
        Me.numResult02.Fields.DecimalPart.MaxDigits = 0
        Me.numResult02.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numResult02.Fields.IntegerPart.MaxDigits = 15
        Me.numResult02.Fields.IntegerPart.MinDigits = 1
        Me.numResult02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numResult02.HighlightText = True
        Me.numResult02.Location = New System.Drawing.Point(320, 26)
        Me.numResult02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numResult02.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numResult02.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numResult02.Name = "numResult02"
        Me.numResult02.ReadOnly = True
        Me.numResult02.Size = New System.Drawing.Size(150, 20)
        Me.numResult02.Spin.AllowSpin = False
        Me.numResult02.TabIndex = 0
        Me.numResult02.TabStop = False
        '
        'numResult01
        '
        Me.numResult01.BackColor = System.Drawing.Color.LightGray
        Me.numResult01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numResult01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField4, NumberIntegerPartDisplayField1})
        Me.numResult01.Fields.DecimalPart.MaxDigits = 0
        Me.numResult01.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numResult01.Fields.IntegerPart.MaxDigits = 15
        Me.numResult01.Fields.IntegerPart.MinDigits = 1
        Me.numResult01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numResult01.HighlightText = True
        Me.numResult01.Location = New System.Drawing.Point(149, 26)
        Me.numResult01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numResult01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numResult01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numResult01.Name = "numResult01"
        Me.numResult01.ReadOnly = True
        Me.numResult01.Size = New System.Drawing.Size(150, 20)
        Me.numResult01.Spin.AllowSpin = False
        Me.numResult01.TabIndex = 0
        Me.numResult01.TabStop = False
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.White
        Me.lbl5.Location = New System.Drawing.Point(506, 6)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(119, 18)
        Me.lbl5.TabIndex = 126
        Me.lbl5.Text = "最低必要保障額"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.White
        Me.lbl4.Location = New System.Drawing.Point(336, 5)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(119, 18)
        Me.lbl4.TabIndex = 124
        Me.lbl4.Text = "平均必要保障額"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.White
        Me.lbl3.Location = New System.Drawing.Point(164, 5)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(119, 18)
        Me.lbl3.TabIndex = 122
        Me.lbl3.Text = "最高必要保障額"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblTitileKekka
        '
        Me.TlblTitileKekka.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblTitileKekka.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblTitileKekka.Location = New System.Drawing.Point(0, 0)
        Me.TlblTitileKekka.Name = "TlblTitileKekka"
        Me.TlblTitileKekka.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TlblTitileKekka.Size = New System.Drawing.Size(136, 53)
        Me.TlblTitileKekka.TabIndex = 99
        Me.TlblTitileKekka.Text = "結果"
        Me.TlblTitileKekka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlArea2
        '
        Me.pnlArea2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlArea2.Controls.Add(Me.lblSetup1)
        Me.pnlArea2.Controls.Add(Me.cmdDisp)
        Me.pnlArea2.Controls.Add(Me.grpCalc)
        Me.pnlArea2.Controls.Add(Me.cboUseValue)
        Me.pnlArea2.Controls.Add(Me.cboNen)
        Me.pnlArea2.Controls.Add(Me.lbl7)
        Me.pnlArea2.Controls.Add(Me.lbl6)
        Me.pnlArea2.Controls.Add(Me.TlblTitileSettei)
        Me.pnlArea2.Location = New System.Drawing.Point(8, 63)
        Me.pnlArea2.Name = "pnlArea2"
        Me.pnlArea2.Size = New System.Drawing.Size(974, 79)
        Me.pnlArea2.TabIndex = 99
        '
        'lblSetup1
        '
        Me.lblSetup1.BackColor = System.Drawing.Color.White
        Me.lblSetup1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetup1.Location = New System.Drawing.Point(139, 29)
        Me.lblSetup1.Name = "lblSetup1"
        Me.lblSetup1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSetup1.Size = New System.Drawing.Size(38, 20)
        Me.lblSetup1.TabIndex = 146
        Me.lblSetup1.Text = "過去"
        Me.lblSetup1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdDisp
        '
        Me.cmdDisp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDisp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDisp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDisp.Location = New System.Drawing.Point(418, 26)
        Me.cmdDisp.Name = "cmdDisp"
        Me.cmdDisp.Size = New System.Drawing.Size(100, 25)
        Me.cmdDisp.TabIndex = 3
        Me.cmdDisp.Text = "表示"
        Me.cmdDisp.UseVisualStyleBackColor = False
        '
        'grpCalc
        '
        Me.grpCalc.Controls.Add(Me.chkCalc4)
        Me.grpCalc.Controls.Add(Me.chkCalc3)
        Me.grpCalc.Controls.Add(Me.chkCalc2)
        Me.grpCalc.Controls.Add(Me.chkCalc1)
        Me.grpCalc.Location = New System.Drawing.Point(649, 7)
        Me.grpCalc.Name = "grpCalc"
        Me.grpCalc.Size = New System.Drawing.Size(200, 67)
        Me.grpCalc.TabIndex = 21
        Me.grpCalc.TabStop = False
        Me.grpCalc.Text = "計算式の選択"
        '
        'chkCalc4
        '
        Me.chkCalc4.AutoSize = True
        Me.chkCalc4.Location = New System.Drawing.Point(102, 42)
        Me.chkCalc4.Name = "chkCalc4"
        Me.chkCalc4.Size = New System.Drawing.Size(68, 16)
        Me.chkCalc4.TabIndex = 7
        Me.chkCalc4.Text = "計算式４"
        Me.chkCalc4.UseVisualStyleBackColor = True
        '
        'chkCalc3
        '
        Me.chkCalc3.AutoSize = True
        Me.chkCalc3.Location = New System.Drawing.Point(102, 19)
        Me.chkCalc3.Name = "chkCalc3"
        Me.chkCalc3.Size = New System.Drawing.Size(68, 16)
        Me.chkCalc3.TabIndex = 6
        Me.chkCalc3.Text = "計算式３"
        Me.chkCalc3.UseVisualStyleBackColor = True
        '
        'chkCalc2
        '
        Me.chkCalc2.AutoSize = True
        Me.chkCalc2.Location = New System.Drawing.Point(18, 42)
        Me.chkCalc2.Name = "chkCalc2"
        Me.chkCalc2.Size = New System.Drawing.Size(68, 16)
        Me.chkCalc2.TabIndex = 5
        Me.chkCalc2.Text = "計算式２"
        Me.chkCalc2.UseVisualStyleBackColor = True
        '
        'chkCalc1
        '
        Me.chkCalc1.AutoSize = True
        Me.chkCalc1.Location = New System.Drawing.Point(18, 19)
        Me.chkCalc1.Name = "chkCalc1"
        Me.chkCalc1.Size = New System.Drawing.Size(68, 16)
        Me.chkCalc1.TabIndex = 4
        Me.chkCalc1.Text = "計算式１"
        Me.chkCalc1.UseVisualStyleBackColor = True
        '
        'cboUseValue
        '
        Me.cboUseValue.DropDown.AllowResize = False
        Me.cboUseValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUseValue.ListHeaderPane.Visible = False
        Me.cboUseValue.Location = New System.Drawing.Point(267, 29)
        Me.cboUseValue.Name = "cboUseValue"
        Me.cboUseValue.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.cboUseValue.Size = New System.Drawing.Size(68, 20)
        Me.cboUseValue.TabIndex = 2
        Me.cboUseValue.UseCompatibleDrawing = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'cboNen
        '
        Me.cboNen.DropDown.AllowResize = False
        Me.cboNen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNen.ListHeaderPane.Visible = False
        Me.cboNen.Location = New System.Drawing.Point(180, 29)
        Me.cboNen.Name = "cboNen"
        Me.cboNen.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboNen.Size = New System.Drawing.Size(36, 20)
        Me.cboNen.TabIndex = 1
        Me.cboNen.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.White
        Me.lbl7.Location = New System.Drawing.Point(351, 29)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(58, 18)
        Me.lbl7.TabIndex = 145
        Me.lbl7.Text = "を使用"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.White
        Me.lbl6.Location = New System.Drawing.Point(221, 29)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(40, 18)
        Me.lbl6.TabIndex = 143
        Me.lbl6.Text = "年"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TlblTitileSettei
        '
        Me.TlblTitileSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblTitileSettei.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblTitileSettei.Location = New System.Drawing.Point(0, 0)
        Me.TlblTitileSettei.Name = "TlblTitileSettei"
        Me.TlblTitileSettei.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TlblTitileSettei.Size = New System.Drawing.Size(136, 77)
        Me.TlblTitileSettei.TabIndex = 100
        Me.TlblTitileSettei.Text = "設定"
        Me.TlblTitileSettei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlArea1
        '
        Me.pnlArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlArea1.Controls.Add(Me.btnBackToYosokuInit)
        Me.pnlArea1.Controls.Add(Me.chkManualInput)
        Me.pnlArea1.Controls.Add(Me.pnlSiki4)
        Me.pnlArea1.Controls.Add(Me.pnlSiki3)
        Me.pnlArea1.Controls.Add(Me.pnlSiki2)
        Me.pnlArea1.Controls.Add(Me.pnlSiki1)
        Me.pnlArea1.Controls.Add(Me.TlblCalc4)
        Me.pnlArea1.Controls.Add(Me.TlblCalc3)
        Me.pnlArea1.Controls.Add(Me.TlblCalc2)
        Me.pnlArea1.Controls.Add(Me.TlblCalc1)
        Me.pnlArea1.Location = New System.Drawing.Point(8, 150)
        Me.pnlArea1.Name = "pnlArea1"
        Me.pnlArea1.Size = New System.Drawing.Size(974, 341)
        Me.pnlArea1.TabIndex = 8
        '
        'btnBackToYosokuInit
        '
        Me.btnBackToYosokuInit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBackToYosokuInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackToYosokuInit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToYosokuInit.Location = New System.Drawing.Point(798, 5)
        Me.btnBackToYosokuInit.Name = "btnBackToYosokuInit"
        Me.btnBackToYosokuInit.Size = New System.Drawing.Size(120, 25)
        Me.btnBackToYosokuInit.TabIndex = 9
        Me.btnBackToYosokuInit.Text = "初期値に戻す"
        Me.btnBackToYosokuInit.UseVisualStyleBackColor = False
        '
        'chkManualInput
        '
        Me.chkManualInput.AutoSize = True
        Me.chkManualInput.Location = New System.Drawing.Point(680, 10)
        Me.chkManualInput.Name = "chkManualInput"
        Me.chkManualInput.Size = New System.Drawing.Size(102, 17)
        Me.chkManualInput.TabIndex = 8
        Me.chkManualInput.Text = "マニュアル操作"
        Me.chkManualInput.UseVisualStyleBackColor = True
        '
        'pnlSiki4
        '
        Me.pnlSiki4.BackColor = System.Drawing.Color.Transparent
        Me.pnlSiki4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSiki4.Controls.Add(Me.numSiki4_04)
        Me.pnlSiki4.Controls.Add(Me.numSiki4_03)
        Me.pnlSiki4.Controls.Add(Me.numSiki4_02)
        Me.pnlSiki4.Controls.Add(Me.numSiki4_01)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki4e3)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki404)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki403)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki4e2)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki402)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki4e1)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki401)
        Me.pnlSiki4.Controls.Add(Me.TlblBackColor4)
        Me.pnlSiki4.Location = New System.Drawing.Point(116, 275)
        Me.pnlSiki4.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki4.Name = "pnlSiki4"
        Me.pnlSiki4.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki4.TabIndex = 151
        '
        'numSiki4_04
        '
        Me.numSiki4_04.BackColor = System.Drawing.Color.LightGray
        Me.numSiki4_04.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField12.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki4_04.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField11, NumberIntegerPartDisplayField12})
        Me.numSiki4_04.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki4_04.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_04.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki4_04.Fields.IntegerPart.MinDigits = 1
        Me.numSiki4_04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki4_04.HighlightText = True
        Me.numSiki4_04.Location = New System.Drawing.Point(645, 24)
        Me.numSiki4_04.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki4_04.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki4_04.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki4_04.Name = "numSiki4_04"
        Me.numSiki4_04.ReadOnly = True
        Me.numSiki4_04.Size = New System.Drawing.Size(150, 20)
        Me.numSiki4_04.Spin.AllowSpin = False
        Me.numSiki4_04.TabIndex = 27
        Me.numSiki4_04.TabStop = False
        '
        'numSiki4_03
        '
        Me.numSiki4_03.BackColor = System.Drawing.Color.LightGray
        Me.numSiki4_03.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField15.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField15.MaxDigits = 2
        NumberDecimalPartDisplayField15.MinDigits = 2
        Me.numSiki4_03.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField15, NumberDecimalSeparatorDisplayField15, NumberDecimalPartDisplayField15})
        Me.numSiki4_03.Fields.DecimalPart.MaxDigits = 2
        Me.numSiki4_03.Fields.DecimalPart.MinDigits = 2
        Me.numSiki4_03.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numSiki4_03.Fields.IntegerPart.MaxDigits = 2
        Me.numSiki4_03.Fields.IntegerPart.MinDigits = 1
        Me.numSiki4_03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki4_03.HighlightText = True
        Me.numSiki4_03.Location = New System.Drawing.Point(484, 24)
        Me.numSiki4_03.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki4_03.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numSiki4_03.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numSiki4_03.Name = "numSiki4_03"
        Me.numSiki4_03.ReadOnly = True
        Me.numSiki4_03.Size = New System.Drawing.Size(47, 20)
        Me.numSiki4_03.Spin.AllowSpin = False
        Me.numSiki4_03.TabIndex = 26
        Me.numSiki4_03.TabStop = False
        '
        'numSiki4_02
        '
        Me.numSiki4_02.BackColor = System.Drawing.Color.LightGray
        Me.numSiki4_02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField17.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField20, NumberIntegerPartDisplayField17})
        Me.numSiki4_02.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki4_02.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_02.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki4_02.Fields.IntegerPart.MinDigits = 1
        Me.numSiki4_02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki4_02.HighlightText = True
        Me.numSiki4_02.Location = New System.Drawing.Point(149, 24)
        Me.numSiki4_02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki4_02.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki4_02.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki4_02.Name = "numSiki4_02"
        Me.numSiki4_02.ReadOnly = True
        Me.numSiki4_02.Size = New System.Drawing.Size(119, 20)
        Me.numSiki4_02.Spin.AllowSpin = False
        Me.numSiki4_02.TabIndex = 25
        Me.numSiki4_02.TabStop = False
        '
        'numSiki4_01
        '
        Me.numSiki4_01.BackColor = System.Drawing.Color.LightGray
        Me.numSiki4_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField19.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField23, NumberIntegerPartDisplayField19})
        Me.numSiki4_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki4_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki4_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki4_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki4_01.HighlightText = True
        Me.numSiki4_01.Location = New System.Drawing.Point(3, 24)
        Me.numSiki4_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki4_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki4_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki4_01.Name = "numSiki4_01"
        Me.numSiki4_01.ReadOnly = True
        Me.numSiki4_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki4_01.Spin.AllowSpin = False
        Me.numSiki4_01.TabIndex = 24
        Me.numSiki4_01.TabStop = False
        '
        'TlblSiki4e3
        '
        Me.TlblSiki4e3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki4e3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki4e3.Location = New System.Drawing.Point(614, 2)
        Me.TlblSiki4e3.Name = "TlblSiki4e3"
        Me.TlblSiki4e3.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki4e3.TabIndex = 120
        Me.TlblSiki4e3.Text = "＝"
        Me.TlblSiki4e3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki404
        '
        Me.TlblSiki404.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki404.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki404.Location = New System.Drawing.Point(660, 2)
        Me.TlblSiki404.Name = "TlblSiki404"
        Me.TlblSiki404.Size = New System.Drawing.Size(117, 18)
        Me.TlblSiki404.TabIndex = 119
        Me.TlblSiki404.Text = "必要保障額"
        Me.TlblSiki404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki403
        '
        Me.TlblSiki403.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki403.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki403.Location = New System.Drawing.Point(447, 2)
        Me.TlblSiki403.Name = "TlblSiki403"
        Me.TlblSiki403.Size = New System.Drawing.Size(119, 18)
        Me.TlblSiki403.TabIndex = 118
        Me.TlblSiki403.Text = "法人税考慮額"
        Me.TlblSiki403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki4e2
        '
        Me.TlblSiki4e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki4e2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki4e2.Location = New System.Drawing.Point(335, 2)
        Me.TlblSiki4e2.Name = "TlblSiki4e2"
        Me.TlblSiki4e2.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki4e2.TabIndex = 117
        Me.TlblSiki4e2.Text = "×"
        Me.TlblSiki4e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki402
        '
        Me.TlblSiki402.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki402.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki402.Location = New System.Drawing.Point(154, 2)
        Me.TlblSiki402.Name = "TlblSiki402"
        Me.TlblSiki402.Size = New System.Drawing.Size(120, 18)
        Me.TlblSiki402.TabIndex = 116
        Me.TlblSiki402.Text = "流動資産）"
        Me.TlblSiki402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki4e1
        '
        Me.TlblSiki4e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki4e1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki4e1.Location = New System.Drawing.Point(119, 2)
        Me.TlblSiki4e1.Name = "TlblSiki4e1"
        Me.TlblSiki4e1.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki4e1.TabIndex = 115
        Me.TlblSiki4e1.Text = "－"
        Me.TlblSiki4e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki401
        '
        Me.TlblSiki401.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki401.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki401.Location = New System.Drawing.Point(21, 2)
        Me.TlblSiki401.Name = "TlblSiki401"
        Me.TlblSiki401.Size = New System.Drawing.Size(77, 18)
        Me.TlblSiki401.TabIndex = 114
        Me.TlblSiki401.Text = "（負債総額"
        Me.TlblSiki401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblBackColor4
        '
        Me.TlblBackColor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblBackColor4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblBackColor4.Location = New System.Drawing.Point(0, 0)
        Me.TlblBackColor4.Name = "TlblBackColor4"
        Me.TlblBackColor4.Size = New System.Drawing.Size(802, 22)
        Me.TlblBackColor4.TabIndex = 121
        Me.TlblBackColor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSiki3
        '
        Me.pnlSiki3.BackColor = System.Drawing.Color.Transparent
        Me.pnlSiki3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSiki3.Controls.Add(Me.numSiki3_05)
        Me.pnlSiki3.Controls.Add(Me.numSiki3_03)
        Me.pnlSiki3.Controls.Add(Me.numSiki3_04)
        Me.pnlSiki3.Controls.Add(Me.numSiki3_02)
        Me.pnlSiki3.Controls.Add(Me.numSiki3_01)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki304)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3e3)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3e2)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3e4)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki305)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki303)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki302)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3e1)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki301)
        Me.pnlSiki3.Controls.Add(Me.TlblBackColor3)
        Me.pnlSiki3.Location = New System.Drawing.Point(116, 195)
        Me.pnlSiki3.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki3.Name = "pnlSiki3"
        Me.pnlSiki3.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki3.TabIndex = 150
        '
        'numSiki3_05
        '
        Me.numSiki3_05.BackColor = System.Drawing.Color.LightGray
        Me.numSiki3_05.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField20.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki3_05.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField19, NumberIntegerPartDisplayField20})
        Me.numSiki3_05.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_05.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_05.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_05.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_05.HighlightText = True
        Me.numSiki3_05.Location = New System.Drawing.Point(645, 24)
        Me.numSiki3_05.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki3_05.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_05.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_05.Name = "numSiki3_05"
        Me.numSiki3_05.ReadOnly = True
        Me.numSiki3_05.Size = New System.Drawing.Size(150, 20)
        Me.numSiki3_05.Spin.AllowSpin = False
        Me.numSiki3_05.TabIndex = 23
        Me.numSiki3_05.TabStop = False
        '
        'numSiki3_03
        '
        Me.numSiki3_03.BackColor = System.Drawing.Color.LightGray
        Me.numSiki3_03.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField22.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField39.MaxDigits = 2
        NumberDecimalPartDisplayField39.MinDigits = 2
        Me.numSiki3_03.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField22, NumberDecimalSeparatorDisplayField39, NumberDecimalPartDisplayField39})
        Me.numSiki3_03.Fields.DecimalPart.MaxDigits = 2
        Me.numSiki3_03.Fields.DecimalPart.MinDigits = 2
        Me.numSiki3_03.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numSiki3_03.Fields.IntegerPart.MaxDigits = 2
        Me.numSiki3_03.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_03.HighlightText = True
        Me.numSiki3_03.Location = New System.Drawing.Point(332, 24)
        Me.numSiki3_03.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki3_03.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numSiki3_03.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numSiki3_03.Name = "numSiki3_03"
        Me.numSiki3_03.ReadOnly = True
        Me.numSiki3_03.Size = New System.Drawing.Size(47, 20)
        Me.numSiki3_03.Spin.AllowSpin = False
        Me.numSiki3_03.TabIndex = 21
        Me.numSiki3_03.TabStop = False
        '
        'numSiki3_04
        '
        Me.numSiki3_04.BackColor = System.Drawing.Color.LightGray
        Me.numSiki3_04.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_04.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField6, NumberIntegerPartDisplayField2})
        Me.numSiki3_04.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_04.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_04.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_04.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_04.HighlightText = True
        Me.numSiki3_04.Location = New System.Drawing.Point(451, 24)
        Me.numSiki3_04.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki3_04.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_04.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_04.Name = "numSiki3_04"
        Me.numSiki3_04.ReadOnly = True
        Me.numSiki3_04.Size = New System.Drawing.Size(119, 20)
        Me.numSiki3_04.Spin.AllowSpin = False
        Me.numSiki3_04.TabIndex = 22
        Me.numSiki3_04.TabStop = False
        '
        'numSiki3_02
        '
        Me.numSiki3_02.BackColor = System.Drawing.Color.LightGray
        Me.numSiki3_02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField25.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField25, NumberIntegerPartDisplayField25})
        Me.numSiki3_02.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_02.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_02.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_02.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_02.HighlightText = True
        Me.numSiki3_02.Location = New System.Drawing.Point(149, 24)
        Me.numSiki3_02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki3_02.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_02.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_02.Name = "numSiki3_02"
        Me.numSiki3_02.ReadOnly = True
        Me.numSiki3_02.Size = New System.Drawing.Size(119, 20)
        Me.numSiki3_02.Spin.AllowSpin = False
        Me.numSiki3_02.TabIndex = 20
        Me.numSiki3_02.TabStop = False
        '
        'numSiki3_01
        '
        Me.numSiki3_01.BackColor = System.Drawing.Color.LightGray
        Me.numSiki3_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField7.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField27, NumberIntegerPartDisplayField7})
        Me.numSiki3_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_01.HighlightText = True
        Me.numSiki3_01.Location = New System.Drawing.Point(3, 24)
        Me.numSiki3_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki3_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_01.Name = "numSiki3_01"
        Me.numSiki3_01.ReadOnly = True
        Me.numSiki3_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki3_01.Spin.AllowSpin = False
        Me.numSiki3_01.TabIndex = 19
        Me.numSiki3_01.TabStop = False
        '
        'TlblSiki304
        '
        Me.TlblSiki304.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki304.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki304.Location = New System.Drawing.Point(440, 2)
        Me.TlblSiki304.Name = "TlblSiki304"
        Me.TlblSiki304.Size = New System.Drawing.Size(150, 18)
        Me.TlblSiki304.TabIndex = 140
        Me.TlblSiki304.Text = "従業員の年間給与総額"
        Me.TlblSiki304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki3e3
        '
        Me.TlblSiki3e3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki3e3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki3e3.Location = New System.Drawing.Point(407, 2)
        Me.TlblSiki3e3.Name = "TlblSiki3e3"
        Me.TlblSiki3e3.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki3e3.TabIndex = 139
        Me.TlblSiki3e3.Text = "＋"
        Me.TlblSiki3e3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki3e2
        '
        Me.TlblSiki3e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki3e2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki3e2.Location = New System.Drawing.Point(264, 2)
        Me.TlblSiki3e2.Name = "TlblSiki3e2"
        Me.TlblSiki3e2.Size = New System.Drawing.Size(28, 18)
        Me.TlblSiki3e2.TabIndex = 138
        Me.TlblSiki3e2.Text = "×"
        Me.TlblSiki3e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki3e4
        '
        Me.TlblSiki3e4.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki3e4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki3e4.Location = New System.Drawing.Point(614, 2)
        Me.TlblSiki3e4.Name = "TlblSiki3e4"
        Me.TlblSiki3e4.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki3e4.TabIndex = 120
        Me.TlblSiki3e4.Text = "＝"
        Me.TlblSiki3e4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki305
        '
        Me.TlblSiki305.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki305.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki305.Location = New System.Drawing.Point(660, 2)
        Me.TlblSiki305.Name = "TlblSiki305"
        Me.TlblSiki305.Size = New System.Drawing.Size(117, 18)
        Me.TlblSiki305.TabIndex = 119
        Me.TlblSiki305.Text = "必要保障額"
        Me.TlblSiki305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki303
        '
        Me.TlblSiki303.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki303.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki303.Location = New System.Drawing.Point(305, 2)
        Me.TlblSiki303.Name = "TlblSiki303"
        Me.TlblSiki303.Size = New System.Drawing.Size(99, 18)
        Me.TlblSiki303.TabIndex = 118
        Me.TlblSiki303.Text = "法人税考慮額"
        Me.TlblSiki303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki302
        '
        Me.TlblSiki302.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki302.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki302.Location = New System.Drawing.Point(153, 2)
        Me.TlblSiki302.Name = "TlblSiki302"
        Me.TlblSiki302.Size = New System.Drawing.Size(118, 18)
        Me.TlblSiki302.TabIndex = 116
        Me.TlblSiki302.Text = "固定負債）"
        Me.TlblSiki302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki3e1
        '
        Me.TlblSiki3e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki3e1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki3e1.Location = New System.Drawing.Point(119, 2)
        Me.TlblSiki3e1.Name = "TlblSiki3e1"
        Me.TlblSiki3e1.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki3e1.TabIndex = 115
        Me.TlblSiki3e1.Text = "＋"
        Me.TlblSiki3e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki301
        '
        Me.TlblSiki301.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki301.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki301.Location = New System.Drawing.Point(21, 2)
        Me.TlblSiki301.Name = "TlblSiki301"
        Me.TlblSiki301.Size = New System.Drawing.Size(77, 18)
        Me.TlblSiki301.TabIndex = 114
        Me.TlblSiki301.Text = "（流動負債"
        Me.TlblSiki301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblBackColor3
        '
        Me.TlblBackColor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblBackColor3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblBackColor3.Location = New System.Drawing.Point(0, 0)
        Me.TlblBackColor3.Name = "TlblBackColor3"
        Me.TlblBackColor3.Size = New System.Drawing.Size(832, 22)
        Me.TlblBackColor3.TabIndex = 121
        Me.TlblBackColor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSiki2
        '
        Me.pnlSiki2.BackColor = System.Drawing.Color.Transparent
        Me.pnlSiki2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSiki2.Controls.Add(Me.numSiki2_04)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki2e3)
        Me.pnlSiki2.Controls.Add(Me.numSiki2_05)
        Me.pnlSiki2.Controls.Add(Me.numSiki2_02)
        Me.pnlSiki2.Controls.Add(Me.numSiki2_03)
        Me.pnlSiki2.Controls.Add(Me.numSiki2_01)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki2e4)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki205)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki203)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki2e1)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki202)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki2e2)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki201)
        Me.pnlSiki2.Controls.Add(Me.TlblBackColor2)
        Me.pnlSiki2.Location = New System.Drawing.Point(116, 115)
        Me.pnlSiki2.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki2.Name = "pnlSiki2"
        Me.pnlSiki2.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki2.TabIndex = 149
        '
        'numSiki2_04
        '
        Me.numSiki2_04.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField16.GroupSizes = New Integer() {0}
        Me.numSiki2_04.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField9, NumberIntegerPartDisplayField16})
        Me.numSiki2_04.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki2_04.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numSiki2_04.Fields.IntegerPart.MaxDigits = 2
        Me.numSiki2_04.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_04.HighlightText = True
        Me.numSiki2_04.Location = New System.Drawing.Point(509, 24)
        Me.numSiki2_04.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki2_04.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numSiki2_04.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSiki2_04.Name = "numSiki2_04"
        Me.numSiki2_04.Size = New System.Drawing.Size(47, 20)
        Me.numSiki2_04.Spin.AllowSpin = False
        Me.numSiki2_04.TabIndex = 17
        Me.numSiki2_04.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSiki2_04.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'TlblSiki
        '
        Me.TlblSiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki.Location = New System.Drawing.Point(494, 2)
        Me.TlblSiki.Name = "TlblSiki"
        Me.TlblSiki.Size = New System.Drawing.Size(76, 18)
        Me.TlblSiki.TabIndex = 124
        Me.TlblSiki.Text = "必要月数"
        Me.TlblSiki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki2e3
        '
        Me.TlblSiki2e3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki2e3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki2e3.Location = New System.Drawing.Point(435, 2)
        Me.TlblSiki2e3.Name = "TlblSiki2e3"
        Me.TlblSiki2e3.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki2e3.TabIndex = 122
        Me.TlblSiki2e3.Text = "×"
        Me.TlblSiki2e3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numSiki2_05
        '
        Me.numSiki2_05.BackColor = System.Drawing.Color.LightGray
        Me.numSiki2_05.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki2_05.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField5, NumberIntegerPartDisplayField3})
        Me.numSiki2_05.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki2_05.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_05.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki2_05.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_05.HighlightText = True
        Me.numSiki2_05.Location = New System.Drawing.Point(645, 24)
        Me.numSiki2_05.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki2_05.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki2_05.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki2_05.Name = "numSiki2_05"
        Me.numSiki2_05.ReadOnly = True
        Me.numSiki2_05.Size = New System.Drawing.Size(150, 20)
        Me.numSiki2_05.Spin.AllowSpin = False
        Me.numSiki2_05.TabIndex = 18
        Me.numSiki2_05.TabStop = False
        '
        'numSiki2_02
        '
        Me.numSiki2_02.BackColor = System.Drawing.Color.LightGray
        Me.numSiki2_02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField14.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField19.MaxDigits = 2
        NumberDecimalPartDisplayField19.MinDigits = 2
        Me.numSiki2_02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField14, NumberDecimalSeparatorDisplayField19, NumberDecimalPartDisplayField19})
        Me.numSiki2_02.Fields.DecimalPart.MaxDigits = 2
        Me.numSiki2_02.Fields.DecimalPart.MinDigits = 2
        Me.numSiki2_02.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numSiki2_02.Fields.IntegerPart.MaxDigits = 2
        Me.numSiki2_02.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_02.HighlightText = True
        Me.numSiki2_02.Location = New System.Drawing.Point(197, 24)
        Me.numSiki2_02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki2_02.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numSiki2_02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numSiki2_02.Name = "numSiki2_02"
        Me.numSiki2_02.ReadOnly = True
        Me.numSiki2_02.Size = New System.Drawing.Size(47, 20)
        Me.numSiki2_02.Spin.AllowSpin = False
        Me.numSiki2_02.TabIndex = 15
        Me.numSiki2_02.TabStop = False
        '
        'numSiki2_03
        '
        Me.numSiki2_03.BackColor = System.Drawing.Color.LightGray
        Me.numSiki2_03.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField18.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_03.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField21, NumberIntegerPartDisplayField18})
        Me.numSiki2_03.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki2_03.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_03.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki2_03.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_03.HighlightText = True
        Me.numSiki2_03.Location = New System.Drawing.Point(319, 24)
        Me.numSiki2_03.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki2_03.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki2_03.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki2_03.Name = "numSiki2_03"
        Me.numSiki2_03.ReadOnly = True
        Me.numSiki2_03.Size = New System.Drawing.Size(119, 20)
        Me.numSiki2_03.Spin.AllowSpin = False
        Me.numSiki2_03.TabIndex = 16
        Me.numSiki2_03.TabStop = False
        '
        'numSiki2_01
        '
        Me.numSiki2_01.BackColor = System.Drawing.Color.LightGray
        Me.numSiki2_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField21.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField24, NumberIntegerPartDisplayField21})
        Me.numSiki2_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki2_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki2_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_01.HighlightText = True
        Me.numSiki2_01.Location = New System.Drawing.Point(3, 24)
        Me.numSiki2_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki2_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki2_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki2_01.Name = "numSiki2_01"
        Me.numSiki2_01.ReadOnly = True
        Me.numSiki2_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki2_01.Spin.AllowSpin = False
        Me.numSiki2_01.TabIndex = 14
        Me.numSiki2_01.TabStop = False
        '
        'TlblSiki2e4
        '
        Me.TlblSiki2e4.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki2e4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki2e4.Location = New System.Drawing.Point(614, 2)
        Me.TlblSiki2e4.Name = "TlblSiki2e4"
        Me.TlblSiki2e4.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki2e4.TabIndex = 120
        Me.TlblSiki2e4.Text = "＝"
        Me.TlblSiki2e4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki205
        '
        Me.TlblSiki205.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki205.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki205.Location = New System.Drawing.Point(660, 2)
        Me.TlblSiki205.Name = "TlblSiki205"
        Me.TlblSiki205.Size = New System.Drawing.Size(117, 18)
        Me.TlblSiki205.TabIndex = 119
        Me.TlblSiki205.Text = "必要保障額"
        Me.TlblSiki205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki203
        '
        Me.TlblSiki203.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki203.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki203.Location = New System.Drawing.Point(160, 2)
        Me.TlblSiki203.Name = "TlblSiki203"
        Me.TlblSiki203.Size = New System.Drawing.Size(119, 18)
        Me.TlblSiki203.TabIndex = 118
        Me.TlblSiki203.Text = "法人税考慮額"
        Me.TlblSiki203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki2e1
        '
        Me.TlblSiki2e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki2e1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki2e1.Location = New System.Drawing.Point(120, 2)
        Me.TlblSiki2e1.Name = "TlblSiki2e1"
        Me.TlblSiki2e1.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki2e1.TabIndex = 117
        Me.TlblSiki2e1.Text = "×"
        Me.TlblSiki2e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki202
        '
        Me.TlblSiki202.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki202.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki202.Location = New System.Drawing.Point(346, 2)
        Me.TlblSiki202.Name = "TlblSiki202"
        Me.TlblSiki202.Size = New System.Drawing.Size(67, 18)
        Me.TlblSiki202.TabIndex = 116
        Me.TlblSiki202.Text = "月売上高"
        Me.TlblSiki202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki2e2
        '
        Me.TlblSiki2e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki2e2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki2e2.Location = New System.Drawing.Point(291, 2)
        Me.TlblSiki2e2.Name = "TlblSiki2e2"
        Me.TlblSiki2e2.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki2e2.TabIndex = 115
        Me.TlblSiki2e2.Text = "＋"
        Me.TlblSiki2e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki201
        '
        Me.TlblSiki201.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki201.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki201.Location = New System.Drawing.Point(24, 2)
        Me.TlblSiki201.Name = "TlblSiki201"
        Me.TlblSiki201.Size = New System.Drawing.Size(77, 18)
        Me.TlblSiki201.TabIndex = 114
        Me.TlblSiki201.Text = "負債総額"
        Me.TlblSiki201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblBackColor2
        '
        Me.TlblBackColor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblBackColor2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblBackColor2.Location = New System.Drawing.Point(0, 0)
        Me.TlblBackColor2.Name = "TlblBackColor2"
        Me.TlblBackColor2.Size = New System.Drawing.Size(832, 22)
        Me.TlblBackColor2.TabIndex = 121
        Me.TlblBackColor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSiki1
        '
        Me.pnlSiki1.BackColor = System.Drawing.Color.Transparent
        Me.pnlSiki1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSiki1.Controls.Add(Me.numSiki1_04)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_02)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_03)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_01)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki1e3)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki104)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki102)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki1e1)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki103)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki1e2)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki101)
        Me.pnlSiki1.Controls.Add(Me.TlblBackColor1)
        Me.pnlSiki1.Location = New System.Drawing.Point(116, 35)
        Me.pnlSiki1.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki1.Name = "pnlSiki1"
        Me.pnlSiki1.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki1.TabIndex = 147
        '
        'numSiki1_04
        '
        Me.numSiki1_04.BackColor = System.Drawing.Color.LightGray
        Me.numSiki1_04.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField24.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki1_04.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField26, NumberIntegerPartDisplayField24})
        Me.numSiki1_04.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_04.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_04.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_04.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_04.HighlightText = True
        Me.numSiki1_04.Location = New System.Drawing.Point(644, 24)
        Me.numSiki1_04.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki1_04.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_04.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_04.Name = "numSiki1_04"
        Me.numSiki1_04.ReadOnly = True
        Me.numSiki1_04.Size = New System.Drawing.Size(150, 20)
        Me.numSiki1_04.Spin.AllowSpin = False
        Me.numSiki1_04.TabIndex = 13
        Me.numSiki1_04.TabStop = False
        '
        'numSiki1_02
        '
        Me.numSiki1_02.BackColor = System.Drawing.Color.LightGray
        Me.numSiki1_02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField13.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField29.MaxDigits = 2
        NumberDecimalPartDisplayField29.MinDigits = 2
        Me.numSiki1_02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField28, NumberIntegerPartDisplayField13, NumberDecimalSeparatorDisplayField29, NumberDecimalPartDisplayField29})
        Me.numSiki1_02.Fields.DecimalPart.MaxDigits = 2
        Me.numSiki1_02.Fields.DecimalPart.MinDigits = 2
        Me.numSiki1_02.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numSiki1_02.Fields.IntegerPart.MaxDigits = 2
        Me.numSiki1_02.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_02.HighlightText = True
        Me.numSiki1_02.Location = New System.Drawing.Point(196, 24)
        Me.numSiki1_02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki1_02.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numSiki1_02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numSiki1_02.Name = "numSiki1_02"
        Me.numSiki1_02.ReadOnly = True
        Me.numSiki1_02.Size = New System.Drawing.Size(47, 20)
        Me.numSiki1_02.Spin.AllowSpin = False
        Me.numSiki1_02.TabIndex = 11
        Me.numSiki1_02.TabStop = False
        '
        'numSiki1_03
        '
        Me.numSiki1_03.BackColor = System.Drawing.Color.LightGray
        Me.numSiki1_03.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField23.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_03.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField29, NumberIntegerPartDisplayField23})
        Me.numSiki1_03.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_03.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_03.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_03.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_03.HighlightText = True
        Me.numSiki1_03.Location = New System.Drawing.Point(450, 24)
        Me.numSiki1_03.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki1_03.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_03.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_03.Name = "numSiki1_03"
        Me.numSiki1_03.ReadOnly = True
        Me.numSiki1_03.Size = New System.Drawing.Size(119, 20)
        Me.numSiki1_03.Spin.AllowSpin = False
        Me.numSiki1_03.TabIndex = 12
        Me.numSiki1_03.TabStop = False
        '
        'numSiki1_01
        '
        Me.numSiki1_01.BackColor = System.Drawing.Color.LightGray
        Me.numSiki1_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField10.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignField13, NumberIntegerPartDisplayField10})
        Me.numSiki1_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_01.HighlightText = True
        Me.numSiki1_01.Location = New System.Drawing.Point(2, 24)
        Me.numSiki1_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Keep
        Me.numSiki1_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_01.Name = "numSiki1_01"
        Me.numSiki1_01.ReadOnly = True
        Me.numSiki1_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki1_01.Spin.AllowSpin = False
        Me.numSiki1_01.TabIndex = 10
        Me.numSiki1_01.TabStop = False
        '
        'TlblSiki1e3
        '
        Me.TlblSiki1e3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki1e3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki1e3.Location = New System.Drawing.Point(613, 2)
        Me.TlblSiki1e3.Name = "TlblSiki1e3"
        Me.TlblSiki1e3.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki1e3.TabIndex = 120
        Me.TlblSiki1e3.Text = "＝"
        Me.TlblSiki1e3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki104
        '
        Me.TlblSiki104.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki104.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki104.Location = New System.Drawing.Point(659, 2)
        Me.TlblSiki104.Name = "TlblSiki104"
        Me.TlblSiki104.Size = New System.Drawing.Size(117, 18)
        Me.TlblSiki104.TabIndex = 119
        Me.TlblSiki104.Text = "必要保障額"
        Me.TlblSiki104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki102
        '
        Me.TlblSiki102.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki102.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki102.Location = New System.Drawing.Point(159, 2)
        Me.TlblSiki102.Name = "TlblSiki102"
        Me.TlblSiki102.Size = New System.Drawing.Size(119, 18)
        Me.TlblSiki102.TabIndex = 118
        Me.TlblSiki102.Text = "法人税考慮額"
        Me.TlblSiki102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki1e1
        '
        Me.TlblSiki1e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki1e1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki1e1.Location = New System.Drawing.Point(119, 2)
        Me.TlblSiki1e1.Name = "TlblSiki1e1"
        Me.TlblSiki1e1.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki1e1.TabIndex = 117
        Me.TlblSiki1e1.Text = "×"
        Me.TlblSiki1e1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki103
        '
        Me.TlblSiki103.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki103.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki103.Location = New System.Drawing.Point(439, 2)
        Me.TlblSiki103.Name = "TlblSiki103"
        Me.TlblSiki103.Size = New System.Drawing.Size(144, 18)
        Me.TlblSiki103.TabIndex = 116
        Me.TlblSiki103.Text = "従業員の年間給与総額"
        Me.TlblSiki103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki1e2
        '
        Me.TlblSiki1e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki1e2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki1e2.Location = New System.Drawing.Point(334, 2)
        Me.TlblSiki1e2.Name = "TlblSiki1e2"
        Me.TlblSiki1e2.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki1e2.TabIndex = 115
        Me.TlblSiki1e2.Text = "＋"
        Me.TlblSiki1e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki101
        '
        Me.TlblSiki101.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki101.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki101.Location = New System.Drawing.Point(23, 2)
        Me.TlblSiki101.Name = "TlblSiki101"
        Me.TlblSiki101.Size = New System.Drawing.Size(77, 18)
        Me.TlblSiki101.TabIndex = 114
        Me.TlblSiki101.Text = "流動負債"
        Me.TlblSiki101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblBackColor1
        '
        Me.TlblBackColor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblBackColor1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblBackColor1.Location = New System.Drawing.Point(0, 0)
        Me.TlblBackColor1.Name = "TlblBackColor1"
        Me.TlblBackColor1.Size = New System.Drawing.Size(820, 22)
        Me.TlblBackColor1.TabIndex = 121
        Me.TlblBackColor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblCalc4
        '
        Me.TlblCalc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblCalc4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblCalc4.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblCalc4.Location = New System.Drawing.Point(40, 275)
        Me.TlblCalc4.Name = "TlblCalc4"
        Me.TlblCalc4.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc4.TabIndex = 101
        Me.TlblCalc4.Text = "【計算式４】"
        Me.TlblCalc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblCalc3
        '
        Me.TlblCalc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblCalc3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblCalc3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblCalc3.Location = New System.Drawing.Point(41, 195)
        Me.TlblCalc3.Name = "TlblCalc3"
        Me.TlblCalc3.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc3.TabIndex = 100
        Me.TlblCalc3.Text = "【計算式３】"
        Me.TlblCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblCalc2
        '
        Me.TlblCalc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblCalc2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblCalc2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblCalc2.Location = New System.Drawing.Point(41, 115)
        Me.TlblCalc2.Name = "TlblCalc2"
        Me.TlblCalc2.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc2.TabIndex = 99
        Me.TlblCalc2.Text = "【計算式２】"
        Me.TlblCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblCalc1
        '
        Me.TlblCalc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblCalc1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblCalc1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblCalc1.Location = New System.Drawing.Point(41, 35)
        Me.TlblCalc1.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblCalc1.Name = "TlblCalc1"
        Me.TlblCalc1.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc1.TabIndex = 98
        Me.TlblCalc1.Text = "【計算式１】"
        Me.TlblCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmJigHoshou01
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmJigHoshou01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlArea3.ResumeLayout(False)
        CType(Me.numResult03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numResult02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numResult01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlArea2.ResumeLayout(False)
        Me.grpCalc.ResumeLayout(False)
        Me.grpCalc.PerformLayout()
        CType(Me.cboUseValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlArea1.ResumeLayout(False)
        Me.pnlArea1.PerformLayout()
        Me.pnlSiki4.ResumeLayout(False)
        CType(Me.numSiki4_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki4_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki4_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki4_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSiki3.ResumeLayout(False)
        CType(Me.numSiki3_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki3_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki3_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki3_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSiki2.ResumeLayout(False)
        CType(Me.numSiki2_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki2_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki2_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki2_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSiki1.ResumeLayout(False)
        CType(Me.numSiki1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki1_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
