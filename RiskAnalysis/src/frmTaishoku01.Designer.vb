Imports C1.Win.C1FlexGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaishoku01
    Inherits frmBaseForm

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim NumberIntegerPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField2 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberDecimalSeparatorDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalSeparatorDisplayField()
        Dim NumberDecimalPartDisplayField1 As GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberDecimalPartDisplayField()
        Dim NumberIntegerPartDisplayField3 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim NumberIntegerPartDisplayField4 As GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField = New GrapeCity.Win.Editors.Fields.NumberIntegerPartDisplayField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTaishoku01))
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.numKourouRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numKousekiRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numKingaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.numNenrei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblTitle4 = New System.Windows.Forms.Label()
        Me.lblTitle3 = New System.Windows.Forms.Label()
        Me.grdSetupVlues = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.grdAvg = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.pnlMain.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.numKourouRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKousekiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNenrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSetupVlues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAvg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.lblKingakuTani)
        Me.pnlMain.Controls.Add(Me.MenuStrip1)
        Me.pnlMain.Controls.Add(Me.lblOperationMark)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.Panel3)
        Me.pnlMain.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(990, 587)
        Me.pnlMain.TabIndex = 25
        '
        'lblKingakuTani
        '
        Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
        Me.lblKingakuTani.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblKingakuTani.Location = New System.Drawing.Point(634, 19)
        Me.lblKingakuTani.Name = "lblKingakuTani"
        Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblKingakuTani.Size = New System.Drawing.Size(129, 25)
        Me.lblKingakuTani.TabIndex = 164
        Me.lblKingakuTani.Text = "（単位：百万円）"
        Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKingakuTani.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(990, 26)
        Me.MenuStrip1.TabIndex = 163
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
        Me.lblOperationMark.TabIndex = 152
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(594, 30)
        Me.lblOperation.TabIndex = 151
        Me.lblOperation.Text = "役員退職金対策 ＞ 功績倍率法"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.numKourouRitu)
        Me.Panel3.Controls.Add(Me.numKousekiRitu)
        Me.Panel3.Controls.Add(Me.numKingaku)
        Me.Panel3.Controls.Add(Me.numNenrei)
        Me.Panel3.Controls.Add(Me.btnSave)
        Me.Panel3.Controls.Add(Me.lblTitle1)
        Me.Panel3.Controls.Add(Me.lblTitle4)
        Me.Panel3.Controls.Add(Me.lblTitle3)
        Me.Panel3.Controls.Add(Me.grdSetupVlues)
        Me.Panel3.Controls.Add(Me.lblTitle2)
        Me.Panel3.Controls.Add(Me.grdAvg)
        Me.Panel3.Controls.Add(Me.grdMain)
        Me.Panel3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel3.Location = New System.Drawing.Point(8, 47)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(974, 537)
        Me.Panel3.TabIndex = 147
        '
        'numKourouRitu
        '
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {0}
        Me.numKourouRitu.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField1})
        Me.numKourouRitu.Fields.DecimalPart.MaxDigits = 0
        Me.numKourouRitu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numKourouRitu.Fields.IntegerPart.MaxDigits = 3
        Me.numKourouRitu.Fields.IntegerPart.MinDigits = 1
        Me.numKourouRitu.Fields.SignPrefix.NegativePattern = ""
        Me.numKourouRitu.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKourouRitu.HighlightText = True
        Me.numKourouRitu.Location = New System.Drawing.Point(680, 442)
        Me.numKourouRitu.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.IgnoreFixedDecimalDigits
        Me.numKourouRitu.MaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numKourouRitu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKourouRitu.Name = "numKourouRitu"
        Me.numKourouRitu.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.numKourouRitu.Size = New System.Drawing.Size(90, 20)
        Me.numKourouRitu.Spin.AllowSpin = False
        Me.numKourouRitu.TabIndex = 181
        '
        'numKousekiRitu
        '
        NumberIntegerPartDisplayField2.GroupSizes = New Integer() {0}
        NumberDecimalPartDisplayField1.MaxDigits = 2
        NumberDecimalPartDisplayField1.MinDigits = 2
        Me.numKousekiRitu.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField2, NumberDecimalSeparatorDisplayField1, NumberDecimalPartDisplayField1})
        Me.numKousekiRitu.Fields.DecimalPart.MaxDigits = 2
        Me.numKousekiRitu.Fields.DecimalPart.MinDigits = 2
        Me.numKousekiRitu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numKousekiRitu.Fields.IntegerPart.MaxDigits = 3
        Me.numKousekiRitu.Fields.IntegerPart.MinDigits = 1
        Me.numKousekiRitu.Fields.SignPrefix.NegativePattern = ""
        Me.numKousekiRitu.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKousekiRitu.HighlightText = True
        Me.numKousekiRitu.Location = New System.Drawing.Point(680, 416)
        Me.numKousekiRitu.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.IgnoreFixedDecimalDigits
        Me.numKousekiRitu.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.numKousekiRitu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKousekiRitu.Name = "numKousekiRitu"
        Me.numKousekiRitu.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.numKousekiRitu.Size = New System.Drawing.Size(90, 20)
        Me.numKousekiRitu.Spin.AllowSpin = False
        Me.numKousekiRitu.TabIndex = 180
        '
        'numKingaku
        '
        NumberIntegerPartDisplayField3.GroupSizes = New Integer() {3, 3, 3, 0}
        Me.numKingaku.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField3})
        Me.numKingaku.Fields.IntegerPart.MinDigits = 1
        Me.numKingaku.Fields.SignPrefix.NegativePattern = ""
        Me.numKingaku.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKingaku.HighlightText = True
        Me.numKingaku.Location = New System.Drawing.Point(680, 390)
        Me.numKingaku.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.IgnoreFixedDecimalDigits
        Me.numKingaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.numKingaku.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numKingaku.Name = "numKingaku"
        Me.numKingaku.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.numKingaku.Size = New System.Drawing.Size(90, 20)
        Me.numKingaku.Spin.AllowSpin = False
        Me.numKingaku.TabIndex = 179
        '
        'numNenrei
        '
        Me.numNenrei.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        NumberIntegerPartDisplayField4.GroupSizes = New Integer() {0}
        Me.numNenrei.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberIntegerPartDisplayField4})
        Me.numNenrei.Fields.IntegerPart.MinDigits = 1
        Me.numNenrei.Fields.SignPrefix.NegativePattern = ""
        Me.numNenrei.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numNenrei.HighlightText = True
        Me.numNenrei.Location = New System.Drawing.Point(680, 364)
        Me.numNenrei.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.IgnoreFixedDecimalDigits
        Me.numNenrei.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numNenrei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numNenrei.Name = "numNenrei"
        Me.numNenrei.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.numNenrei.Size = New System.Drawing.Size(90, 20)
        Me.numNenrei.Spin.AllowSpin = False
        Me.numNenrei.TabIndex = 178
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(772, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(190, 25)
        Me.btnSave.TabIndex = 177
        Me.btnSave.Text = "結果の保存"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lblTitle1
        '
        Me.lblTitle1.BackColor = System.Drawing.Color.Blue
        Me.lblTitle1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.Color.White
        Me.lblTitle1.Location = New System.Drawing.Point(9, 7)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitle1.Size = New System.Drawing.Size(457, 24)
        Me.lblTitle1.TabIndex = 176
        Me.lblTitle1.Text = "簡易式（功績倍率法）で計算"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle4
        '
        Me.lblTitle4.BackColor = System.Drawing.Color.White
        Me.lblTitle4.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.ForeColor = System.Drawing.Color.Red
        Me.lblTitle4.Location = New System.Drawing.Point(465, 345)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(65, 16)
        Me.lblTitle4.TabIndex = 175
        Me.lblTitle4.Text = "(ご参考)"
        Me.lblTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle4.Visible = False
        '
        'lblTitle3
        '
        Me.lblTitle3.BackColor = System.Drawing.Color.Blue
        Me.lblTitle3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.ForeColor = System.Drawing.Color.White
        Me.lblTitle3.Location = New System.Drawing.Point(9, 312)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblTitle3.Size = New System.Drawing.Size(457, 24)
        Me.lblTitle3.TabIndex = 170
        Me.lblTitle3.Text = "功績倍率・功労加算率の設定"
        Me.lblTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdSetupVlues
        '
        Me.grdSetupVlues.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdSetupVlues.ColumnInfo = resources.GetString("grdSetupVlues.ColumnInfo")
        Me.grdSetupVlues.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdSetupVlues.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdSetupVlues.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdSetupVlues.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdSetupVlues.Location = New System.Drawing.Point(9, 339)
        Me.grdSetupVlues.Name = "grdSetupVlues"
        Me.grdSetupVlues.Rows.Count = 9
        Me.grdSetupVlues.Rows.DefaultSize = 22
        Me.grdSetupVlues.Rows.MaxSize = 21
        Me.grdSetupVlues.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdSetupVlues.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdSetupVlues.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Never
        Me.grdSetupVlues.Size = New System.Drawing.Size(266, 193)
        Me.grdSetupVlues.StyleInfo = resources.GetString("grdSetupVlues.StyleInfo")
        Me.grdSetupVlues.TabIndex = 169
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.White
        Me.lblTitle2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(348, 345)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(111, 16)
        Me.lblTitle2.TabIndex = 168
        Me.lblTitle2.Text = "■１年あたり平均法"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle2.Visible = False
        '
        'grdAvg
        '
        Me.grdAvg.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdAvg.AllowEditing = False
        Me.grdAvg.ColumnInfo = resources.GetString("grdAvg.ColumnInfo")
        Me.grdAvg.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdAvg.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdAvg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdAvg.Location = New System.Drawing.Point(348, 364)
        Me.grdAvg.Name = "grdAvg"
        Me.grdAvg.Rows.Count = 11
        Me.grdAvg.Rows.DefaultSize = 23
        Me.grdAvg.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdAvg.Size = New System.Drawing.Size(310, 153)
        Me.grdAvg.StyleInfo = resources.GetString("grdAvg.StyleInfo")
        Me.grdAvg.TabIndex = 167
        Me.grdAvg.TabStop = False
        Me.grdAvg.Visible = False
        '
        'grdMain
        '
        Me.grdMain.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdMain.ColumnInfo = resources.GetString("grdMain.ColumnInfo")
        Me.grdMain.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdMain.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdMain.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.grdMain.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdMain.Location = New System.Drawing.Point(9, 34)
        Me.grdMain.Name = "grdMain"
        Me.grdMain.Rows.Count = 12
        Me.grdMain.Rows.DefaultSize = 22
        Me.grdMain.Rows.MaxSize = 21
        Me.grdMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.grdMain.Size = New System.Drawing.Size(953, 273)
        Me.grdMain.StyleInfo = resources.GetString("grdMain.StyleInfo")
        Me.grdMain.TabIndex = 59
        '
        'frmTaishoku01
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTaishoku01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.numKourouRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKousekiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNenrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSetupVlues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAvg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents grdMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuSave As ToolStripMenuItem
    Friend WithEvents lblKingakuTani As Label
    Friend WithEvents btnSave As Button
    Friend WithEvents lblTitle1 As Label
    Friend WithEvents lblTitle4 As Label
    Friend WithEvents lblTitle3 As Label
    Friend WithEvents grdSetupVlues As C1FlexGrid
    Friend WithEvents lblTitle2 As Label
    Friend WithEvents grdAvg As C1FlexGrid
    Friend WithEvents numKourouRitu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numKousekiRitu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numKingaku As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numNenrei As GrapeCity.Win.Editors.GcNumber
End Class
