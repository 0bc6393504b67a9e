<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmYakuinHoshou
  Inherits RiskAnalysis.frmBaseForm

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try 
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYakuinHoshou))
    Me.pnlMain = New System.Windows.Forms.Panel()
    Me.lblKingakuTani = New System.Windows.Forms.Label()
    Me.cmdCancel = New System.Windows.Forms.Button()
    Me.cmdOK = New System.Windows.Forms.Button()
    Me.numKeieiFutan = New GrapeCity.Win.Editors.GcNumber(Me.components)
    Me.lblOperationMark = New System.Windows.Forms.Label()
    Me.lblOperation = New System.Windows.Forms.Label()
    Me.grdMain = New C1.Win.C1FlexGrid.C1FlexGrid()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.pnlMain.SuspendLayout
    CType(Me.numKeieiFutan,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.grdMain,System.ComponentModel.ISupportInitialize).BeginInit
    Me.SuspendLayout
    '
    'pnlMain
    '
    Me.pnlMain.BackColor = System.Drawing.Color.White
    Me.pnlMain.Controls.Add(Me.lblKingakuTani)
    Me.pnlMain.Controls.Add(Me.cmdCancel)
    Me.pnlMain.Controls.Add(Me.cmdOK)
    Me.pnlMain.Controls.Add(Me.numKeieiFutan)
    Me.pnlMain.Controls.Add(Me.lblOperationMark)
    Me.pnlMain.Controls.Add(Me.lblOperation)
    Me.pnlMain.Controls.Add(Me.grdMain)
    Me.pnlMain.Location = New System.Drawing.Point(0, 0)
    Me.pnlMain.Name = "pnlMain"
    Me.pnlMain.Size = New System.Drawing.Size(979, 343)
    Me.pnlMain.TabIndex = 25
    '
    'lblKingakuTani
    '
    Me.lblKingakuTani.BackColor = System.Drawing.Color.Transparent
    Me.lblKingakuTani.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblKingakuTani.Location = New System.Drawing.Point(801, 32)
    Me.lblKingakuTani.Name = "lblKingakuTani"
    Me.lblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    Me.lblKingakuTani.Size = New System.Drawing.Size(100, 25)
    Me.lblKingakuTani.TabIndex = 215
    Me.lblKingakuTani.Text = "（単位：百万円）"
    Me.lblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmdCancel
    '
    Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
    Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.cmdCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.cmdCancel.Location = New System.Drawing.Point(760, 309)
    Me.cmdCancel.Name = "cmdCancel"
    Me.cmdCancel.Size = New System.Drawing.Size(141, 23)
    Me.cmdCancel.TabIndex = 151
    Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
    Me.cmdCancel.UseVisualStyleBackColor = false
    '
    'cmdOK
    '
    Me.cmdOK.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
    Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.cmdOK.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.cmdOK.Location = New System.Drawing.Point(608, 309)
    Me.cmdOK.Name = "cmdOK"
    Me.cmdOK.Size = New System.Drawing.Size(141, 23)
    Me.cmdOK.TabIndex = 150
    Me.cmdOK.Text = "プレビュー表示"
    Me.cmdOK.UseVisualStyleBackColor = false
    '
    'numKeieiFutan
    '
    Me.numKeieiFutan.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
    NumberIntegerPartDisplayField1.GroupSizes = New Integer() {0}
    Me.numKeieiFutan.DisplayFields.AddRange(New GrapeCity.Win.Editors.Fields.NumberDisplayField() {NumberSignDisplayField1, NumberIntegerPartDisplayField1})
    Me.numKeieiFutan.Fields.DecimalPart.MaxDigits = 0
    Me.numKeieiFutan.Fields.IntegerPart.GroupSizes = New Integer() {0}
    Me.numKeieiFutan.Fields.IntegerPart.MaxDigits = 3
    Me.numKeieiFutan.Fields.IntegerPart.MinDigits = 1
    Me.numKeieiFutan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.numKeieiFutan.HighlightText = true
    Me.numKeieiFutan.Location = New System.Drawing.Point(342, 38)
    Me.numKeieiFutan.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.CancelInput
    Me.numKeieiFutan.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
    Me.numKeieiFutan.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.numKeieiFutan.Name = "numKeieiFutan"
    Me.numKeieiFutan.Size = New System.Drawing.Size(99, 19)
    Me.numKeieiFutan.Spin.AllowSpin = false
    Me.numKeieiFutan.TabIndex = 149
    Me.numKeieiFutan.Visible = false
    '
    'lblOperationMark
    '
    Me.lblOperationMark.BackColor = System.Drawing.Color.Black
    Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblOperationMark.Location = New System.Drawing.Point(8, 9)
    Me.lblOperationMark.Name = "lblOperationMark"
    Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
    Me.lblOperationMark.TabIndex = 148
    '
    'lblOperation
    '
    Me.lblOperation.Font = New System.Drawing.Font("MS UI Gothic", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.lblOperation.Location = New System.Drawing.Point(28, 12)
    Me.lblOperation.Name = "lblOperation"
    Me.lblOperation.Size = New System.Drawing.Size(754, 30)
    Me.lblOperation.TabIndex = 147
    Me.lblOperation.Text = "役員ごとの必要保障額"
    Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grdMain
    '
    Me.grdMain.ColumnInfo = resources.GetString("grdMain.ColumnInfo")
    Me.grdMain.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
    Me.grdMain.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
    Me.grdMain.Location = New System.Drawing.Point(8, 63)
    Me.grdMain.Name = "grdMain"
    Me.grdMain.Rows.Count = 12
    Me.grdMain.Rows.DefaultSize = 19
    Me.grdMain.Size = New System.Drawing.Size(963, 232)
    Me.grdMain.StyleInfo = resources.GetString("grdMain.StyleInfo")
    Me.grdMain.TabIndex = 58
    '
    'ToolTip1
    '
    Me.ToolTip1.AutoPopDelay = 5000
    Me.ToolTip1.InitialDelay = 3000
    Me.ToolTip1.IsBalloon = true
    Me.ToolTip1.ReshowDelay = 3000
    '
    'frmYakuinHoshou
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(979, 344)
    Me.Controls.Add(Me.pnlMain)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
    Me.MaximizeBox = false
    Me.MinimizeBox = false
    Me.Name = "frmYakuinHoshou"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = ""
    Me.pnlMain.ResumeLayout(false)
    CType(Me.numKeieiFutan,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.grdMain,System.ComponentModel.ISupportInitialize).EndInit
    Me.ResumeLayout(false)

End Sub
  Friend WithEvents pnlMain As System.Windows.Forms.Panel
  Friend WithEvents lblOperationMark As System.Windows.Forms.Label
  Friend WithEvents lblOperation As System.Windows.Forms.Label
  Friend WithEvents grdMain As C1.Win.C1FlexGrid.C1FlexGrid
  Friend WithEvents numKeieiFutan As GrapeCity.Win.Editors.GcNumber
  Friend WithEvents cmdCancel As System.Windows.Forms.Button
  Friend WithEvents cmdOK As System.Windows.Forms.Button
  Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
