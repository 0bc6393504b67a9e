Partial Class frmKabuGaisan
    Inherits RiskAnalysis.frmBaseForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NumberIntegerPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField1 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField2 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField3 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField4 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField4 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField5 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField6 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField2 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField5 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField7 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField6 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField8 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField7 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField9 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField8 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField10 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField9 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField11 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField10 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField12 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField11 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField13 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField14 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField3 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblBlock = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnlKabuGaisan_Detail = New System.Windows.Forms.Panel()
        Me.tabGaisan = New GrapeCity.Win.Containers.GcTabControl()
        Me.GcTabPage1 = New GrapeCity.Win.Containers.GcTabPage()
        Me.pnlGuide = New System.Windows.Forms.Panel()
        Me.GcTabPage2 = New GrapeCity.Win.Containers.GcTabPage()
        Me.pnlJyunsisan = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.pnlHoyuKabusikiWariai1 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.numHoyuKabusikiWariai1 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHoyuKabusikiWariai1 = New System.Windows.Forms.Label()
        Me.pnlHoyuKabusiki = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numHoyuKabusiki = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHoyuKabusiki = New System.Windows.Forms.Label()
        Me.pnlHakkouKabusiki = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numHakkouKabusiki = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHakkouKabusiki = New System.Windows.Forms.Label()
        Me.pnlSihon = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numSihon = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSihon = New System.Windows.Forms.Label()
        Me.pnlHusai = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numHusai = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHusai = New System.Windows.Forms.Label()
        Me.pnlHoyuKabusikiWariai2 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numHoyuKabusikiWariai2 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHoyuKabusikiWariai2 = New System.Windows.Forms.Label()
        Me.pnlSisan = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numSisan = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSisan = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblTitleSisan02 = New System.Windows.Forms.Label()
        Me.lblTitleSisan01 = New System.Windows.Forms.Label()
        Me.btnBackToJyunsisanInit = New System.Windows.Forms.Button()
        Me.GcTabPage3 = New GrapeCity.Win.Containers.GcTabPage()
        Me.pnlHukumieki = New System.Windows.Forms.Panel()
        Me.pnlHukumieki2 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.numHukumieki2 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHukumieki2 = New System.Windows.Forms.Label()
        Me.pnlHukumieki1 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.numHukumieki1 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblHukumieki1 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.pnlEtcJika = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.numEtcJika = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblEtcJika = New System.Windows.Forms.Label()
        Me.pnlEtcBoka = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.numEtcBoka = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblEtcBoka = New System.Windows.Forms.Label()
        Me.TlblEtc = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.pnlTotiJika = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.numTotiJika = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblTotiJika = New System.Windows.Forms.Label()
        Me.pnlTotiBoka = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TlblTotiBoka = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numTotiBoka = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblToti = New System.Windows.Forms.Label()
        Me.pnlHoujinzei1 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.numHoujinzei1 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TlblHoujinzei1 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblLine3 = New System.Windows.Forms.Label()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.lblTitleHukumi02 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblCase2 = New System.Windows.Forms.Label()
        Me.lblCase1 = New System.Windows.Forms.Label()
        Me.lblTitleHukumi01 = New System.Windows.Forms.Label()
        Me.btnBackToHukumiekiInit = New System.Windows.Forms.Button()
        Me.pnlKabuGaisan_Detail.SuspendLayout()
        Me.tabGaisan.SuspendLayout()
        Me.GcTabPage1.SuspendLayout()
        Me.GcTabPage2.SuspendLayout()
        Me.pnlJyunsisan.SuspendLayout()
        Me.pnlHoyuKabusikiWariai1.SuspendLayout()
        CType(Me.numHoyuKabusikiWariai1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHoyuKabusiki.SuspendLayout()
        CType(Me.numHoyuKabusiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHakkouKabusiki.SuspendLayout()
        CType(Me.numHakkouKabusiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSihon.SuspendLayout()
        CType(Me.numSihon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHusai.SuspendLayout()
        CType(Me.numHusai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHoyuKabusikiWariai2.SuspendLayout()
        CType(Me.numHoyuKabusikiWariai2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSisan.SuspendLayout()
        CType(Me.numSisan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcTabPage3.SuspendLayout()
        Me.pnlHukumieki.SuspendLayout()
        Me.pnlHukumieki2.SuspendLayout()
        CType(Me.numHukumieki2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHukumieki1.SuspendLayout()
        CType(Me.numHukumieki1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.pnlEtcJika.SuspendLayout()
        CType(Me.numEtcJika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEtcBoka.SuspendLayout()
        CType(Me.numEtcBoka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.pnlTotiJika.SuspendLayout()
        CType(Me.numTotiJika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTotiBoka.SuspendLayout()
        CType(Me.numTotiBoka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHoujinzei1.SuspendLayout()
        CType(Me.numHoujinzei1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(792, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(190, 25)
        Me.btnSave.TabIndex = 900
        Me.btnSave.Text = "結果の保存"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lblBlock
        '
        Me.lblBlock.BackColor = System.Drawing.Color.Black
        Me.lblBlock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBlock.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBlock.Location = New System.Drawing.Point(12, 9)
        Me.lblBlock.Name = "lblBlock"
        Me.lblBlock.Size = New System.Drawing.Size(10, 35)
        Me.lblBlock.TabIndex = 164
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(30, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(702, 30)
        Me.lblOperation.TabIndex = 165
        Me.lblOperation.Text = "個別シミュレーション ＞ 自社株概算評価額"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlKabuGaisan_Detail
        '
        Me.pnlKabuGaisan_Detail.BackColor = System.Drawing.Color.Transparent
        Me.pnlKabuGaisan_Detail.Controls.Add(Me.tabGaisan)
        Me.pnlKabuGaisan_Detail.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKabuGaisan_Detail.Location = New System.Drawing.Point(0, 60)
        Me.pnlKabuGaisan_Detail.Name = "pnlKabuGaisan_Detail"
        Me.pnlKabuGaisan_Detail.Size = New System.Drawing.Size(993, 525)
        Me.pnlKabuGaisan_Detail.TabIndex = 168
        '
        'tabGaisan
        '
        Me.tabGaisan.Appearance = CType(11, GrapeCity.Win.Containers.TabAppearance)
        Me.tabGaisan.BackColor = System.Drawing.Color.White
        Me.tabGaisan.Cursor = System.Windows.Forms.Cursors.Default
        Me.tabGaisan.Font = CType(New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Font)
        Me.tabGaisan.Location = New System.Drawing.Point(3, 3)
        Me.tabGaisan.Name = "tabGaisan"
        Me.tabGaisan.Size = New System.Drawing.Size(986, 512)
        Me.tabGaisan.TabIndex = 0
        Me.tabGaisan.TabPages.Add(Me.GcTabPage1)
        Me.tabGaisan.TabPages.Add(Me.GcTabPage2)
        Me.tabGaisan.TabPages.Add(Me.GcTabPage3)
        Me.tabGaisan.TabStyle = New GrapeCity.Win.Containers.TabStyle(System.Drawing.Color.Empty, System.Drawing.Color.Empty, Nothing, CType(0, GrapeCity.Win.Common.TextEffect), CType(0, GrapeCity.Win.Common.TextHAlign), CType(0, GrapeCity.Win.Common.TextVAlign), CType(0, GrapeCity.Win.Common.ImageAlign), CType(0, GrapeCity.Win.Common.TextWrapMode), CType(0, GrapeCity.Win.Common.EllipsisMode), Nothing, Nothing, New GrapeCity.Win.Common.Margins(0, 0, 0, 0), New System.Drawing.Size(75, 27))
        Me.tabGaisan.TransparentBackground = True
        '
        'GcTabPage1
        '
        Me.GcTabPage1.Controls.Add(Me.pnlGuide)
        Me.GcTabPage1.Location = New System.Drawing.Point(4, 30)
        Me.GcTabPage1.Name = "GcTabPage1"
        Me.GcTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage1.Size = New System.Drawing.Size(978, 478)
        Me.GcTabPage1.TabIndex = 0
        Me.GcTabPage1.Text = "概要"
        Me.GcTabPage1.UseVisualStyleBackColor = True
        '
        'pnlGuide
        '
        Me.pnlGuide.AutoScroll = True
        Me.pnlGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGuide.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlGuide.Location = New System.Drawing.Point(3, 3)
        Me.pnlGuide.Name = "pnlGuide"
        Me.pnlGuide.Size = New System.Drawing.Size(972, 472)
        Me.pnlGuide.TabIndex = 0
        '
        'GcTabPage2
        '
        Me.GcTabPage2.Controls.Add(Me.pnlJyunsisan)
        Me.GcTabPage2.Location = New System.Drawing.Point(4, 30)
        Me.GcTabPage2.Name = "GcTabPage2"
        Me.GcTabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage2.Size = New System.Drawing.Size(978, 478)
        Me.GcTabPage2.TabIndex = 1
        Me.GcTabPage2.Text = "純資産方式"
        Me.GcTabPage2.UseVisualStyleBackColor = True
        '
        'pnlJyunsisan
        '
        Me.pnlJyunsisan.AutoSize = True
        Me.pnlJyunsisan.BackColor = System.Drawing.Color.Transparent
        Me.pnlJyunsisan.Controls.Add(Me.Label50)
        Me.pnlJyunsisan.Controls.Add(Me.pnlHoyuKabusikiWariai1)
        Me.pnlJyunsisan.Controls.Add(Me.pnlHoyuKabusiki)
        Me.pnlJyunsisan.Controls.Add(Me.pnlHakkouKabusiki)
        Me.pnlJyunsisan.Controls.Add(Me.pnlSihon)
        Me.pnlJyunsisan.Controls.Add(Me.pnlHusai)
        Me.pnlJyunsisan.Controls.Add(Me.pnlHoyuKabusikiWariai2)
        Me.pnlJyunsisan.Controls.Add(Me.pnlSisan)
        Me.pnlJyunsisan.Controls.Add(Me.Label49)
        Me.pnlJyunsisan.Controls.Add(Me.lblTitleSisan02)
        Me.pnlJyunsisan.Controls.Add(Me.lblTitleSisan01)
        Me.pnlJyunsisan.Controls.Add(Me.btnBackToJyunsisanInit)
        Me.pnlJyunsisan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlJyunsisan.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlJyunsisan.Location = New System.Drawing.Point(3, 3)
        Me.pnlJyunsisan.Name = "pnlJyunsisan"
        Me.pnlJyunsisan.Size = New System.Drawing.Size(972, 472)
        Me.pnlJyunsisan.TabIndex = 1
        '
        'Label50
        '
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Location = New System.Drawing.Point(36, 323)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(598, 58)
        Me.Label50.TabIndex = 925
        Me.Label50.Text = "　※「発行済株式総数」に入力がない場合、現在株価（概算）は算出できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※ABC全てに値が入力されている場合、経営者保有株式割合は「B/A」の値が優先されます。"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHoyuKabusikiWariai1
        '
        Me.pnlHoyuKabusikiWariai1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHoyuKabusikiWariai1.Controls.Add(Me.Label45)
        Me.pnlHoyuKabusikiWariai1.Controls.Add(Me.numHoyuKabusikiWariai1)
        Me.pnlHoyuKabusikiWariai1.Controls.Add(Me.TlblHoyuKabusikiWariai1)
        Me.pnlHoyuKabusikiWariai1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHoyuKabusikiWariai1.Location = New System.Drawing.Point(36, 245)
        Me.pnlHoyuKabusikiWariai1.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlHoyuKabusikiWariai1.Name = "pnlHoyuKabusikiWariai1"
        Me.pnlHoyuKabusikiWariai1.Size = New System.Drawing.Size(440, 33)
        Me.pnlHoyuKabusikiWariai1.TabIndex = 215
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(373, 7)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 17)
        Me.Label45.TabIndex = 221
        Me.Label45.Text = "％"
        '
        'numHoyuKabusikiWariai1
        '
        Me.numHoyuKabusikiWariai1.BackColor = System.Drawing.Color.LightGray
        Me.numHoyuKabusikiWariai1.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 3, 0}
        NumberDecimalPartDisplayField1.MaxDigits = 1
        NumberDecimalPartDisplayField1.MinDigits = 1
        Me.numHoyuKabusikiWariai1.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField1, NumberDecimalSeparatorDisplayField1, NumberDecimalPartDisplayField1})
        Me.numHoyuKabusikiWariai1.Fields.DecimalPart.MaxDigits = 1
        Me.numHoyuKabusikiWariai1.Fields.DecimalPart.MinDigits = 1
        Me.numHoyuKabusikiWariai1.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHoyuKabusikiWariai1.Fields.IntegerPart.MaxDigits = 12
        Me.numHoyuKabusikiWariai1.Fields.IntegerPart.MinDigits = 1
        Me.numHoyuKabusikiWariai1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHoyuKabusikiWariai1.HighlightText = True
        Me.numHoyuKabusikiWariai1.Location = New System.Drawing.Point(248, 4)
        Me.numHoyuKabusikiWariai1.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHoyuKabusikiWariai1.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 65536})
        Me.numHoyuKabusikiWariai1.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147418112})
        Me.numHoyuKabusikiWariai1.Name = "numHoyuKabusikiWariai1"
        Me.numHoyuKabusikiWariai1.PopUpCalculator.Cursor = System.Windows.Forms.Cursors.Default
        Me.numHoyuKabusikiWariai1.ReadOnly = True
        Me.numHoyuKabusikiWariai1.Size = New System.Drawing.Size(118, 24)
        Me.numHoyuKabusikiWariai1.Spin.AllowSpin = False
        Me.numHoyuKabusikiWariai1.TabIndex = 220
        Me.numHoyuKabusikiWariai1.TabStop = False
        '
        'TlblHoyuKabusikiWariai1
        '
        Me.TlblHoyuKabusikiWariai1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHoyuKabusikiWariai1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHoyuKabusikiWariai1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHoyuKabusikiWariai1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHoyuKabusikiWariai1.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHoyuKabusikiWariai1.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHoyuKabusikiWariai1.Name = "TlblHoyuKabusikiWariai1"
        Me.TlblHoyuKabusikiWariai1.Size = New System.Drawing.Size(220, 33)
        Me.TlblHoyuKabusikiWariai1.TabIndex = 112
        Me.TlblHoyuKabusikiWariai1.Text = "経営者保有株式割合（B/A）"
        Me.TlblHoyuKabusikiWariai1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHoyuKabusiki
        '
        Me.pnlHoyuKabusiki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHoyuKabusiki.Controls.Add(Me.Label44)
        Me.pnlHoyuKabusiki.Controls.Add(Me.Label16)
        Me.pnlHoyuKabusiki.Controls.Add(Me.numHoyuKabusiki)
        Me.pnlHoyuKabusiki.Controls.Add(Me.TlblHoyuKabusiki)
        Me.pnlHoyuKabusiki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHoyuKabusiki.Location = New System.Drawing.Point(36, 213)
        Me.pnlHoyuKabusiki.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlHoyuKabusiki.Name = "pnlHoyuKabusiki"
        Me.pnlHoyuKabusiki.Size = New System.Drawing.Size(440, 33)
        Me.pnlHoyuKabusiki.TabIndex = 214
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(373, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 17)
        Me.Label44.TabIndex = 221
        Me.Label44.Text = "株"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(223, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 17)
        Me.Label16.TabIndex = 219
        Me.Label16.Text = "B"
        '
        'numHoyuKabusiki
        '
        Me.numHoyuKabusiki.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHoyuKabusiki.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField2})
        Me.numHoyuKabusiki.Fields.DecimalPart.MaxDigits = 0
        Me.numHoyuKabusiki.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHoyuKabusiki.Fields.IntegerPart.MaxDigits = 12
        Me.numHoyuKabusiki.Fields.IntegerPart.MinDigits = 1
        Me.numHoyuKabusiki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHoyuKabusiki.HighlightText = True
        Me.numHoyuKabusiki.Location = New System.Drawing.Point(248, 4)
        Me.numHoyuKabusiki.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHoyuKabusiki.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHoyuKabusiki.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHoyuKabusiki.Name = "numHoyuKabusiki"
        Me.numHoyuKabusiki.Size = New System.Drawing.Size(119, 24)
        Me.numHoyuKabusiki.Spin.AllowSpin = False
        Me.numHoyuKabusiki.TabIndex = 220
        '
        'TlblHoyuKabusiki
        '
        Me.TlblHoyuKabusiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHoyuKabusiki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHoyuKabusiki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHoyuKabusiki.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHoyuKabusiki.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHoyuKabusiki.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHoyuKabusiki.Name = "TlblHoyuKabusiki"
        Me.TlblHoyuKabusiki.Size = New System.Drawing.Size(220, 33)
        Me.TlblHoyuKabusiki.TabIndex = 111
        Me.TlblHoyuKabusiki.Text = "経営者保有株式数"
        Me.TlblHoyuKabusiki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHakkouKabusiki
        '
        Me.pnlHakkouKabusiki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHakkouKabusiki.Controls.Add(Me.Label43)
        Me.pnlHakkouKabusiki.Controls.Add(Me.Label15)
        Me.pnlHakkouKabusiki.Controls.Add(Me.numHakkouKabusiki)
        Me.pnlHakkouKabusiki.Controls.Add(Me.TlblHakkouKabusiki)
        Me.pnlHakkouKabusiki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHakkouKabusiki.Location = New System.Drawing.Point(36, 181)
        Me.pnlHakkouKabusiki.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlHakkouKabusiki.Name = "pnlHakkouKabusiki"
        Me.pnlHakkouKabusiki.Size = New System.Drawing.Size(440, 33)
        Me.pnlHakkouKabusiki.TabIndex = 213
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(373, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 17)
        Me.Label43.TabIndex = 220
        Me.Label43.Text = "株"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(223, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 17)
        Me.Label15.TabIndex = 218
        Me.Label15.Text = "A"
        '
        'numHakkouKabusiki
        '
        Me.numHakkouKabusiki.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHakkouKabusiki.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField2, NumberIntegerPartDisplayField3})
        Me.numHakkouKabusiki.Fields.DecimalPart.MaxDigits = 0
        Me.numHakkouKabusiki.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHakkouKabusiki.Fields.IntegerPart.MaxDigits = 12
        Me.numHakkouKabusiki.Fields.IntegerPart.MinDigits = 1
        Me.numHakkouKabusiki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHakkouKabusiki.HighlightText = True
        Me.numHakkouKabusiki.Location = New System.Drawing.Point(248, 4)
        Me.numHakkouKabusiki.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHakkouKabusiki.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHakkouKabusiki.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHakkouKabusiki.Name = "numHakkouKabusiki"
        Me.numHakkouKabusiki.Size = New System.Drawing.Size(119, 24)
        Me.numHakkouKabusiki.Spin.AllowSpin = False
        Me.numHakkouKabusiki.TabIndex = 219
        '
        'TlblHakkouKabusiki
        '
        Me.TlblHakkouKabusiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHakkouKabusiki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHakkouKabusiki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHakkouKabusiki.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHakkouKabusiki.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHakkouKabusiki.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHakkouKabusiki.Name = "TlblHakkouKabusiki"
        Me.TlblHakkouKabusiki.Size = New System.Drawing.Size(220, 33)
        Me.TlblHakkouKabusiki.TabIndex = 110
        Me.TlblHakkouKabusiki.Text = "発行株式総数"
        Me.TlblHakkouKabusiki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSihon
        '
        Me.pnlSihon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSihon.Controls.Add(Me.Label39)
        Me.pnlSihon.Controls.Add(Me.Label14)
        Me.pnlSihon.Controls.Add(Me.numSihon)
        Me.pnlSihon.Controls.Add(Me.TlblSihon)
        Me.pnlSihon.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSihon.Location = New System.Drawing.Point(36, 105)
        Me.pnlSihon.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSihon.Name = "pnlSihon"
        Me.pnlSihon.Size = New System.Drawing.Size(440, 33)
        Me.pnlSihon.TabIndex = 212
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(373, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 17)
        Me.Label39.TabIndex = 227
        Me.Label39.Text = "千円"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(223, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 17)
        Me.Label14.TabIndex = 225
        Me.Label14.Text = "③"
        '
        'numSihon
        '
        Me.numSihon.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField4.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSihon.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField3, NumberIntegerPartDisplayField4})
        Me.numSihon.Fields.DecimalPart.MaxDigits = 0
        Me.numSihon.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSihon.Fields.IntegerPart.MaxDigits = 12
        Me.numSihon.Fields.IntegerPart.MinDigits = 1
        Me.numSihon.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSihon.HighlightText = True
        Me.numSihon.Location = New System.Drawing.Point(248, 4)
        Me.numSihon.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numSihon.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSihon.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSihon.Name = "numSihon"
        Me.numSihon.Size = New System.Drawing.Size(119, 24)
        Me.numSihon.Spin.AllowSpin = False
        Me.numSihon.TabIndex = 226
        '
        'TlblSihon
        '
        Me.TlblSihon.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSihon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblSihon.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblSihon.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSihon.Location = New System.Drawing.Point(-1, -1)
        Me.TlblSihon.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblSihon.Name = "TlblSihon"
        Me.TlblSihon.Size = New System.Drawing.Size(220, 33)
        Me.TlblSihon.TabIndex = 107
        Me.TlblSihon.Text = "資本金"
        Me.TlblSihon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHusai
        '
        Me.pnlHusai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHusai.Controls.Add(Me.Label4)
        Me.pnlHusai.Controls.Add(Me.Label13)
        Me.pnlHusai.Controls.Add(Me.numHusai)
        Me.pnlHusai.Controls.Add(Me.TlblHusai)
        Me.pnlHusai.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHusai.Location = New System.Drawing.Point(36, 73)
        Me.pnlHusai.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlHusai.Name = "pnlHusai"
        Me.pnlHusai.Size = New System.Drawing.Size(440, 33)
        Me.pnlHusai.TabIndex = 211
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(373, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 17)
        Me.Label4.TabIndex = 226
        Me.Label4.Text = "千円"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(223, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 17)
        Me.Label13.TabIndex = 224
        Me.Label13.Text = "②"
        '
        'numHusai
        '
        Me.numHusai.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField5.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHusai.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField4, NumberIntegerPartDisplayField5})
        Me.numHusai.Fields.DecimalPart.MaxDigits = 0
        Me.numHusai.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHusai.Fields.IntegerPart.MaxDigits = 12
        Me.numHusai.Fields.IntegerPart.MinDigits = 1
        Me.numHusai.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHusai.HighlightText = True
        Me.numHusai.Location = New System.Drawing.Point(248, 4)
        Me.numHusai.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHusai.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHusai.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHusai.Name = "numHusai"
        Me.numHusai.Size = New System.Drawing.Size(119, 24)
        Me.numHusai.Spin.AllowSpin = False
        Me.numHusai.TabIndex = 225
        '
        'TlblHusai
        '
        Me.TlblHusai.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHusai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHusai.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHusai.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHusai.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHusai.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHusai.Name = "TlblHusai"
        Me.TlblHusai.Size = New System.Drawing.Size(220, 33)
        Me.TlblHusai.TabIndex = 106
        Me.TlblHusai.Text = "負債の部　合計"
        Me.TlblHusai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHoyuKabusikiWariai2
        '
        Me.pnlHoyuKabusikiWariai2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHoyuKabusikiWariai2.Controls.Add(Me.Label46)
        Me.pnlHoyuKabusikiWariai2.Controls.Add(Me.Label17)
        Me.pnlHoyuKabusikiWariai2.Controls.Add(Me.numHoyuKabusikiWariai2)
        Me.pnlHoyuKabusikiWariai2.Controls.Add(Me.TlblHoyuKabusikiWariai2)
        Me.pnlHoyuKabusikiWariai2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHoyuKabusikiWariai2.Location = New System.Drawing.Point(36, 277)
        Me.pnlHoyuKabusikiWariai2.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlHoyuKabusikiWariai2.Name = "pnlHoyuKabusikiWariai2"
        Me.pnlHoyuKabusikiWariai2.Size = New System.Drawing.Size(440, 33)
        Me.pnlHoyuKabusikiWariai2.TabIndex = 216
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(373, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 17)
        Me.Label46.TabIndex = 223
        Me.Label46.Text = "％"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(223, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 17)
        Me.Label17.TabIndex = 221
        Me.Label17.Text = "C"
        '
        'numHoyuKabusikiWariai2
        '
        Me.numHoyuKabusikiWariai2.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField6.GroupSizes = New Integer() {3, 3, 3, 0}
        NumberDecimalPartDisplayField2.MaxDigits = 1
        NumberDecimalPartDisplayField2.MinDigits = 1
        Me.numHoyuKabusikiWariai2.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField6, NumberDecimalSeparatorDisplayField2, NumberDecimalPartDisplayField2})
        Me.numHoyuKabusikiWariai2.Fields.DecimalPart.MaxDigits = 1
        Me.numHoyuKabusikiWariai2.Fields.DecimalPart.MinDigits = 1
        Me.numHoyuKabusikiWariai2.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHoyuKabusikiWariai2.Fields.IntegerPart.MaxDigits = 12
        Me.numHoyuKabusikiWariai2.Fields.IntegerPart.MinDigits = 1
        Me.numHoyuKabusikiWariai2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHoyuKabusikiWariai2.HighlightText = True
        Me.numHoyuKabusikiWariai2.Location = New System.Drawing.Point(248, 4)
        Me.numHoyuKabusikiWariai2.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHoyuKabusikiWariai2.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.numHoyuKabusikiWariai2.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.numHoyuKabusikiWariai2.Name = "numHoyuKabusikiWariai2"
        Me.numHoyuKabusikiWariai2.Size = New System.Drawing.Size(119, 24)
        Me.numHoyuKabusikiWariai2.Spin.AllowSpin = False
        Me.numHoyuKabusikiWariai2.TabIndex = 222
        '
        'TlblHoyuKabusikiWariai2
        '
        Me.TlblHoyuKabusikiWariai2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHoyuKabusikiWariai2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHoyuKabusikiWariai2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHoyuKabusikiWariai2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHoyuKabusikiWariai2.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHoyuKabusikiWariai2.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHoyuKabusikiWariai2.Name = "TlblHoyuKabusikiWariai2"
        Me.TlblHoyuKabusikiWariai2.Size = New System.Drawing.Size(220, 33)
        Me.TlblHoyuKabusikiWariai2.TabIndex = 113
        Me.TlblHoyuKabusikiWariai2.Text = "経営者保有株式割合"
        Me.TlblHoyuKabusikiWariai2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSisan
        '
        Me.pnlSisan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSisan.Controls.Add(Me.Label3)
        Me.pnlSisan.Controls.Add(Me.Label12)
        Me.pnlSisan.Controls.Add(Me.numSisan)
        Me.pnlSisan.Controls.Add(Me.TlblSisan)
        Me.pnlSisan.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSisan.Location = New System.Drawing.Point(36, 41)
        Me.pnlSisan.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlSisan.Name = "pnlSisan"
        Me.pnlSisan.Size = New System.Drawing.Size(440, 33)
        Me.pnlSisan.TabIndex = 210
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(373, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 17)
        Me.Label3.TabIndex = 225
        Me.Label3.Text = "千円"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(223, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 17)
        Me.Label12.TabIndex = 223
        Me.Label12.Text = "①"
        '
        'numSisan
        '
        Me.numSisan.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField7.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSisan.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField5, NumberIntegerPartDisplayField7})
        Me.numSisan.Fields.DecimalPart.MaxDigits = 0
        Me.numSisan.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSisan.Fields.IntegerPart.MaxDigits = 12
        Me.numSisan.Fields.IntegerPart.MinDigits = 1
        Me.numSisan.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSisan.HighlightText = True
        Me.numSisan.Location = New System.Drawing.Point(248, 4)
        Me.numSisan.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numSisan.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSisan.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSisan.Name = "numSisan"
        Me.numSisan.Size = New System.Drawing.Size(119, 24)
        Me.numSisan.Spin.AllowSpin = False
        Me.numSisan.TabIndex = 224
        '
        'TlblSisan
        '
        Me.TlblSisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSisan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblSisan.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblSisan.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSisan.Location = New System.Drawing.Point(-1, -1)
        Me.TlblSisan.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblSisan.Name = "TlblSisan"
        Me.TlblSisan.Size = New System.Drawing.Size(220, 33)
        Me.TlblSisan.TabIndex = 104
        Me.TlblSisan.Text = "資産の部　合計"
        Me.TlblSisan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(33, 417)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(825, 38)
        Me.Label49.TabIndex = 917
        Me.Label49.Text = "初期設定の財務情報で「期中データを使用しない」を選択したとしても、期中の予算/比例配分の数値が" & _
    "使用されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、数値は手入力で修正することもできます。"
        '
        'lblTitleSisan02
        '
        Me.lblTitleSisan02.BackColor = System.Drawing.Color.Blue
        Me.lblTitleSisan02.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleSisan02.ForeColor = System.Drawing.Color.White
        Me.lblTitleSisan02.Location = New System.Drawing.Point(32, 152)
        Me.lblTitleSisan02.Name = "lblTitleSisan02"
        Me.lblTitleSisan02.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitleSisan02.Size = New System.Drawing.Size(808, 24)
        Me.lblTitleSisan02.TabIndex = 10
        Me.lblTitleSisan02.Text = "その他決算書から取得していただく情報"
        Me.lblTitleSisan02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitleSisan01
        '
        Me.lblTitleSisan01.BackColor = System.Drawing.Color.Blue
        Me.lblTitleSisan01.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleSisan01.ForeColor = System.Drawing.Color.White
        Me.lblTitleSisan01.Location = New System.Drawing.Point(32, 12)
        Me.lblTitleSisan01.Name = "lblTitleSisan01"
        Me.lblTitleSisan01.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitleSisan01.Size = New System.Drawing.Size(808, 24)
        Me.lblTitleSisan01.TabIndex = 9
        Me.lblTitleSisan01.Text = "貸借対照表（B/S）から取得していただく情報"
        Me.lblTitleSisan01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBackToJyunsisanInit
        '
        Me.btnBackToJyunsisanInit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBackToJyunsisanInit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackToJyunsisanInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackToJyunsisanInit.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBackToJyunsisanInit.Location = New System.Drawing.Point(846, 12)
        Me.btnBackToJyunsisanInit.Name = "btnBackToJyunsisanInit"
        Me.btnBackToJyunsisanInit.Size = New System.Drawing.Size(120, 25)
        Me.btnBackToJyunsisanInit.TabIndex = 200
        Me.btnBackToJyunsisanInit.Text = "初期値に戻す"
        Me.btnBackToJyunsisanInit.UseVisualStyleBackColor = False
        '
        'GcTabPage3
        '
        Me.GcTabPage3.Controls.Add(Me.pnlHukumieki)
        Me.GcTabPage3.Location = New System.Drawing.Point(4, 30)
        Me.GcTabPage3.Name = "GcTabPage3"
        Me.GcTabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.GcTabPage3.Size = New System.Drawing.Size(978, 478)
        Me.GcTabPage3.TabIndex = 2
        Me.GcTabPage3.Text = "含み益方式"
        Me.GcTabPage3.UseVisualStyleBackColor = True
        '
        'pnlHukumieki
        '
        Me.pnlHukumieki.BackColor = System.Drawing.Color.Transparent
        Me.pnlHukumieki.Controls.Add(Me.pnlHukumieki2)
        Me.pnlHukumieki.Controls.Add(Me.pnlHukumieki1)
        Me.pnlHukumieki.Controls.Add(Me.Panel14)
        Me.pnlHukumieki.Controls.Add(Me.Panel11)
        Me.pnlHukumieki.Controls.Add(Me.pnlHoujinzei1)
        Me.pnlHukumieki.Controls.Add(Me.Label54)
        Me.pnlHukumieki.Controls.Add(Me.Label48)
        Me.pnlHukumieki.Controls.Add(Me.lblLine3)
        Me.pnlHukumieki.Controls.Add(Me.lblLine2)
        Me.pnlHukumieki.Controls.Add(Me.lblLine1)
        Me.pnlHukumieki.Controls.Add(Me.lblTitleHukumi02)
        Me.pnlHukumieki.Controls.Add(Me.Label35)
        Me.pnlHukumieki.Controls.Add(Me.lblCase2)
        Me.pnlHukumieki.Controls.Add(Me.lblCase1)
        Me.pnlHukumieki.Controls.Add(Me.lblTitleHukumi01)
        Me.pnlHukumieki.Controls.Add(Me.btnBackToHukumiekiInit)
        Me.pnlHukumieki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHukumieki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHukumieki.Location = New System.Drawing.Point(3, 3)
        Me.pnlHukumieki.Name = "pnlHukumieki"
        Me.pnlHukumieki.Size = New System.Drawing.Size(972, 472)
        Me.pnlHukumieki.TabIndex = 2
        '
        'pnlHukumieki2
        '
        Me.pnlHukumieki2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHukumieki2.Controls.Add(Me.Label53)
        Me.pnlHukumieki2.Controls.Add(Me.Label33)
        Me.pnlHukumieki2.Controls.Add(Me.numHukumieki2)
        Me.pnlHukumieki2.Controls.Add(Me.TlblHukumieki2)
        Me.pnlHukumieki2.Location = New System.Drawing.Point(454, 217)
        Me.pnlHukumieki2.Name = "pnlHukumieki2"
        Me.pnlHukumieki2.Size = New System.Drawing.Size(370, 33)
        Me.pnlHukumieki2.TabIndex = 313
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(307, 7)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(34, 17)
        Me.Label53.TabIndex = 916
        Me.Label53.Text = "千円"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(155, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 17)
        Me.Label33.TabIndex = 914
        Me.Label33.Text = "⑧"
        '
        'numHukumieki2
        '
        Me.numHukumieki2.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField8.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHukumieki2.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField6, NumberIntegerPartDisplayField8})
        Me.numHukumieki2.Fields.DecimalPart.MaxDigits = 0
        Me.numHukumieki2.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHukumieki2.Fields.IntegerPart.MaxDigits = 12
        Me.numHukumieki2.Fields.IntegerPart.MinDigits = 1
        Me.numHukumieki2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHukumieki2.HighlightText = True
        Me.numHukumieki2.Location = New System.Drawing.Point(182, 4)
        Me.numHukumieki2.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHukumieki2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHukumieki2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHukumieki2.Name = "numHukumieki2"
        Me.numHukumieki2.Size = New System.Drawing.Size(119, 24)
        Me.numHukumieki2.Spin.AllowSpin = False
        Me.numHukumieki2.TabIndex = 915
        '
        'TlblHukumieki2
        '
        Me.TlblHukumieki2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHukumieki2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHukumieki2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHukumieki2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHukumieki2.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHukumieki2.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHukumieki2.Name = "TlblHukumieki2"
        Me.TlblHukumieki2.Size = New System.Drawing.Size(152, 33)
        Me.TlblHukumieki2.TabIndex = 913
        Me.TlblHukumieki2.Text = "含み益合計"
        Me.TlblHukumieki2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHukumieki1
        '
        Me.pnlHukumieki1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHukumieki1.Controls.Add(Me.Label52)
        Me.pnlHukumieki1.Controls.Add(Me.Label32)
        Me.pnlHukumieki1.Controls.Add(Me.numHukumieki1)
        Me.pnlHukumieki1.Controls.Add(Me.TlblHukumieki1)
        Me.pnlHukumieki1.Location = New System.Drawing.Point(36, 217)
        Me.pnlHukumieki1.Name = "pnlHukumieki1"
        Me.pnlHukumieki1.Size = New System.Drawing.Size(370, 33)
        Me.pnlHukumieki1.TabIndex = 312
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(307, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 17)
        Me.Label52.TabIndex = 915
        Me.Label52.Text = "千円"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(155, 7)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 17)
        Me.Label32.TabIndex = 913
        Me.Label32.Text = "⑧"
        '
        'numHukumieki1
        '
        Me.numHukumieki1.BackColor = System.Drawing.Color.LightGray
        Me.numHukumieki1.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField9.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHukumieki1.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField7, NumberIntegerPartDisplayField9})
        Me.numHukumieki1.Fields.DecimalPart.MaxDigits = 0
        Me.numHukumieki1.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHukumieki1.Fields.IntegerPart.MaxDigits = 12
        Me.numHukumieki1.Fields.IntegerPart.MinDigits = 1
        Me.numHukumieki1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHukumieki1.HighlightText = True
        Me.numHukumieki1.Location = New System.Drawing.Point(182, 4)
        Me.numHukumieki1.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHukumieki1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHukumieki1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHukumieki1.Name = "numHukumieki1"
        Me.numHukumieki1.ReadOnly = True
        Me.numHukumieki1.Size = New System.Drawing.Size(119, 24)
        Me.numHukumieki1.Spin.AllowSpin = False
        Me.numHukumieki1.TabIndex = 914
        Me.numHukumieki1.TabStop = False
        '
        'TlblHukumieki1
        '
        Me.TlblHukumieki1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHukumieki1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHukumieki1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHukumieki1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHukumieki1.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHukumieki1.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHukumieki1.Name = "TlblHukumieki1"
        Me.TlblHukumieki1.Size = New System.Drawing.Size(152, 33)
        Me.TlblHukumieki1.TabIndex = 912
        Me.TlblHukumieki1.Text = "含み益合計"
        Me.TlblHukumieki1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.pnlEtcJika)
        Me.Panel14.Controls.Add(Me.pnlEtcBoka)
        Me.Panel14.Controls.Add(Me.TlblEtc)
        Me.Panel14.Location = New System.Drawing.Point(36, 141)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(370, 65)
        Me.Panel14.TabIndex = 311
        '
        'pnlEtcJika
        '
        Me.pnlEtcJika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEtcJika.Controls.Add(Me.Label51)
        Me.pnlEtcJika.Controls.Add(Me.Label30)
        Me.pnlEtcJika.Controls.Add(Me.numEtcJika)
        Me.pnlEtcJika.Controls.Add(Me.TlblEtcJika)
        Me.pnlEtcJika.Location = New System.Drawing.Point(101, 31)
        Me.pnlEtcJika.Name = "pnlEtcJika"
        Me.pnlEtcJika.Size = New System.Drawing.Size(270, 33)
        Me.pnlEtcJika.TabIndex = 2
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(205, 7)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 17)
        Me.Label51.TabIndex = 914
        Me.Label51.Text = "千円"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(53, 7)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 17)
        Me.Label30.TabIndex = 912
        Me.Label30.Text = "⑦"
        '
        'numEtcJika
        '
        Me.numEtcJika.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField10.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numEtcJika.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField8, NumberIntegerPartDisplayField10})
        Me.numEtcJika.Fields.DecimalPart.MaxDigits = 0
        Me.numEtcJika.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numEtcJika.Fields.IntegerPart.MaxDigits = 12
        Me.numEtcJika.Fields.IntegerPart.MinDigits = 1
        Me.numEtcJika.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numEtcJika.HighlightText = True
        Me.numEtcJika.Location = New System.Drawing.Point(80, 4)
        Me.numEtcJika.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numEtcJika.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numEtcJika.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numEtcJika.Name = "numEtcJika"
        Me.numEtcJika.Size = New System.Drawing.Size(119, 24)
        Me.numEtcJika.Spin.AllowSpin = False
        Me.numEtcJika.TabIndex = 913
        '
        'TlblEtcJika
        '
        Me.TlblEtcJika.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblEtcJika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblEtcJika.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblEtcJika.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblEtcJika.Location = New System.Drawing.Point(-1, -1)
        Me.TlblEtcJika.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblEtcJika.Name = "TlblEtcJika"
        Me.TlblEtcJika.Size = New System.Drawing.Size(50, 33)
        Me.TlblEtcJika.TabIndex = 911
        Me.TlblEtcJika.Text = "時価"
        Me.TlblEtcJika.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlEtcBoka
        '
        Me.pnlEtcBoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEtcBoka.Controls.Add(Me.Label42)
        Me.pnlEtcBoka.Controls.Add(Me.Label29)
        Me.pnlEtcBoka.Controls.Add(Me.numEtcBoka)
        Me.pnlEtcBoka.Controls.Add(Me.TlblEtcBoka)
        Me.pnlEtcBoka.Location = New System.Drawing.Point(101, -1)
        Me.pnlEtcBoka.Name = "pnlEtcBoka"
        Me.pnlEtcBoka.Size = New System.Drawing.Size(270, 33)
        Me.pnlEtcBoka.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(205, 7)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 17)
        Me.Label42.TabIndex = 913
        Me.Label42.Text = "千円"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(53, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 17)
        Me.Label29.TabIndex = 911
        Me.Label29.Text = "⑥"
        '
        'numEtcBoka
        '
        Me.numEtcBoka.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField11.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numEtcBoka.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField9, NumberIntegerPartDisplayField11})
        Me.numEtcBoka.Fields.DecimalPart.MaxDigits = 0
        Me.numEtcBoka.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numEtcBoka.Fields.IntegerPart.MaxDigits = 12
        Me.numEtcBoka.Fields.IntegerPart.MinDigits = 1
        Me.numEtcBoka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numEtcBoka.HighlightText = True
        Me.numEtcBoka.Location = New System.Drawing.Point(80, 4)
        Me.numEtcBoka.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numEtcBoka.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numEtcBoka.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numEtcBoka.Name = "numEtcBoka"
        Me.numEtcBoka.Size = New System.Drawing.Size(119, 24)
        Me.numEtcBoka.Spin.AllowSpin = False
        Me.numEtcBoka.TabIndex = 912
        '
        'TlblEtcBoka
        '
        Me.TlblEtcBoka.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblEtcBoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblEtcBoka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblEtcBoka.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblEtcBoka.Location = New System.Drawing.Point(-1, -1)
        Me.TlblEtcBoka.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblEtcBoka.Name = "TlblEtcBoka"
        Me.TlblEtcBoka.Size = New System.Drawing.Size(50, 33)
        Me.TlblEtcBoka.TabIndex = 910
        Me.TlblEtcBoka.Text = "簿価"
        Me.TlblEtcBoka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblEtc
        '
        Me.TlblEtc.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblEtc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblEtc.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblEtc.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblEtc.Location = New System.Drawing.Point(-1, -1)
        Me.TlblEtc.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblEtc.Name = "TlblEtc"
        Me.TlblEtc.Size = New System.Drawing.Size(103, 65)
        Me.TlblEtc.TabIndex = 219
        Me.TlblEtc.Text = "その他" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（有価証券等）"
        Me.TlblEtc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.pnlTotiJika)
        Me.Panel11.Controls.Add(Me.pnlTotiBoka)
        Me.Panel11.Controls.Add(Me.TlblToti)
        Me.Panel11.Location = New System.Drawing.Point(36, 72)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(370, 65)
        Me.Panel11.TabIndex = 310
        '
        'pnlTotiJika
        '
        Me.pnlTotiJika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTotiJika.Controls.Add(Me.Label41)
        Me.pnlTotiJika.Controls.Add(Me.Label28)
        Me.pnlTotiJika.Controls.Add(Me.numTotiJika)
        Me.pnlTotiJika.Controls.Add(Me.TlblTotiJika)
        Me.pnlTotiJika.Location = New System.Drawing.Point(101, 31)
        Me.pnlTotiJika.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTotiJika.Name = "pnlTotiJika"
        Me.pnlTotiJika.Size = New System.Drawing.Size(270, 33)
        Me.pnlTotiJika.TabIndex = 2
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(205, 7)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 17)
        Me.Label41.TabIndex = 912
        Me.Label41.Text = "千円"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(53, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(21, 17)
        Me.Label28.TabIndex = 910
        Me.Label28.Text = "⑤"
        '
        'numTotiJika
        '
        Me.numTotiJika.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField12.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numTotiJika.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField10, NumberIntegerPartDisplayField12})
        Me.numTotiJika.Fields.DecimalPart.MaxDigits = 0
        Me.numTotiJika.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numTotiJika.Fields.IntegerPart.MaxDigits = 12
        Me.numTotiJika.Fields.IntegerPart.MinDigits = 1
        Me.numTotiJika.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numTotiJika.HighlightText = True
        Me.numTotiJika.Location = New System.Drawing.Point(80, 4)
        Me.numTotiJika.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numTotiJika.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numTotiJika.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numTotiJika.Name = "numTotiJika"
        Me.numTotiJika.Size = New System.Drawing.Size(119, 24)
        Me.numTotiJika.Spin.AllowSpin = False
        Me.numTotiJika.TabIndex = 911
        '
        'TlblTotiJika
        '
        Me.TlblTotiJika.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblTotiJika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblTotiJika.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblTotiJika.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblTotiJika.Location = New System.Drawing.Point(-1, -1)
        Me.TlblTotiJika.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblTotiJika.Name = "TlblTotiJika"
        Me.TlblTotiJika.Size = New System.Drawing.Size(50, 33)
        Me.TlblTotiJika.TabIndex = 909
        Me.TlblTotiJika.Text = "時価"
        Me.TlblTotiJika.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlTotiBoka
        '
        Me.pnlTotiBoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTotiBoka.Controls.Add(Me.Label40)
        Me.pnlTotiBoka.Controls.Add(Me.TlblTotiBoka)
        Me.pnlTotiBoka.Controls.Add(Me.Label20)
        Me.pnlTotiBoka.Controls.Add(Me.numTotiBoka)
        Me.pnlTotiBoka.Location = New System.Drawing.Point(101, -1)
        Me.pnlTotiBoka.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTotiBoka.Name = "pnlTotiBoka"
        Me.pnlTotiBoka.Size = New System.Drawing.Size(270, 33)
        Me.pnlTotiBoka.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(205, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 17)
        Me.Label40.TabIndex = 911
        Me.Label40.Text = "千円"
        '
        'TlblTotiBoka
        '
        Me.TlblTotiBoka.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblTotiBoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblTotiBoka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblTotiBoka.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblTotiBoka.Location = New System.Drawing.Point(-1, -1)
        Me.TlblTotiBoka.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblTotiBoka.Name = "TlblTotiBoka"
        Me.TlblTotiBoka.Size = New System.Drawing.Size(50, 33)
        Me.TlblTotiBoka.TabIndex = 909
        Me.TlblTotiBoka.Text = "簿価"
        Me.TlblTotiBoka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(53, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 17)
        Me.Label20.TabIndex = 908
        Me.Label20.Text = "④"
        '
        'numTotiBoka
        '
        Me.numTotiBoka.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField13.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numTotiBoka.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField11, NumberIntegerPartDisplayField13})
        Me.numTotiBoka.Fields.DecimalPart.MaxDigits = 0
        Me.numTotiBoka.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numTotiBoka.Fields.IntegerPart.MaxDigits = 12
        Me.numTotiBoka.Fields.IntegerPart.MinDigits = 1
        Me.numTotiBoka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numTotiBoka.HighlightText = True
        Me.numTotiBoka.Location = New System.Drawing.Point(80, 4)
        Me.numTotiBoka.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numTotiBoka.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numTotiBoka.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numTotiBoka.Name = "numTotiBoka"
        Me.numTotiBoka.Size = New System.Drawing.Size(119, 24)
        Me.numTotiBoka.Spin.AllowSpin = False
        Me.numTotiBoka.TabIndex = 910
        '
        'TlblToti
        '
        Me.TlblToti.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblToti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblToti.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblToti.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblToti.Location = New System.Drawing.Point(-1, -1)
        Me.TlblToti.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblToti.Name = "TlblToti"
        Me.TlblToti.Size = New System.Drawing.Size(103, 65)
        Me.TlblToti.TabIndex = 105
        Me.TlblToti.Text = "土地"
        Me.TlblToti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHoujinzei1
        '
        Me.pnlHoujinzei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHoujinzei1.Controls.Add(Me.Label47)
        Me.pnlHoujinzei1.Controls.Add(Me.numHoujinzei1)
        Me.pnlHoujinzei1.Controls.Add(Me.Label37)
        Me.pnlHoujinzei1.Controls.Add(Me.TlblHoujinzei1)
        Me.pnlHoujinzei1.Location = New System.Drawing.Point(36, 399)
        Me.pnlHoujinzei1.Name = "pnlHoujinzei1"
        Me.pnlHoujinzei1.Size = New System.Drawing.Size(370, 33)
        Me.pnlHoujinzei1.TabIndex = 314
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(307, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(21, 17)
        Me.Label47.TabIndex = 909
        Me.Label47.Text = "％"
        '
        'numHoujinzei1
        '
        Me.numHoujinzei1.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField14.GroupSizes = New Integer() {3, 3, 3, 0}
        NumberDecimalPartDisplayField3.MaxDigits = 1
        NumberDecimalPartDisplayField3.MinDigits = 1
        Me.numHoujinzei1.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField14, NumberDecimalSeparatorDisplayField3, NumberDecimalPartDisplayField3})
        Me.numHoujinzei1.Fields.DecimalPart.MaxDigits = 1
        Me.numHoujinzei1.Fields.DecimalPart.MinDigits = 1
        Me.numHoujinzei1.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHoujinzei1.Fields.IntegerPart.MaxDigits = 12
        Me.numHoujinzei1.Fields.IntegerPart.MinDigits = 1
        Me.numHoujinzei1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHoujinzei1.HighlightText = True
        Me.numHoujinzei1.Location = New System.Drawing.Point(254, 4)
        Me.numHoujinzei1.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numHoujinzei1.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.numHoujinzei1.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.numHoujinzei1.Name = "numHoujinzei1"
        Me.numHoujinzei1.Size = New System.Drawing.Size(47, 24)
        Me.numHoujinzei1.Spin.AllowSpin = False
        Me.numHoujinzei1.TabIndex = 908
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(155, 7)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 17)
        Me.Label37.TabIndex = 907
        Me.Label37.Text = "⑨"
        '
        'TlblHoujinzei1
        '
        Me.TlblHoujinzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblHoujinzei1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblHoujinzei1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblHoujinzei1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblHoujinzei1.Location = New System.Drawing.Point(-1, -1)
        Me.TlblHoujinzei1.Margin = New System.Windows.Forms.Padding(1)
        Me.TlblHoujinzei1.Name = "TlblHoujinzei1"
        Me.TlblHoujinzei1.Size = New System.Drawing.Size(152, 33)
        Me.TlblHoujinzei1.TabIndex = 906
        Me.TlblHoujinzei1.Text = "法人税の実効税率"
        Me.TlblHoujinzei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Location = New System.Drawing.Point(36, 275)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(598, 83)
        Me.Label54.TabIndex = 917
        Me.Label54.Text = "　※時価が分からない場合は、「お客様（社長）の予想・見込み」などの概算値で入力ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※ケース①の「含み" & _
    "益　合計」は④～⑦の値を元に自動的に計算されます。（入力はできません。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　また、株価・時価、どちらか片方のみ入力の場合" & _
    "は、その含み益を「0円」として計算します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　※ケース①・②ともに値が入力されている場合、ケース②の「含み益　合" & _
    "計」が優先されます。"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(33, 436)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(825, 38)
        Me.Label48.TabIndex = 916
        Me.Label48.Text = "初期設定の財務情報で「期中データを使用しない」を選択したとしても、期中の予算/比例配分の数値が" & _
    "使用されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、数値は手入力で修正することもできます。"
        '
        'lblLine3
        '
        Me.lblLine3.BackColor = System.Drawing.Color.Black
        Me.lblLine3.Location = New System.Drawing.Point(430, 41)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Size = New System.Drawing.Size(2, 210)
        Me.lblLine3.TabIndex = 915
        '
        'lblLine2
        '
        Me.lblLine2.BackColor = System.Drawing.Color.Black
        Me.lblLine2.Location = New System.Drawing.Point(30, 211)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(800, 2)
        Me.lblLine2.TabIndex = 914
        '
        'lblLine1
        '
        Me.lblLine1.BackColor = System.Drawing.Color.Black
        Me.lblLine1.Location = New System.Drawing.Point(30, 66)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(800, 2)
        Me.lblLine1.TabIndex = 913
        '
        'lblTitleHukumi02
        '
        Me.lblTitleHukumi02.BackColor = System.Drawing.Color.Blue
        Me.lblTitleHukumi02.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleHukumi02.ForeColor = System.Drawing.Color.White
        Me.lblTitleHukumi02.Location = New System.Drawing.Point(32, 370)
        Me.lblTitleHukumi02.Name = "lblTitleHukumi02"
        Me.lblTitleHukumi02.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitleHukumi02.Size = New System.Drawing.Size(808, 24)
        Me.lblTitleHukumi02.TabIndex = 235
        Me.lblTitleHukumi02.Text = "含み益に対する法人税等"
        Me.lblTitleHukumi02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(204, 252)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(151, 17)
        Me.Label35.TabIndex = 234
        Me.Label35.Text = "（⑤－④）＋（⑦－⑥）"
        '
        'lblCase2
        '
        Me.lblCase2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCase2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCase2.ForeColor = System.Drawing.Color.White
        Me.lblCase2.Location = New System.Drawing.Point(454, 41)
        Me.lblCase2.Name = "lblCase2"
        Me.lblCase2.Size = New System.Drawing.Size(370, 20)
        Me.lblCase2.TabIndex = 214
        Me.lblCase2.Text = "ケース②：含み益　合計のみ入力"
        Me.lblCase2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCase1
        '
        Me.lblCase1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCase1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCase1.ForeColor = System.Drawing.Color.White
        Me.lblCase1.Location = New System.Drawing.Point(36, 41)
        Me.lblCase1.Name = "lblCase1"
        Me.lblCase1.Size = New System.Drawing.Size(370, 20)
        Me.lblCase1.TabIndex = 213
        Me.lblCase1.Text = "ケース①：土地などの時価・簿価を入力"
        Me.lblCase1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitleHukumi01
        '
        Me.lblTitleHukumi01.BackColor = System.Drawing.Color.Blue
        Me.lblTitleHukumi01.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleHukumi01.ForeColor = System.Drawing.Color.White
        Me.lblTitleHukumi01.Location = New System.Drawing.Point(32, 12)
        Me.lblTitleHukumi01.Name = "lblTitleHukumi01"
        Me.lblTitleHukumi01.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitleHukumi01.Size = New System.Drawing.Size(808, 24)
        Me.lblTitleHukumi01.TabIndex = 10
        Me.lblTitleHukumi01.Text = "含み益の算出"
        Me.lblTitleHukumi01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBackToHukumiekiInit
        '
        Me.btnBackToHukumiekiInit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBackToHukumiekiInit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackToHukumiekiInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackToHukumiekiInit.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBackToHukumiekiInit.Location = New System.Drawing.Point(846, 12)
        Me.btnBackToHukumiekiInit.Name = "btnBackToHukumiekiInit"
        Me.btnBackToHukumiekiInit.Size = New System.Drawing.Size(120, 25)
        Me.btnBackToHukumiekiInit.TabIndex = 300
        Me.btnBackToHukumiekiInit.Text = "初期値に戻す"
        Me.btnBackToHukumiekiInit.UseVisualStyleBackColor = False
        '
        'frmKabuGaisan
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.pnlKabuGaisan_Detail)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblBlock)
        Me.Controls.Add(Me.lblOperation)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmKabuGaisan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlKabuGaisan_Detail.ResumeLayout(False)
        Me.tabGaisan.ResumeLayout(False)
        Me.GcTabPage1.ResumeLayout(False)
        Me.GcTabPage2.ResumeLayout(False)
        Me.GcTabPage2.PerformLayout()
        Me.pnlJyunsisan.ResumeLayout(False)
        Me.pnlHoyuKabusikiWariai1.ResumeLayout(False)
        Me.pnlHoyuKabusikiWariai1.PerformLayout()
        CType(Me.numHoyuKabusikiWariai1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHoyuKabusiki.ResumeLayout(False)
        Me.pnlHoyuKabusiki.PerformLayout()
        CType(Me.numHoyuKabusiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHakkouKabusiki.ResumeLayout(False)
        Me.pnlHakkouKabusiki.PerformLayout()
        CType(Me.numHakkouKabusiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSihon.ResumeLayout(False)
        Me.pnlSihon.PerformLayout()
        CType(Me.numSihon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHusai.ResumeLayout(False)
        Me.pnlHusai.PerformLayout()
        CType(Me.numHusai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHoyuKabusikiWariai2.ResumeLayout(False)
        Me.pnlHoyuKabusikiWariai2.PerformLayout()
        CType(Me.numHoyuKabusikiWariai2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSisan.ResumeLayout(False)
        Me.pnlSisan.PerformLayout()
        CType(Me.numSisan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcTabPage3.ResumeLayout(False)
        Me.pnlHukumieki.ResumeLayout(False)
        Me.pnlHukumieki.PerformLayout()
        Me.pnlHukumieki2.ResumeLayout(False)
        Me.pnlHukumieki2.PerformLayout()
        CType(Me.numHukumieki2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHukumieki1.ResumeLayout(False)
        Me.pnlHukumieki1.PerformLayout()
        CType(Me.numHukumieki1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.pnlEtcJika.ResumeLayout(False)
        Me.pnlEtcJika.PerformLayout()
        CType(Me.numEtcJika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEtcBoka.ResumeLayout(False)
        Me.pnlEtcBoka.PerformLayout()
        CType(Me.numEtcBoka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.pnlTotiJika.ResumeLayout(False)
        Me.pnlTotiJika.PerformLayout()
        CType(Me.numTotiJika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTotiBoka.ResumeLayout(False)
        Me.pnlTotiBoka.PerformLayout()
        CType(Me.numTotiBoka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHoujinzei1.ResumeLayout(False)
        Me.pnlHoujinzei1.PerformLayout()
        CType(Me.numHoujinzei1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
