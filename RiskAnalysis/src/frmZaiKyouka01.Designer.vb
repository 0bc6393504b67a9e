<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKyouka01
    Inherits RiskAnalysis.frmBaseForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKyouka01))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblKingakuTani = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.numShoyo = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.pnlSub = New System.Windows.Forms.Panel()
        Me.lblHokenryou = New System.Windows.Forms.Label()
        Me.lblRieki = New System.Windows.Forms.Label()
        Me.grdShoyoNum = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdHokenryou = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.grdRieki = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.pnlSetUp = New System.Windows.Forms.Panel()
        Me.lblSetup1 = New System.Windows.Forms.Label()
        Me.cmdDisp = New System.Windows.Forms.Button()
        Me.cboNen = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.lblSettei = New System.Windows.Forms.Label()
        Me.tlblTitileSettei = New System.Windows.Forms.Label()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.numShoyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSub.SuspendLayout()
        CType(Me.grdShoyoNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHokenryou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetUp.SuspendLayout()
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.lblKingakuTani)
        Me.pnlMain.Controls.Add(Me.MenuStrip1)
        Me.pnlMain.Controls.Add(Me.cmdSave)
        Me.pnlMain.Controls.Add(Me.numShoyo)
        Me.pnlMain.Controls.Add(Me.pnlSub)
        Me.pnlMain.Controls.Add(Me.pnlSetUp)
        Me.pnlMain.Controls.Add(Me.lblOperationMark)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(992, 588)
        Me.pnlMain.TabIndex = 0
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
        Me.lblKingakuTani.Text = "（単位：百万円）"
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
        'numShoyo
        '
        NumberIntegerPartDisplayField1.GroupSizes = New Integer() {0}
        Me.numShoyo.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1})
        Me.numShoyo.Fields.DecimalPart.MaxDigits = 0
        Me.numShoyo.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.numShoyo.Fields.IntegerPart.MaxDigits = 9
        Me.numShoyo.Fields.IntegerPart.MinDigits = 1
        Me.numShoyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numShoyo.HighlightText = True
        Me.numShoyo.Location = New System.Drawing.Point(861, 556)
        Me.numShoyo.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.ChangeValue
        Me.numShoyo.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numShoyo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numShoyo.Name = "numShoyo"
        Me.numShoyo.Size = New System.Drawing.Size(120, 20)
        Me.numShoyo.Spin.AllowSpin = False
        Me.numShoyo.TabIndex = 0
        Me.numShoyo.TabStop = False
        Me.numShoyo.Visible = False
        '
        'pnlSub
        '
        Me.pnlSub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSub.Controls.Add(Me.lblHokenryou)
        Me.pnlSub.Controls.Add(Me.lblRieki)
        Me.pnlSub.Controls.Add(Me.grdShoyoNum)
        Me.pnlSub.Controls.Add(Me.grdHokenryou)
        Me.pnlSub.Controls.Add(Me.grdRieki)
        Me.pnlSub.Location = New System.Drawing.Point(9, 100)
        Me.pnlSub.Name = "pnlSub"
        Me.pnlSub.Size = New System.Drawing.Size(972, 172)
        Me.pnlSub.TabIndex = 3
        '
        'lblHokenryou
        '
        Me.lblHokenryou.Location = New System.Drawing.Point(633, 5)
        Me.lblHokenryou.Name = "lblHokenryou"
        Me.lblHokenryou.Size = New System.Drawing.Size(121, 23)
        Me.lblHokenryou.TabIndex = 7
        Me.lblHokenryou.Text = "年払保険料の目安"
        Me.lblHokenryou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRieki
        '
        Me.lblRieki.Location = New System.Drawing.Point(7, 5)
        Me.lblRieki.Name = "lblRieki"
        Me.lblRieki.Size = New System.Drawing.Size(79, 23)
        Me.lblRieki.TabIndex = 4
        Me.lblRieki.Text = "利益の推移"
        Me.lblRieki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdShoyoNum
        '
        Me.grdShoyoNum.ColumnInfo = resources.GetString("grdShoyoNum.ColumnInfo")
        Me.grdShoyoNum.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdShoyoNum.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdShoyoNum.Location = New System.Drawing.Point(517, 31)
        Me.grdShoyoNum.Name = "grdShoyoNum"
        Me.grdShoyoNum.Rows.Count = 6
        Me.grdShoyoNum.Rows.DefaultSize = 19
        Me.grdShoyoNum.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdShoyoNum.Size = New System.Drawing.Size(105, 119)
        Me.grdShoyoNum.StyleInfo = resources.GetString("grdShoyoNum.StyleInfo")
        Me.grdShoyoNum.TabIndex = 3
        '
        'grdHokenryou
        '
        Me.grdHokenryou.ColumnInfo = resources.GetString("grdHokenryou.ColumnInfo")
        Me.grdHokenryou.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdHokenryou.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdHokenryou.Location = New System.Drawing.Point(631, 31)
        Me.grdHokenryou.Name = "grdHokenryou"
        Me.grdHokenryou.Rows.Count = 6
        Me.grdHokenryou.Rows.DefaultSize = 19
        Me.grdHokenryou.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdHokenryou.Size = New System.Drawing.Size(335, 119)
        Me.grdHokenryou.StyleInfo = resources.GetString("grdHokenryou.StyleInfo")
        Me.grdHokenryou.TabIndex = 8
        Me.grdHokenryou.TabStop = False
        '
        'grdRieki
        '
        Me.grdRieki.ColumnInfo = resources.GetString("grdRieki.ColumnInfo")
        Me.grdRieki.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Me.grdRieki.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.grdRieki.Location = New System.Drawing.Point(4, 31)
        Me.grdRieki.Name = "grdRieki"
        Me.grdRieki.Rows.Count = 6
        Me.grdRieki.Rows.DefaultSize = 19
        Me.grdRieki.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdRieki.Size = New System.Drawing.Size(505, 119)
        Me.grdRieki.StyleInfo = resources.GetString("grdRieki.StyleInfo")
        Me.grdRieki.TabIndex = 5
        Me.grdRieki.TabStop = False
        '
        'pnlSetUp
        '
        Me.pnlSetUp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSetUp.Controls.Add(Me.lblSetup1)
        Me.pnlSetUp.Controls.Add(Me.cmdDisp)
        Me.pnlSetUp.Controls.Add(Me.cboNen)
        Me.pnlSetUp.Controls.Add(Me.lblSettei)
        Me.pnlSetUp.Controls.Add(Me.tlblTitileSettei)
        Me.pnlSetUp.Location = New System.Drawing.Point(9, 63)
        Me.pnlSetUp.Name = "pnlSetUp"
        Me.pnlSetUp.Size = New System.Drawing.Size(417, 29)
        Me.pnlSetUp.TabIndex = 9
        '
        'lblSetup1
        '
        Me.lblSetup1.BackColor = System.Drawing.Color.White
        Me.lblSetup1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetup1.Location = New System.Drawing.Point(136, 4)
        Me.lblSetup1.Name = "lblSetup1"
        Me.lblSetup1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSetup1.Size = New System.Drawing.Size(38, 20)
        Me.lblSetup1.TabIndex = 13
        Me.lblSetup1.Text = "過去"
        Me.lblSetup1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdDisp
        '
        Me.cmdDisp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDisp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDisp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDisp.Location = New System.Drawing.Point(314, 1)
        Me.cmdDisp.Name = "cmdDisp"
        Me.cmdDisp.Size = New System.Drawing.Size(100, 25)
        Me.cmdDisp.TabIndex = 2
        Me.cmdDisp.Text = "表示"
        Me.cmdDisp.UseVisualStyleBackColor = False
        '
        'cboNen
        '
        Me.cboNen.DropDown.AllowResize = False
        Me.cboNen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNen.ListHeaderPane.Visible = False
        Me.cboNen.Location = New System.Drawing.Point(180, 4)
        Me.cboNen.MaxDropDownItems = 10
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
        'lblSettei
        '
        Me.lblSettei.Location = New System.Drawing.Point(228, 4)
        Me.lblSettei.Name = "lblSettei"
        Me.lblSettei.Size = New System.Drawing.Size(70, 20)
        Me.lblSettei.TabIndex = 12
        Me.lblSettei.Text = "年分を使用"
        Me.lblSettei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblTitileSettei
        '
        Me.tlblTitileSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblTitileSettei.ForeColor = System.Drawing.Color.DarkBlue
        Me.tlblTitileSettei.Location = New System.Drawing.Point(-3, 0)
        Me.tlblTitileSettei.Name = "tlblTitileSettei"
        Me.tlblTitileSettei.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblTitileSettei.Size = New System.Drawing.Size(136, 27)
        Me.tlblTitileSettei.TabIndex = 10
        Me.tlblTitileSettei.Text = "設定"
        Me.tlblTitileSettei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblOperation.Text = "財務強化対策 ＞ 簡易式"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmZaiKyouka01
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(992, 588)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmZaiKyouka01"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.numShoyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub.ResumeLayout(False)
        CType(Me.grdShoyoNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHokenryou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRieki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetUp.ResumeLayout(False)
        CType(Me.cboNen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlSub As System.Windows.Forms.Panel
    Friend WithEvents grdRieki As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents pnlSetUp As System.Windows.Forms.Panel
    Friend WithEvents cboNen As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lblSettei As System.Windows.Forms.Label
    Friend WithEvents tlblTitileSettei As System.Windows.Forms.Label
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents grdShoyoNum As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdHokenryou As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblHokenryou As System.Windows.Forms.Label
    Friend WithEvents lblRieki As System.Windows.Forms.Label
    Friend WithEvents numShoyo As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDisp As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblSetup1 As System.Windows.Forms.Label

End Class
