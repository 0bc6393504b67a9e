<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJigHoshou03
    Inherits frmBaseForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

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
        Dim NumberDecimalSeparatorDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberSignDisplayField3 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField4 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField4 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJigHoshou03))
        Dim NumberSignDisplayField5 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField5 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField6 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField6 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.lblKingakuTani2 = New System.Windows.Forms.Label()
        Me.pnlHituyouHoshoGaku = New System.Windows.Forms.Panel()
        Me.numHituyouHoshoGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblHituyouHoshoGaku = New System.Windows.Forms.Label()
        Me.pnlHojinzei = New System.Windows.Forms.Panel()
        Me.numHojinzei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Tlbl4 = New System.Windows.Forms.Label()
        Me.pnlFukumiSon = New System.Windows.Forms.Panel()
        Me.numFukumiSon = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Tlbl2 = New System.Windows.Forms.Label()
        Me.pnlFukumiSoneki = New System.Windows.Forms.Panel()
        Me.numFukumiSoneki = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Tlbl1 = New System.Windows.Forms.Label()
        Me.cmdDisp = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.pnlJyokenSettei = New System.Windows.Forms.Panel()
        Me.lblJyokenSettei = New System.Windows.Forms.Label()
        Me.lblSetup1 = New System.Windows.Forms.Label()
        Me.cboUseValue = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.cboNen = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.TlblTitileSettei = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grdInputSabun = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.cmdBackBoka = New System.Windows.Forms.Button()
        Me.grdBokaJika2 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdBokaJika1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblFutowaku1 = New System.Windows.Forms.Label()
        Me.numEditWari = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numEditJika = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.pnlMain.SuspendLayout()
        Me.pnl1.SuspendLayout()
        Me.pnlHituyouHoshoGaku.SuspendLayout()
        CType(Me.numHituyouHoshoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHojinzei.SuspendLayout()
        CType(Me.numHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFukumiSon.SuspendLayout()
        CType(Me.numFukumiSon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFukumiSoneki.SuspendLayout()
        CType(Me.numFukumiSoneki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJyokenSettei.SuspendLayout()
        CType(Me.cboUseValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdInputSabun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdBokaJika2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdBokaJika1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.numEditWari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEditJika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.lblLine)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.pnl1)
        Me.pnlMain.Controls.Add(Me.numEditWari)
        Me.pnlMain.Controls.Add(Me.numEditJika)
        Me.pnlMain.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(993, 589)
        Me.pnlMain.TabIndex = 25
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Black
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLine.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLine.Location = New System.Drawing.Point(8, 9)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(10, 35)
        Me.lblLine.TabIndex = 125
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(594, 30)
        Me.lblOperation.TabIndex = 124
        Me.lblOperation.Text = "事業保障対策 ＞ 簿価時価法"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl1
        '
        Me.pnl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl1.Controls.Add(Me.lblKingakuTani2)
        Me.pnl1.Controls.Add(Me.pnlHituyouHoshoGaku)
        Me.pnl1.Controls.Add(Me.pnlHojinzei)
        Me.pnl1.Controls.Add(Me.pnlFukumiSon)
        Me.pnl1.Controls.Add(Me.pnlFukumiSoneki)
        Me.pnl1.Controls.Add(Me.cmdDisp)
        Me.pnl1.Controls.Add(Me.cmdSave)
        Me.pnl1.Controls.Add(Me.lblKingakuTani)
        Me.pnl1.Controls.Add(Me.pnlJyokenSettei)
        Me.pnl1.Controls.Add(Me.Label1)
        Me.pnl1.Controls.Add(Me.grdInputSabun)
        Me.pnl1.Controls.Add(Me.cmdBackBoka)
        Me.pnl1.Controls.Add(Me.grdBokaJika2)
        Me.pnl1.Controls.Add(Me.grdBokaJika1)
        Me.pnl1.Controls.Add(Me.MenuStrip1)
        Me.pnl1.Controls.Add(Me.lbl5)
        Me.pnl1.Controls.Add(Me.lbl3)
        Me.pnl1.Controls.Add(Me.lblFutowaku1)
        Me.pnl1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl1.Location = New System.Drawing.Point(8, 48)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(974, 530)
        Me.pnl1.TabIndex = 4
        '
        'lblKingakuTani2
        '
        Me.lblKingakuTani2.BackColor = System.Drawing.Color.White
        Me.lblKingakuTani2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuTani2.Location = New System.Drawing.Point(465, 495)
        Me.lblKingakuTani2.Name = "lblKingakuTani2"
        Me.lblKingakuTani2.Size = New System.Drawing.Size(82, 18)
        Me.lblKingakuTani2.TabIndex = 223
        Me.lblKingakuTani2.Text = "百万円"
        Me.lblKingakuTani2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHituyouHoshoGaku
        '
        Me.pnlHituyouHoshoGaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHituyouHoshoGaku.Controls.Add(Me.numHituyouHoshoGaku)
        Me.pnlHituyouHoshoGaku.Controls.Add(Me.lblHituyouHoshoGaku)
        Me.pnlHituyouHoshoGaku.Location = New System.Drawing.Point(326, 465)
        Me.pnlHituyouHoshoGaku.Name = "pnlHituyouHoshoGaku"
        Me.pnlHituyouHoshoGaku.Size = New System.Drawing.Size(133, 56)
        Me.pnlHituyouHoshoGaku.TabIndex = 13
        '
        'numHituyouHoshoGaku
        '
        Me.numHituyouHoshoGaku.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberSignDisplayField1.Pattern = GrapeCity.Win.Editors.Fields.NumberSignDisplayPattern.NoValue
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHituyouHoshoGaku.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1})
        Me.numHituyouHoshoGaku.Fields.DecimalPart.MaxDigits = 0
        Me.numHituyouHoshoGaku.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numHituyouHoshoGaku.Fields.IntegerPart.MaxDigits = 12
        Me.numHituyouHoshoGaku.Fields.IntegerPart.MinDigits = 1
        Me.numHituyouHoshoGaku.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHituyouHoshoGaku.HighlightText = True
        Me.numHituyouHoshoGaku.Location = New System.Drawing.Point(3, 27)
        Me.numHituyouHoshoGaku.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.InputAndSet
        Me.numHituyouHoshoGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numHituyouHoshoGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numHituyouHoshoGaku.Name = "numHituyouHoshoGaku"
        Me.numHituyouHoshoGaku.Size = New System.Drawing.Size(125, 24)
        Me.numHituyouHoshoGaku.Spin.AllowSpin = False
        Me.numHituyouHoshoGaku.TabIndex = 209
        Me.numHituyouHoshoGaku.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'lblHituyouHoshoGaku
        '
        Me.lblHituyouHoshoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHituyouHoshoGaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHituyouHoshoGaku.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHituyouHoshoGaku.Location = New System.Drawing.Point(-1, -1)
        Me.lblHituyouHoshoGaku.Name = "lblHituyouHoshoGaku"
        Me.lblHituyouHoshoGaku.Size = New System.Drawing.Size(133, 25)
        Me.lblHituyouHoshoGaku.TabIndex = 210
        Me.lblHituyouHoshoGaku.Text = "必要保障額"
        Me.lblHituyouHoshoGaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlHojinzei
        '
        Me.pnlHojinzei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHojinzei.Controls.Add(Me.numHojinzei)
        Me.pnlHojinzei.Controls.Add(Me.Tlbl4)
        Me.pnlHojinzei.Location = New System.Drawing.Point(186, 465)
        Me.pnlHojinzei.Name = "pnlHojinzei"
        Me.pnlHojinzei.Size = New System.Drawing.Size(100, 56)
        Me.pnlHojinzei.TabIndex = 12
        '
        'numHojinzei
        '
        NumberSignDisplayField2.Pattern = GrapeCity.Win.Editors.Fields.NumberSignDisplayPattern.NoValue
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField1.MaxDigits = 2
        NumberDecimalPartDisplayField1.MinDigits = 2
        Me.numHojinzei.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField2, NumberIntegerPartDisplayField2, NumberDecimalSeparatorDisplayField1, NumberDecimalPartDisplayField1})
        Me.numHojinzei.Fields.DecimalPart.MaxDigits = 2
        Me.numHojinzei.Fields.DecimalPart.MinDigits = 2
        Me.numHojinzei.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numHojinzei.Fields.IntegerPart.MaxDigits = 2
        Me.numHojinzei.Fields.IntegerPart.MinDigits = 1
        Me.numHojinzei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numHojinzei.HighlightText = True
        Me.numHojinzei.Location = New System.Drawing.Point(3, 27)
        Me.numHojinzei.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.InputAndSet
        Me.numHojinzei.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.numHojinzei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numHojinzei.Name = "numHojinzei"
        Me.numHojinzei.Size = New System.Drawing.Size(92, 24)
        Me.numHojinzei.Spin.AllowSpin = False
        Me.numHojinzei.TabIndex = 207
        Me.numHojinzei.Value = New Decimal(New Integer() {9999, 0, 0, 131072})
        '
        'Tlbl4
        '
        Me.Tlbl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tlbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tlbl4.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tlbl4.Location = New System.Drawing.Point(-1, -1)
        Me.Tlbl4.Name = "Tlbl4"
        Me.Tlbl4.Size = New System.Drawing.Size(100, 25)
        Me.Tlbl4.TabIndex = 208
        Me.Tlbl4.Text = "法人税考慮"
        Me.Tlbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlFukumiSon
        '
        Me.pnlFukumiSon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFukumiSon.Controls.Add(Me.numFukumiSon)
        Me.pnlFukumiSon.Controls.Add(Me.Tlbl2)
        Me.pnlFukumiSon.Location = New System.Drawing.Point(13, 465)
        Me.pnlFukumiSon.Name = "pnlFukumiSon"
        Me.pnlFukumiSon.Size = New System.Drawing.Size(133, 56)
        Me.pnlFukumiSon.TabIndex = 11
        '
        'numFukumiSon
        '
        Me.numFukumiSon.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberSignDisplayField3.Pattern = GrapeCity.Win.Editors.Fields.NumberSignDisplayPattern.NoValue
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFukumiSon.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField3, NumberIntegerPartDisplayField3})
        Me.numFukumiSon.Fields.DecimalPart.MaxDigits = 0
        Me.numFukumiSon.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFukumiSon.Fields.IntegerPart.MaxDigits = 12
        Me.numFukumiSon.Fields.IntegerPart.MinDigits = 1
        Me.numFukumiSon.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFukumiSon.HighlightText = True
        Me.numFukumiSon.Location = New System.Drawing.Point(3, 27)
        Me.numFukumiSon.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.InputAndSet
        Me.numFukumiSon.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numFukumiSon.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numFukumiSon.Name = "numFukumiSon"
        Me.numFukumiSon.Size = New System.Drawing.Size(125, 24)
        Me.numFukumiSon.Spin.AllowSpin = False
        Me.numFukumiSon.TabIndex = 150
        Me.numFukumiSon.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'Tlbl2
        '
        Me.Tlbl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tlbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tlbl2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tlbl2.Location = New System.Drawing.Point(-1, -1)
        Me.Tlbl2.Name = "Tlbl2"
        Me.Tlbl2.Size = New System.Drawing.Size(133, 25)
        Me.Tlbl2.TabIndex = 151
        Me.Tlbl2.Text = "必要保障額含み損"
        Me.Tlbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlFukumiSoneki
        '
        Me.pnlFukumiSoneki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFukumiSoneki.Controls.Add(Me.numFukumiSoneki)
        Me.pnlFukumiSoneki.Controls.Add(Me.Tlbl1)
        Me.pnlFukumiSoneki.Location = New System.Drawing.Point(13, 403)
        Me.pnlFukumiSoneki.Name = "pnlFukumiSoneki"
        Me.pnlFukumiSoneki.Size = New System.Drawing.Size(133, 56)
        Me.pnlFukumiSoneki.TabIndex = 10
        '
        'numFukumiSoneki
        '
        Me.numFukumiSoneki.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberSignDisplayField4.Pattern = GrapeCity.Win.Editors.Fields.NumberSignDisplayPattern.NoValue
        NumberIntegerPartDisplayField4.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFukumiSoneki.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField4, NumberIntegerPartDisplayField4})
        Me.numFukumiSoneki.Fields.DecimalPart.MaxDigits = 0
        Me.numFukumiSoneki.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numFukumiSoneki.Fields.IntegerPart.MaxDigits = 12
        Me.numFukumiSoneki.Fields.IntegerPart.MinDigits = 1
        Me.numFukumiSoneki.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numFukumiSoneki.HighlightText = True
        Me.numFukumiSoneki.Location = New System.Drawing.Point(3, 27)
        Me.numFukumiSoneki.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.InputAndSet
        Me.numFukumiSoneki.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numFukumiSoneki.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numFukumiSoneki.Name = "numFukumiSoneki"
        Me.numFukumiSoneki.Size = New System.Drawing.Size(125, 24)
        Me.numFukumiSoneki.Spin.AllowSpin = False
        Me.numFukumiSoneki.TabIndex = 210
        Me.numFukumiSoneki.Value = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        '
        'Tlbl1
        '
        Me.Tlbl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tlbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tlbl1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tlbl1.Location = New System.Drawing.Point(-1, -1)
        Me.Tlbl1.Name = "Tlbl1"
        Me.Tlbl1.Size = New System.Drawing.Size(133, 25)
        Me.Tlbl1.TabIndex = 211
        Me.Tlbl1.Text = "含み損益"
        Me.Tlbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdDisp
        '
        Me.cmdDisp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDisp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdDisp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDisp.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdDisp.Location = New System.Drawing.Point(630, 5)
        Me.cmdDisp.Name = "cmdDisp"
        Me.cmdDisp.Size = New System.Drawing.Size(100, 33)
        Me.cmdDisp.TabIndex = 1
        Me.cmdDisp.Text = "表示"
        Me.cmdDisp.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(755, 42)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(190, 25)
        Me.cmdSave.TabIndex = 200
        Me.cmdSave.Text = "結果の保存"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'lblKingakuTani
        '
        Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
        Me.lblKingakuTani.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKingakuTani.Location = New System.Drawing.Point(14, 45)
        Me.lblKingakuTani.Name = "lblKingakuTani"
        Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblKingakuTani.Size = New System.Drawing.Size(140, 25)
        Me.lblKingakuTani.TabIndex = 216
        Me.lblKingakuTani.Text = "（単位：百万円）"
        Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pnlJyokenSettei
        '
        Me.pnlJyokenSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJyokenSettei.Controls.Add(Me.lblJyokenSettei)
        Me.pnlJyokenSettei.Controls.Add(Me.lblSetup1)
        Me.pnlJyokenSettei.Controls.Add(Me.cboUseValue)
        Me.pnlJyokenSettei.Controls.Add(Me.cboNen)
        Me.pnlJyokenSettei.Controls.Add(Me.lbl8)
        Me.pnlJyokenSettei.Controls.Add(Me.lbl7)
        Me.pnlJyokenSettei.Controls.Add(Me.TlblTitileSettei)
        Me.pnlJyokenSettei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlJyokenSettei.Location = New System.Drawing.Point(13, 5)
        Me.pnlJyokenSettei.Name = "pnlJyokenSettei"
        Me.pnlJyokenSettei.Size = New System.Drawing.Size(611, 33)
        Me.pnlJyokenSettei.TabIndex = 0
        '
        'lblJyokenSettei
        '
        Me.lblJyokenSettei.BackColor = System.Drawing.Color.Blue
        Me.lblJyokenSettei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyokenSettei.ForeColor = System.Drawing.Color.White
        Me.lblJyokenSettei.Location = New System.Drawing.Point(0, 0)
        Me.lblJyokenSettei.Name = "lblJyokenSettei"
        Me.lblJyokenSettei.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblJyokenSettei.Size = New System.Drawing.Size(136, 33)
        Me.lblJyokenSettei.TabIndex = 147
        Me.lblJyokenSettei.Text = "条件設定"
        Me.lblJyokenSettei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSetup1
        '
        Me.lblSetup1.BackColor = System.Drawing.Color.Transparent
        Me.lblSetup1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetup1.Location = New System.Drawing.Point(273, 4)
        Me.lblSetup1.Name = "lblSetup1"
        Me.lblSetup1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSetup1.Size = New System.Drawing.Size(38, 24)
        Me.lblSetup1.TabIndex = 146
        Me.lblSetup1.Text = "過去"
        Me.lblSetup1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboUseValue
        '
        Me.cboUseValue.DropDown.AllowResize = False
        Me.cboUseValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUseValue.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboUseValue.ListHeaderPane.Height = 24
        Me.cboUseValue.ListHeaderPane.Visible = False
        Me.cboUseValue.Location = New System.Drawing.Point(410, 4)
        Me.cboUseValue.Name = "cboUseValue"
        Me.cboUseValue.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.cboUseValue.Size = New System.Drawing.Size(84, 24)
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
        Me.cboNen.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNen.ListHeaderPane.Height = 24
        Me.cboNen.ListHeaderPane.Visible = False
        Me.cboNen.Location = New System.Drawing.Point(317, 4)
        Me.cboNen.Name = "cboNen"
        Me.cboNen.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboNen.Size = New System.Drawing.Size(41, 24)
        Me.cboNen.TabIndex = 1
        Me.cboNen.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Transparent
        Me.lbl8.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl8.Location = New System.Drawing.Point(500, 4)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(48, 24)
        Me.lbl8.TabIndex = 145
        Me.lbl8.Text = "を使用"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.Transparent
        Me.lbl7.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7.Location = New System.Drawing.Point(364, 4)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(40, 24)
        Me.lbl7.TabIndex = 143
        Me.lbl7.Text = "年"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TlblTitileSettei
        '
        Me.TlblTitileSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblTitileSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblTitileSettei.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TlblTitileSettei.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblTitileSettei.Location = New System.Drawing.Point(136, -1)
        Me.TlblTitileSettei.Name = "TlblTitileSettei"
        Me.TlblTitileSettei.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.TlblTitileSettei.Size = New System.Drawing.Size(131, 33)
        Me.TlblTitileSettei.TabIndex = 100
        Me.TlblTitileSettei.Text = "金額表示"
        Me.TlblTitileSettei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(623, 445)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(301, 18)
        Me.Label1.TabIndex = 214
        Me.Label1.Text = "※資産側が多い場合、プラス金額で表示されます。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'grdInputSabun
        '
        Me.grdInputSabun.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.FixedSingle
        Me.grdInputSabun.ColumnInfo = resources.GetString("grdInputSabun.ColumnInfo")
        Me.grdInputSabun.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdInputSabun.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdInputSabun.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdInputSabun.Location = New System.Drawing.Point(493, 423)
        Me.grdInputSabun.Name = "grdInputSabun"
        Me.grdInputSabun.Rows.Count = 1
        Me.grdInputSabun.Rows.DefaultSize = 23
        Me.grdInputSabun.Rows.Fixed = 0
        Me.grdInputSabun.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdInputSabun.Size = New System.Drawing.Size(372, 21)
        Me.grdInputSabun.StyleInfo = resources.GetString("grdInputSabun.StyleInfo")
        Me.grdInputSabun.TabIndex = 213
        Me.grdInputSabun.TabStop = False
        Me.grdInputSabun.Visible = False
        '
        'cmdBackBoka
        '
        Me.cmdBackBoka.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdBackBoka.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdBackBoka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdBackBoka.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBackBoka.Location = New System.Drawing.Point(755, 380)
        Me.cmdBackBoka.Name = "cmdBackBoka"
        Me.cmdBackBoka.Size = New System.Drawing.Size(190, 25)
        Me.cmdBackBoka.TabIndex = 100
        Me.cmdBackBoka.Text = "簿価に戻す"
        Me.cmdBackBoka.UseVisualStyleBackColor = False
        '
        'grdBokaJika2
        '
        Me.grdBokaJika2.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.FixedSingle
        Me.grdBokaJika2.ColumnInfo = resources.GetString("grdBokaJika2.ColumnInfo")
        Me.grdBokaJika2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdBokaJika2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdBokaJika2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdBokaJika2.Location = New System.Drawing.Point(493, 73)
        Me.grdBokaJika2.Name = "grdBokaJika2"
        Me.grdBokaJika2.Rows.Count = 13
        Me.grdBokaJika2.Rows.DefaultSize = 23
        Me.grdBokaJika2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdBokaJika2.Size = New System.Drawing.Size(452, 301)
        Me.grdBokaJika2.StyleInfo = resources.GetString("grdBokaJika2.StyleInfo")
        Me.grdBokaJika2.TabIndex = 5
        '
        'grdBokaJika1
        '
        Me.grdBokaJika1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.FixedSingle
        Me.grdBokaJika1.ColumnInfo = resources.GetString("grdBokaJika1.ColumnInfo")
        Me.grdBokaJika1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdBokaJika1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdBokaJika1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdBokaJika1.Location = New System.Drawing.Point(13, 73)
        Me.grdBokaJika1.Name = "grdBokaJika1"
        Me.grdBokaJika1.Rows.Count = 14
        Me.grdBokaJika1.Rows.DefaultSize = 23
        Me.grdBokaJika1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdBokaJika1.Size = New System.Drawing.Size(452, 324)
        Me.grdBokaJika1.StyleInfo = resources.GetString("grdBokaJika1.StyleInfo")
        Me.grdBokaJika1.TabIndex = 4
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(972, 26)
        Me.MenuStrip1.TabIndex = 210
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
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.White
        Me.lbl5.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5.Location = New System.Drawing.Point(292, 495)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(28, 18)
        Me.lbl5.TabIndex = 207
        Me.lbl5.Text = "＝"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.White
        Me.lbl3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl3.Location = New System.Drawing.Point(152, 495)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(28, 18)
        Me.lbl3.TabIndex = 191
        Me.lbl3.Text = "×"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFutowaku1
        '
        Me.lblFutowaku1.BackColor = System.Drawing.Color.Black
        Me.lblFutowaku1.Location = New System.Drawing.Point(325, 464)
        Me.lblFutowaku1.Name = "lblFutowaku1"
        Me.lblFutowaku1.Size = New System.Drawing.Size(135, 58)
        Me.lblFutowaku1.TabIndex = 293
        '
        'numEditWari
        '
        NumberSignDisplayField5.Pattern = GrapeCity.Win.Editors.Fields.NumberSignDisplayPattern.NoValue
        NumberIntegerPartDisplayField5.GroupSizes = New Integer() {0}
        Me.numEditWari.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField5, NumberIntegerPartDisplayField5})
        Me.numEditWari.Fields.DecimalPart.MaxDigits = 0
        Me.numEditWari.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numEditWari.Fields.IntegerPart.MaxDigits = 3
        Me.numEditWari.Fields.IntegerPart.MinDigits = 1
        Me.numEditWari.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numEditWari.HighlightText = True
        Me.numEditWari.Location = New System.Drawing.Point(735, 12)
        Me.numEditWari.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.InputAndSet
        Me.numEditWari.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numEditWari.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numEditWari.Name = "numEditWari"
        Me.numEditWari.Size = New System.Drawing.Size(120, 20)
        Me.numEditWari.Spin.AllowSpin = False
        Me.numEditWari.TabIndex = 0
        Me.numEditWari.TabStop = False
        Me.numEditWari.Visible = False
        '
        'numEditJika
        '
        NumberSignDisplayField6.Pattern = GrapeCity.Win.Editors.Fields.NumberSignDisplayPattern.NoValue
        NumberIntegerPartDisplayField6.GroupSizes = New Integer() {3, 3, 3, 3, 0}
        Me.numEditJika.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField6, NumberIntegerPartDisplayField6})
        Me.numEditJika.Fields.DecimalPart.MaxDigits = 0
        Me.numEditJika.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numEditJika.Fields.IntegerPart.MaxDigits = 12
        Me.numEditJika.Fields.IntegerPart.MinDigits = 1
        Me.numEditJika.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numEditJika.HighlightText = True
        Me.numEditJika.Location = New System.Drawing.Point(861, 12)
        Me.numEditJika.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.InputAndSet
        Me.numEditJika.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numEditJika.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numEditJika.Name = "numEditJika"
        Me.numEditJika.Size = New System.Drawing.Size(120, 20)
        Me.numEditJika.Spin.AllowSpin = False
        Me.numEditJika.TabIndex = 0
        Me.numEditJika.TabStop = False
        Me.numEditJika.Visible = False
        '
        'frmJigHoshou03
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmJigHoshou03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnl1.ResumeLayout(False)
        Me.pnl1.PerformLayout()
        Me.pnlHituyouHoshoGaku.ResumeLayout(False)
        CType(Me.numHituyouHoshoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHojinzei.ResumeLayout(False)
        CType(Me.numHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFukumiSon.ResumeLayout(False)
        CType(Me.numFukumiSon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFukumiSoneki.ResumeLayout(False)
        CType(Me.numFukumiSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJyokenSettei.ResumeLayout(False)
        CType(Me.cboUseValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdInputSabun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdBokaJika2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdBokaJika1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.numEditWari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEditJika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents grdBokaJika2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdBokaJika1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents numEditWari As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numEditJika As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdBackBoka As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdInputSabun As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents pnlJyokenSettei As System.Windows.Forms.Panel
    Friend WithEvents lblSetup1 As System.Windows.Forms.Label
    Friend WithEvents cboUseValue As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cboNen As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents TlblTitileSettei As System.Windows.Forms.Label
    Friend WithEvents cmdDisp As System.Windows.Forms.Button
    Friend WithEvents lblJyokenSettei As System.Windows.Forms.Label
    Friend WithEvents pnlFukumiSon As System.Windows.Forms.Panel
    Friend WithEvents pnlFukumiSoneki As System.Windows.Forms.Panel
    Friend WithEvents numFukumiSoneki As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Tlbl1 As System.Windows.Forms.Label
    Friend WithEvents numFukumiSon As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Tlbl2 As System.Windows.Forms.Label
    Friend WithEvents pnlHituyouHoshoGaku As System.Windows.Forms.Panel
    Friend WithEvents numHituyouHoshoGaku As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents lblHituyouHoshoGaku As System.Windows.Forms.Label
    Friend WithEvents pnlHojinzei As System.Windows.Forms.Panel
    Friend WithEvents numHojinzei As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Tlbl4 As System.Windows.Forms.Label
    Friend WithEvents lblKingakuTani2 As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku1 As System.Windows.Forms.Label
End Class
