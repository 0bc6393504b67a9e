<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKyouka03
    Inherits RiskAnalysis.frmBaseForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListItem1 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem1 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem2 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem2 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem3 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem3 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem4 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem4 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim ListItem5 As GrapeCity.Win.Editors.ListItem = New GrapeCity.Win.Editors.ListItem()
        Dim SubItem5 As GrapeCity.Win.Editors.SubItem = New GrapeCity.Win.Editors.SubItem()
        Dim NumberSignDisplayField3 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField6 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField6 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField7 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField7 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField8 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField8 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField2 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField733 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField231 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField729 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField227 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField725 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField219 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField721 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField211 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField717 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField203 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberSignDisplayField715 As GrapeCity.Win.Editors.Fields.NumberSignDisplayField = New GrapeCity.Win.Editors.Fields.NumberSignDisplayField()
        Dim NumberIntegerPartDisplayField201 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlArea1 = New System.Windows.Forms.Panel()
        Me.btnBackToInit = New System.Windows.Forms.Button()
        Me.pnlSiki4 = New System.Windows.Forms.Panel()
        Me.cboNen = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.numSiki4_Total = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki4_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki4e3 = New System.Windows.Forms.Label()
        Me.TlblSiki401 = New System.Windows.Forms.Label()
        Me.TlblBackColor4 = New System.Windows.Forms.Label()
        Me.pnlSiki3 = New System.Windows.Forms.Panel()
        Me.numSiki3_Total = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki3_02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki3_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki3e4 = New System.Windows.Forms.Label()
        Me.TlblSiki3Total = New System.Windows.Forms.Label()
        Me.TlblSiki302 = New System.Windows.Forms.Label()
        Me.TlblSiki3e1 = New System.Windows.Forms.Label()
        Me.TlblSiki301 = New System.Windows.Forms.Label()
        Me.TlblBackColor3 = New System.Windows.Forms.Label()
        Me.pnlSiki2 = New System.Windows.Forms.Panel()
        Me.numSiki2_Total = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki2_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki2e4 = New System.Windows.Forms.Label()
        Me.TlblSiki201 = New System.Windows.Forms.Label()
        Me.TlblBackColor2 = New System.Windows.Forms.Label()
        Me.pnlSiki1 = New System.Windows.Forms.Panel()
        Me.TlblSiki1e2 = New System.Windows.Forms.Label()
        Me.numSiki1_02 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki1_Total = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki1_03 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numSiki1_01 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.TlblSiki1e3 = New System.Windows.Forms.Label()
        Me.TlblSiki102 = New System.Windows.Forms.Label()
        Me.TlblSiki1e1 = New System.Windows.Forms.Label()
        Me.TlblSiki103 = New System.Windows.Forms.Label()
        Me.TlblSiki101 = New System.Windows.Forms.Label()
        Me.TlblBackColor1 = New System.Windows.Forms.Label()
        Me.TlblCalc4 = New System.Windows.Forms.Label()
        Me.TlblCalc3 = New System.Windows.Forms.Label()
        Me.TlblCalc2 = New System.Windows.Forms.Label()
        Me.TlblCalc1 = New System.Windows.Forms.Label()
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.pnlArea1.SuspendLayout()
        Me.pnlSiki4.SuspendLayout()
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki4_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki4_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSiki3.SuspendLayout()
        CType(Me.numSiki3_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki3_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki3_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSiki2.SuspendLayout()
        CType(Me.numSiki2_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki2_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSiki1.SuspendLayout()
        CType(Me.numSiki1_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki1_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki1_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiki1_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.pnlArea1)
        Me.pnlMain.Controls.Add(Me.lblKingakuTani)
        Me.pnlMain.Controls.Add(Me.MenuStrip1)
        Me.pnlMain.Controls.Add(Me.cmdSave)
        Me.pnlMain.Controls.Add(Me.lblOperationMark)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Location = New System.Drawing.Point(1, 1)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(992, 588)
        Me.pnlMain.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(134, 510)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(825, 32)
        Me.Label9.TabIndex = 224
        Me.Label9.Text = "現預金の増加額です。①～③までの補足的な視点です。生み出された利益が必ずしも現預金の増加にならないケースもあるため、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現預金が比較時点と" &
    "比べてどれだけ増えたかをチェックします。"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(134, 480)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(825, 32)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "営業CFに投資CFを足した、フリーキャッシュ・フローを戦略資金としています。ただし、基本は本業で稼いだ営業CFを戦略資金として見ていきます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本業で稼いだキ" &
    "ャッシュで保険料を賄うことができなければ、継続的な保険料の支払いは困難となる可能性が高いからです。"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(134, 450)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(825, 32)
        Me.Label7.TabIndex = 222
        Me.Label7.Text = "①の補足的視点で、①の視点で仮に減価償却費を多額に計上している場合、当期純利益がマイナスでもプラスになりますので、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "そもそも利益が出ている" &
    "のかを確認するための金額を戦略資金としています。"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(134, 420)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(825, 32)
        Me.Label6.TabIndex = 221
        Me.Label6.Text = "当期純利益から、費用だがキャッシュアウトしていない減価償却費を足して、費用化されないがキャッシュアウトしている銀行返済額を引いた金額を戦略資金としています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（銀行返済額は決算書に載ら" &
    "ない）"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(49, 510)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.TabIndex = 220
        Me.Label5.Text = "戦略資金④："
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(49, 480)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 21)
        Me.Label4.TabIndex = 219
        Me.Label4.Text = "戦略資金③："
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(49, 450)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 21)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "戦略資金②："
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 420)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 21)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "戦略資金①："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(970, 21)
        Me.Label1.TabIndex = 216
        Me.Label1.Text = "顧問先のリスクマネジメント強化に生命保険をご活用する場合、毎年資金繰りを傷めずに拠出できる戦略資金（＝支払可能な年間保険料）を算出します。"
        '
        'pnlArea1
        '
        Me.pnlArea1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlArea1.Controls.Add(Me.btnBackToInit)
        Me.pnlArea1.Controls.Add(Me.pnlSiki4)
        Me.pnlArea1.Controls.Add(Me.pnlSiki3)
        Me.pnlArea1.Controls.Add(Me.pnlSiki2)
        Me.pnlArea1.Controls.Add(Me.pnlSiki1)
        Me.pnlArea1.Controls.Add(Me.TlblCalc4)
        Me.pnlArea1.Controls.Add(Me.TlblCalc3)
        Me.pnlArea1.Controls.Add(Me.TlblCalc2)
        Me.pnlArea1.Controls.Add(Me.TlblCalc1)
        Me.pnlArea1.Location = New System.Drawing.Point(9, 89)
        Me.pnlArea1.Name = "pnlArea1"
        Me.pnlArea1.Size = New System.Drawing.Size(974, 318)
        Me.pnlArea1.TabIndex = 215
        '
        'btnBackToInit
        '
        Me.btnBackToInit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBackToInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBackToInit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToInit.Location = New System.Drawing.Point(798, 5)
        Me.btnBackToInit.Name = "btnBackToInit"
        Me.btnBackToInit.Size = New System.Drawing.Size(120, 25)
        Me.btnBackToInit.TabIndex = 5
        Me.btnBackToInit.Text = "初期値に戻す"
        Me.btnBackToInit.UseVisualStyleBackColor = False
        '
        'pnlSiki4
        '
        Me.pnlSiki4.BackColor = System.Drawing.Color.Transparent
        Me.pnlSiki4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSiki4.Controls.Add(Me.cboNen)
        Me.pnlSiki4.Controls.Add(Me.numSiki4_Total)
        Me.pnlSiki4.Controls.Add(Me.numSiki4_01)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki4e3)
        Me.pnlSiki4.Controls.Add(Me.TlblSiki401)
        Me.pnlSiki4.Controls.Add(Me.TlblBackColor4)
        Me.pnlSiki4.Location = New System.Drawing.Point(116, 245)
        Me.pnlSiki4.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki4.Name = "pnlSiki4"
        Me.pnlSiki4.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki4.TabIndex = 151
        '
        'cboNen
        '
        Me.cboNen.DropDown.AllowResize = False
        Me.cboNen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SubItem1.Value = "前期からの増減"
        ListItem1.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem1})
        SubItem2.Value = "過去2年の平均値からの増減"
        ListItem2.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem2})
        SubItem3.Value = "過去3年の平均値からの増減"
        ListItem3.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem3})
        SubItem4.Value = "過去4年の平均値からの増減"
        ListItem4.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem4})
        SubItem5.Value = "過去5年の平均値からの増減"
        ListItem5.SubItems.AddRange(New GrapeCity.Win.Editors.SubItem() {SubItem5})
        Me.cboNen.Items.AddRange(New GrapeCity.Win.Editors.ListItem() {ListItem1, ListItem2, ListItem3, ListItem4, ListItem5})
        Me.cboNen.ListHeaderPane.Visible = False
        Me.cboNen.Location = New System.Drawing.Point(3, 24)
        Me.cboNen.Name = "cboNen"
        Me.cboNen.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboNen.Size = New System.Drawing.Size(197, 20)
        Me.cboNen.TabIndex = 22
        Me.cboNen.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'numSiki4_Total
        '
        Me.numSiki4_Total.BackColor = System.Drawing.Color.LightGray
        Me.numSiki4_Total.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki4_Total.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField3, NumberIntegerPartDisplayField3})
        Me.numSiki4_Total.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki4_Total.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_Total.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki4_Total.Fields.IntegerPart.MinDigits = 1
        Me.numSiki4_Total.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki4_Total.HighlightText = True
        Me.numSiki4_Total.Location = New System.Drawing.Point(645, 24)
        Me.numSiki4_Total.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki4_Total.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki4_Total.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki4_Total.Name = "numSiki4_Total"
        Me.numSiki4_Total.ReadOnly = True
        Me.numSiki4_Total.Size = New System.Drawing.Size(150, 20)
        Me.numSiki4_Total.Spin.AllowSpin = False
        Me.numSiki4_Total.TabIndex = 25
        Me.numSiki4_Total.TabStop = False
        '
        'numSiki4_01
        '
        Me.numSiki4_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField6.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField6, NumberIntegerPartDisplayField6})
        Me.numSiki4_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki4_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki4_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki4_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki4_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki4_01.HighlightText = True
        Me.numSiki4_01.Location = New System.Drawing.Point(225, 24)
        Me.numSiki4_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki4_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki4_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki4_01.Name = "numSiki4_01"
        Me.numSiki4_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki4_01.Spin.AllowSpin = False
        Me.numSiki4_01.TabIndex = 24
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
        'TlblSiki401
        '
        Me.TlblSiki401.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki401.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki401.Location = New System.Drawing.Point(209, 2)
        Me.TlblSiki401.Name = "TlblSiki401"
        Me.TlblSiki401.Size = New System.Drawing.Size(152, 18)
        Me.TlblSiki401.TabIndex = 114
        Me.TlblSiki401.Text = "現金及び預金の増加額"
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
        Me.pnlSiki3.Controls.Add(Me.numSiki3_Total)
        Me.pnlSiki3.Controls.Add(Me.numSiki3_02)
        Me.pnlSiki3.Controls.Add(Me.numSiki3_01)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3e4)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3Total)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki302)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki3e1)
        Me.pnlSiki3.Controls.Add(Me.TlblSiki301)
        Me.pnlSiki3.Controls.Add(Me.TlblBackColor3)
        Me.pnlSiki3.Location = New System.Drawing.Point(116, 175)
        Me.pnlSiki3.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki3.Name = "pnlSiki3"
        Me.pnlSiki3.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki3.TabIndex = 150
        '
        'numSiki3_Total
        '
        Me.numSiki3_Total.BackColor = System.Drawing.Color.LightGray
        Me.numSiki3_Total.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField7.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki3_Total.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField7, NumberIntegerPartDisplayField7})
        Me.numSiki3_Total.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_Total.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_Total.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_Total.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_Total.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_Total.HighlightText = True
        Me.numSiki3_Total.Location = New System.Drawing.Point(645, 24)
        Me.numSiki3_Total.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki3_Total.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_Total.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_Total.Name = "numSiki3_Total"
        Me.numSiki3_Total.ReadOnly = True
        Me.numSiki3_Total.Size = New System.Drawing.Size(150, 20)
        Me.numSiki3_Total.Spin.AllowSpin = False
        Me.numSiki3_Total.TabIndex = 21
        Me.numSiki3_Total.TabStop = False
        '
        'numSiki3_02
        '
        Me.numSiki3_02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField8.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField8, NumberIntegerPartDisplayField8})
        Me.numSiki3_02.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_02.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_02.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_02.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_02.HighlightText = True
        Me.numSiki3_02.Location = New System.Drawing.Point(225, 24)
        Me.numSiki3_02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki3_02.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_02.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_02.Name = "numSiki3_02"
        Me.numSiki3_02.Size = New System.Drawing.Size(119, 20)
        Me.numSiki3_02.Spin.AllowSpin = False
        Me.numSiki3_02.TabIndex = 18
        '
        'numSiki3_01
        '
        Me.numSiki3_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField2, NumberIntegerPartDisplayField2})
        Me.numSiki3_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki3_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki3_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki3_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki3_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki3_01.HighlightText = True
        Me.numSiki3_01.Location = New System.Drawing.Point(3, 24)
        Me.numSiki3_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki3_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki3_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki3_01.Name = "numSiki3_01"
        Me.numSiki3_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki3_01.Spin.AllowSpin = False
        Me.numSiki3_01.TabIndex = 17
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
        'TlblSiki3Total
        '
        Me.TlblSiki3Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki3Total.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki3Total.Location = New System.Drawing.Point(660, 2)
        Me.TlblSiki3Total.Name = "TlblSiki3Total"
        Me.TlblSiki3Total.Size = New System.Drawing.Size(130, 18)
        Me.TlblSiki3Total.TabIndex = 119
        Me.TlblSiki3Total.Text = "フリーキャッシュ・フロー"
        Me.TlblSiki3Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki302
        '
        Me.TlblSiki302.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki302.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki302.Location = New System.Drawing.Point(225, 2)
        Me.TlblSiki302.Name = "TlblSiki302"
        Me.TlblSiki302.Size = New System.Drawing.Size(120, 18)
        Me.TlblSiki302.TabIndex = 116
        Me.TlblSiki302.Text = "投資キャッシュ・フロー"
        Me.TlblSiki302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki3e1
        '
        Me.TlblSiki3e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki3e1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki3e1.Location = New System.Drawing.Point(160, 2)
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
        Me.TlblSiki301.Location = New System.Drawing.Point(5, 2)
        Me.TlblSiki301.Name = "TlblSiki301"
        Me.TlblSiki301.Size = New System.Drawing.Size(120, 18)
        Me.TlblSiki301.TabIndex = 114
        Me.TlblSiki301.Text = "営業キャッシュ・フロー"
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
        Me.pnlSiki2.Controls.Add(Me.numSiki2_Total)
        Me.pnlSiki2.Controls.Add(Me.numSiki2_01)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki2e4)
        Me.pnlSiki2.Controls.Add(Me.TlblSiki201)
        Me.pnlSiki2.Controls.Add(Me.TlblBackColor2)
        Me.pnlSiki2.Location = New System.Drawing.Point(116, 105)
        Me.pnlSiki2.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki2.Name = "pnlSiki2"
        Me.pnlSiki2.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki2.TabIndex = 149
        '
        'numSiki2_Total
        '
        Me.numSiki2_Total.BackColor = System.Drawing.Color.LightGray
        Me.numSiki2_Total.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField231.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki2_Total.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField733, NumberIntegerPartDisplayField231})
        Me.numSiki2_Total.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki2_Total.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_Total.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki2_Total.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_Total.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_Total.HighlightText = True
        Me.numSiki2_Total.Location = New System.Drawing.Point(645, 24)
        Me.numSiki2_Total.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki2_Total.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki2_Total.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki2_Total.Name = "numSiki2_Total"
        Me.numSiki2_Total.ReadOnly = True
        Me.numSiki2_Total.Size = New System.Drawing.Size(150, 20)
        Me.numSiki2_Total.Spin.AllowSpin = False
        Me.numSiki2_Total.TabIndex = 16
        Me.numSiki2_Total.TabStop = False
        '
        'numSiki2_01
        '
        Me.numSiki2_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField227.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField729, NumberIntegerPartDisplayField227})
        Me.numSiki2_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki2_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki2_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki2_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki2_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki2_01.HighlightText = True
        Me.numSiki2_01.Location = New System.Drawing.Point(3, 24)
        Me.numSiki2_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki2_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki2_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki2_01.Name = "numSiki2_01"
        Me.numSiki2_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki2_01.Spin.AllowSpin = False
        Me.numSiki2_01.TabIndex = 12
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
        'TlblSiki201
        '
        Me.TlblSiki201.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki201.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki201.Location = New System.Drawing.Point(5, 2)
        Me.TlblSiki201.Name = "TlblSiki201"
        Me.TlblSiki201.Size = New System.Drawing.Size(120, 18)
        Me.TlblSiki201.TabIndex = 114
        Me.TlblSiki201.Text = "税引前当期純利益"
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
        Me.pnlSiki1.Controls.Add(Me.TlblSiki1e2)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_02)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_Total)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_03)
        Me.pnlSiki1.Controls.Add(Me.numSiki1_01)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki1e3)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki102)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki1e1)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki103)
        Me.pnlSiki1.Controls.Add(Me.TlblSiki101)
        Me.pnlSiki1.Controls.Add(Me.TlblBackColor1)
        Me.pnlSiki1.Location = New System.Drawing.Point(116, 35)
        Me.pnlSiki1.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSiki1.Name = "pnlSiki1"
        Me.pnlSiki1.Size = New System.Drawing.Size(802, 49)
        Me.pnlSiki1.TabIndex = 147
        '
        'TlblSiki1e2
        '
        Me.TlblSiki1e2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki1e2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki1e2.Location = New System.Drawing.Point(380, 2)
        Me.TlblSiki1e2.Name = "TlblSiki1e2"
        Me.TlblSiki1e2.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki1e2.TabIndex = 123
        Me.TlblSiki1e2.Text = "－"
        Me.TlblSiki1e2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numSiki1_02
        '
        Me.numSiki1_02.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField219.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_02.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField725, NumberIntegerPartDisplayField219})
        Me.numSiki1_02.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_02.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_02.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_02.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_02.HighlightText = True
        Me.numSiki1_02.Location = New System.Drawing.Point(225, 24)
        Me.numSiki1_02.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki1_02.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_02.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_02.Name = "numSiki1_02"
        Me.numSiki1_02.Size = New System.Drawing.Size(119, 20)
        Me.numSiki1_02.Spin.AllowSpin = False
        Me.numSiki1_02.TabIndex = 9
        '
        'numSiki1_Total
        '
        Me.numSiki1_Total.BackColor = System.Drawing.Color.LightGray
        Me.numSiki1_Total.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField211.GroupSizes = New Integer() {3, 3, 3, 3, 3, 0}
        Me.numSiki1_Total.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField721, NumberIntegerPartDisplayField211})
        Me.numSiki1_Total.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_Total.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_Total.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_Total.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_Total.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_Total.HighlightText = True
        Me.numSiki1_Total.Location = New System.Drawing.Point(644, 24)
        Me.numSiki1_Total.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki1_Total.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_Total.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_Total.Name = "numSiki1_Total"
        Me.numSiki1_Total.ReadOnly = True
        Me.numSiki1_Total.Size = New System.Drawing.Size(150, 20)
        Me.numSiki1_Total.Spin.AllowSpin = False
        Me.numSiki1_Total.TabIndex = 11
        Me.numSiki1_Total.TabStop = False
        '
        'numSiki1_03
        '
        Me.numSiki1_03.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField203.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_03.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField717, NumberIntegerPartDisplayField203})
        Me.numSiki1_03.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_03.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_03.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_03.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_03.HighlightText = True
        Me.numSiki1_03.Location = New System.Drawing.Point(450, 24)
        Me.numSiki1_03.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki1_03.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_03.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_03.Name = "numSiki1_03"
        Me.numSiki1_03.Size = New System.Drawing.Size(119, 20)
        Me.numSiki1_03.Spin.AllowSpin = False
        Me.numSiki1_03.TabIndex = 10
        '
        'numSiki1_01
        '
        Me.numSiki1_01.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        NumberIntegerPartDisplayField201.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_01.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField715, NumberIntegerPartDisplayField201})
        Me.numSiki1_01.Fields.DecimalPart.MaxDigits = 0
        Me.numSiki1_01.Fields.IntegerPart.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numSiki1_01.Fields.IntegerPart.MaxDigits = 12
        Me.numSiki1_01.Fields.IntegerPart.MinDigits = 1
        Me.numSiki1_01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSiki1_01.HighlightText = True
        Me.numSiki1_01.Location = New System.Drawing.Point(2, 24)
        Me.numSiki1_01.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Neither
        Me.numSiki1_01.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numSiki1_01.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.numSiki1_01.Name = "numSiki1_01"
        Me.numSiki1_01.Size = New System.Drawing.Size(119, 20)
        Me.numSiki1_01.Spin.AllowSpin = False
        Me.numSiki1_01.TabIndex = 8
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
        'TlblSiki102
        '
        Me.TlblSiki102.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki102.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki102.Location = New System.Drawing.Point(225, 2)
        Me.TlblSiki102.Name = "TlblSiki102"
        Me.TlblSiki102.Size = New System.Drawing.Size(119, 18)
        Me.TlblSiki102.TabIndex = 118
        Me.TlblSiki102.Text = "減価償却費"
        Me.TlblSiki102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki1e1
        '
        Me.TlblSiki1e1.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki1e1.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki1e1.Location = New System.Drawing.Point(160, 2)
        Me.TlblSiki1e1.Name = "TlblSiki1e1"
        Me.TlblSiki1e1.Size = New System.Drawing.Size(30, 18)
        Me.TlblSiki1e1.TabIndex = 117
        Me.TlblSiki1e1.Text = "＋"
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
        Me.TlblSiki103.Text = "年間銀行返済額"
        Me.TlblSiki103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblSiki101
        '
        Me.TlblSiki101.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblSiki101.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblSiki101.Location = New System.Drawing.Point(23, 2)
        Me.TlblSiki101.Name = "TlblSiki101"
        Me.TlblSiki101.Size = New System.Drawing.Size(77, 18)
        Me.TlblSiki101.TabIndex = 114
        Me.TlblSiki101.Text = "当期純利益"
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
        Me.TlblCalc4.Location = New System.Drawing.Point(40, 245)
        Me.TlblCalc4.Name = "TlblCalc4"
        Me.TlblCalc4.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc4.TabIndex = 101
        Me.TlblCalc4.Text = "戦略資金④"
        Me.TlblCalc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblCalc3
        '
        Me.TlblCalc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblCalc3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblCalc3.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblCalc3.Location = New System.Drawing.Point(41, 175)
        Me.TlblCalc3.Name = "TlblCalc3"
        Me.TlblCalc3.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc3.TabIndex = 100
        Me.TlblCalc3.Text = "戦略資金③"
        Me.TlblCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TlblCalc2
        '
        Me.TlblCalc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TlblCalc2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TlblCalc2.ForeColor = System.Drawing.Color.DarkBlue
        Me.TlblCalc2.Location = New System.Drawing.Point(41, 105)
        Me.TlblCalc2.Name = "TlblCalc2"
        Me.TlblCalc2.Size = New System.Drawing.Size(77, 49)
        Me.TlblCalc2.TabIndex = 99
        Me.TlblCalc2.Text = "戦略資金②"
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
        Me.TlblCalc1.Text = "戦略資金①"
        Me.TlblCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingakuTani
        '
        Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
        Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKingakuTani.Location = New System.Drawing.Point(776, 12)
        Me.lblKingakuTani.Name = "lblKingakuTani"
        Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblKingakuTani.Size = New System.Drawing.Size(100, 25)
        Me.lblKingakuTani.TabIndex = 214
        Me.lblKingakuTani.Text = "（単位：千円）"
        Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdSave.Location = New System.Drawing.Point(882, 12)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 25)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "保存"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Location = New System.Drawing.Point(8, 9)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 1
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(700, 30)
        Me.lblOperation.TabIndex = 2
        Me.lblOperation.Text = "財務強化対策 ＞ 戦略資金の算定"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(49, 545)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(825, 32)
        Me.Label10.TabIndex = 225
        Me.Label10.Text = "初期設定の財務情報で「期中データを使用しない」を選択したとしても、期中の予算/比例配分の数値が使用されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "なお、数値は手入力で修正することも" &
    "できます。"
        '
        'frmZaiKyouka03
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmZaiKyouka03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlArea1.ResumeLayout(False)
        Me.pnlSiki4.ResumeLayout(False)
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki4_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki4_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSiki3.ResumeLayout(False)
        CType(Me.numSiki3_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki3_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSiki2.ResumeLayout(False)
        CType(Me.numSiki2_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki2_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSiki1.ResumeLayout(False)
        CType(Me.numSiki1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki1_Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiki1_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents pnlArea1 As System.Windows.Forms.Panel
    Friend WithEvents btnBackToInit As System.Windows.Forms.Button
    Friend WithEvents pnlSiki4 As System.Windows.Forms.Panel
    Friend WithEvents numSiki4_Total As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki4_01 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblSiki4e3 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki401 As System.Windows.Forms.Label
    Friend WithEvents TlblBackColor4 As System.Windows.Forms.Label
    Friend WithEvents pnlSiki3 As System.Windows.Forms.Panel
    Friend WithEvents numSiki3_Total As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki3_02 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki3_01 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblSiki3e4 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki3Total As System.Windows.Forms.Label
    Friend WithEvents TlblSiki302 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki3e1 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki301 As System.Windows.Forms.Label
    Friend WithEvents TlblBackColor3 As System.Windows.Forms.Label
    Friend WithEvents pnlSiki2 As System.Windows.Forms.Panel
    Friend WithEvents numSiki2_Total As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki2_01 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblSiki2e4 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki201 As System.Windows.Forms.Label
    Friend WithEvents TlblBackColor2 As System.Windows.Forms.Label
    Friend WithEvents pnlSiki1 As System.Windows.Forms.Panel
    Friend WithEvents numSiki1_Total As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki1_03 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki1_01 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblSiki1e3 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki102 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki1e1 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki103 As System.Windows.Forms.Label
    Friend WithEvents TlblSiki101 As System.Windows.Forms.Label
    Friend WithEvents TlblBackColor1 As System.Windows.Forms.Label
    Friend WithEvents TlblCalc4 As System.Windows.Forms.Label
    Friend WithEvents TlblCalc3 As System.Windows.Forms.Label
    Friend WithEvents TlblCalc2 As System.Windows.Forms.Label
    Friend WithEvents TlblCalc1 As System.Windows.Forms.Label
    Friend WithEvents numSiki1_02 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblSiki1e2 As System.Windows.Forms.Label
    Friend WithEvents cboNen As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
