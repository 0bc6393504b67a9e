<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings02
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Me.PnlIni3 = New System.Windows.Forms.Panel
        Me.lblGuide700 = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.lblOperationMark = New System.Windows.Forms.Label
        Me.lblOperation = New System.Windows.Forms.Label
        Me.pnl2 = New System.Windows.Forms.Panel
        Me.lblDispKinGakuTani = New System.Windows.Forms.Label
        Me.tlblKingakuTani = New System.Windows.Forms.Label
        Me.pnl1 = New System.Windows.Forms.Panel
        Me.lblZeirituE = New System.Windows.Forms.Label
        Me.numZeiritu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.lblPersent = New System.Windows.Forms.Label
        Me.tlblZeiritu = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlIni3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.pnl1.SuspendLayout()
        CType(Me.numZeiritu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlIni3
        '
        Me.PnlIni3.Controls.Add(Me.lblGuide700)
        Me.PnlIni3.Controls.Add(Me.cmdSave)
        Me.PnlIni3.Controls.Add(Me.MenuStrip1)
        Me.PnlIni3.Controls.Add(Me.lblOperationMark)
        Me.PnlIni3.Controls.Add(Me.lblOperation)
        Me.PnlIni3.Controls.Add(Me.pnl2)
        Me.PnlIni3.Controls.Add(Me.pnl1)
        Me.PnlIni3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PnlIni3.Location = New System.Drawing.Point(0, 0)
        Me.PnlIni3.Name = "PnlIni3"
        Me.PnlIni3.Size = New System.Drawing.Size(994, 590)
        Me.PnlIni3.TabIndex = 0
        '
        'lblGuide700
        '
        Me.lblGuide700.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide700.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide700.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide700.ForeColor = System.Drawing.Color.Red
        Me.lblGuide700.Location = New System.Drawing.Point(13, 141)
        Me.lblGuide700.Name = "lblGuide700"
        Me.lblGuide700.Size = New System.Drawing.Size(94, 23)
        Me.lblGuide700.TabIndex = 213
        Me.lblGuide700.Text = "※は必須入力"
        Me.lblGuide700.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSave.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(882, 12)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 25)
        Me.cmdSave.TabIndex = 153
        Me.cmdSave.Text = "保存"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSave})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(994, 26)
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
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(9, 9)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 1
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(27, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(750, 30)
        Me.lblOperation.TabIndex = 2
        Me.lblOperation.Text = "前提条件"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl2
        '
        Me.pnl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl2.Controls.Add(Me.lblDispKinGakuTani)
        Me.pnl2.Controls.Add(Me.tlblKingakuTani)
        Me.pnl2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl2.Location = New System.Drawing.Point(9, 101)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(319, 33)
        Me.pnl2.TabIndex = 7
        '
        'lblDispKinGakuTani
        '
        Me.lblDispKinGakuTani.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDispKinGakuTani.Location = New System.Drawing.Point(142, 4)
        Me.lblDispKinGakuTani.Name = "lblDispKinGakuTani"
        Me.lblDispKinGakuTani.Size = New System.Drawing.Size(35, 23)
        Me.lblDispKinGakuTani.TabIndex = 215
        Me.lblDispKinGakuTani.Tag = ""
        Me.lblDispKinGakuTani.Text = "円"
        Me.lblDispKinGakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblKingakuTani
        '
        Me.tlblKingakuTani.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblKingakuTani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblKingakuTani.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblKingakuTani.ForeColor = System.Drawing.Color.Black
        Me.tlblKingakuTani.Location = New System.Drawing.Point(-1, -1)
        Me.tlblKingakuTani.Name = "tlblKingakuTani"
        Me.tlblKingakuTani.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblKingakuTani.Size = New System.Drawing.Size(137, 33)
        Me.tlblKingakuTani.TabIndex = 8
        Me.tlblKingakuTani.Text = "金額の単位"
        Me.tlblKingakuTani.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl1
        '
        Me.pnl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl1.Controls.Add(Me.lblZeirituE)
        Me.pnl1.Controls.Add(Me.numZeiritu)
        Me.pnl1.Controls.Add(Me.lblPersent)
        Me.pnl1.Controls.Add(Me.tlblZeiritu)
        Me.pnl1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl1.Location = New System.Drawing.Point(9, 69)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(319, 33)
        Me.pnl1.TabIndex = 3
        '
        'lblZeirituE
        '
        Me.lblZeirituE.BackColor = System.Drawing.Color.Transparent
        Me.lblZeirituE.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirituE.ForeColor = System.Drawing.Color.Red
        Me.lblZeirituE.Location = New System.Drawing.Point(107, 4)
        Me.lblZeirituE.Name = "lblZeirituE"
        Me.lblZeirituE.Size = New System.Drawing.Size(24, 23)
        Me.lblZeirituE.TabIndex = 154
        Me.lblZeirituE.Text = "※"
        Me.lblZeirituE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numZeiritu
        '
        Me.numZeiritu.Fields.IntegerPart.MinDigits = 1
        Me.numZeiritu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numZeiritu.HighlightText = True
        Me.numZeiritu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numZeiritu.Location = New System.Drawing.Point(142, 4)
        Me.numZeiritu.MaxMinBehavior = CType(3, GrapeCity.Win.Editors.MaxMinBehavior)
        Me.numZeiritu.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numZeiritu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numZeiritu.Name = "numZeiritu"
        Me.numZeiritu.Size = New System.Drawing.Size(35, 24)
        Me.numZeiritu.Spin.AllowSpin = False
        Me.numZeiritu.TabIndex = 5
        Me.numZeiritu.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'lblPersent
        '
        Me.lblPersent.BackColor = System.Drawing.Color.Transparent
        Me.lblPersent.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPersent.Location = New System.Drawing.Point(183, 2)
        Me.lblPersent.Name = "lblPersent"
        Me.lblPersent.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblPersent.Size = New System.Drawing.Size(38, 23)
        Me.lblPersent.TabIndex = 6
        Me.lblPersent.Text = "％"
        Me.lblPersent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblZeiritu
        '
        Me.tlblZeiritu.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblZeiritu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblZeiritu.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblZeiritu.ForeColor = System.Drawing.Color.Black
        Me.tlblZeiritu.Location = New System.Drawing.Point(-1, -1)
        Me.tlblZeiritu.Name = "tlblZeiritu"
        Me.tlblZeiritu.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblZeiritu.Size = New System.Drawing.Size(137, 33)
        Me.tlblZeiritu.TabIndex = 4
        Me.tlblZeiritu.Text = "実効税率"
        Me.tlblZeiritu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmSettings02
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.PnlIni3)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSettings02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PnlIni3.ResumeLayout(False)
        Me.PnlIni3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnl2.ResumeLayout(False)
        Me.pnl1.ResumeLayout(False)
        CType(Me.numZeiritu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlIni3 As System.Windows.Forms.Panel
    Friend WithEvents pnl2 As System.Windows.Forms.Panel
    Friend WithEvents tlblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents lblPersent As System.Windows.Forms.Label
    Friend WithEvents tlblZeiritu As System.Windows.Forms.Label
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents numZeiritu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents lblZeirituE As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblGuide700 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblDispKinGakuTani As System.Windows.Forms.Label
End Class
