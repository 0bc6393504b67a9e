<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTeianReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTeianReport))
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlFooter1 = New System.Windows.Forms.Panel()
        Me.chkAllSel = New System.Windows.Forms.CheckBox()
        Me.lblAllSel = New System.Windows.Forms.Label()
        Me.btnRiyouShomei = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRepCnt = New System.Windows.Forms.Label()
        Me.lblMaisu = New System.Windows.Forms.Label()
        Me.lblGokei = New System.Windows.Forms.Label()
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.lblComment1 = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.grdTeianPrint = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.lblSetsumei1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        Me.pnlFooter1.SuspendLayout()
        CType(Me.grdTeianPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.pnlFooter1)
        Me.pnlMain.Controls.Add(Me.lblComment1)
        Me.pnlMain.Controls.Add(Me.lblLine)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.grdTeianPrint)
        Me.pnlMain.Controls.Add(Me.lblSetsumei1)
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(998, 626)
        Me.pnlMain.TabIndex = 24
        '
        'pnlFooter1
        '
        Me.pnlFooter1.Controls.Add(Me.chkAllSel)
        Me.pnlFooter1.Controls.Add(Me.lblAllSel)
        Me.pnlFooter1.Controls.Add(Me.btnRiyouShomei)
        Me.pnlFooter1.Controls.Add(Me.Label1)
        Me.pnlFooter1.Controls.Add(Me.lblRepCnt)
        Me.pnlFooter1.Controls.Add(Me.lblMaisu)
        Me.pnlFooter1.Controls.Add(Me.lblGokei)
        Me.pnlFooter1.Controls.Add(Me.cmdPreview)
        Me.pnlFooter1.Location = New System.Drawing.Point(348, 315)
        Me.pnlFooter1.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlFooter1.Name = "pnlFooter1"
        Me.pnlFooter1.Size = New System.Drawing.Size(501, 104)
        Me.pnlFooter1.TabIndex = 2
        '
        'chkAllSel
        '
        Me.chkAllSel.Location = New System.Drawing.Point(148, 2)
        Me.chkAllSel.Name = "chkAllSel"
        Me.chkAllSel.Size = New System.Drawing.Size(15, 22)
        Me.chkAllSel.TabIndex = 0
        Me.chkAllSel.UseVisualStyleBackColor = True
        '
        'lblAllSel
        '
        Me.lblAllSel.BackColor = System.Drawing.Color.White
        Me.lblAllSel.Location = New System.Drawing.Point(10, 2)
        Me.lblAllSel.Name = "lblAllSel"
        Me.lblAllSel.Size = New System.Drawing.Size(90, 21)
        Me.lblAllSel.TabIndex = 165
        Me.lblAllSel.Text = "全て選択"
        Me.lblAllSel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnRiyouShomei
        '
        Me.btnRiyouShomei.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRiyouShomei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRiyouShomei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRiyouShomei.Location = New System.Drawing.Point(242, 64)
        Me.btnRiyouShomei.Name = "btnRiyouShomei"
        Me.btnRiyouShomei.Size = New System.Drawing.Size(203, 28)
        Me.btnRiyouShomei.TabIndex = 2
        Me.btnRiyouShomei.Text = "利用証明書出力"
        Me.btnRiyouShomei.UseVisualStyleBackColor = False
        Me.btnRiyouShomei.Visible = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(3, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 1)
        Me.Label1.TabIndex = 163
        '
        'lblRepCnt
        '
        Me.lblRepCnt.Location = New System.Drawing.Point(126, 36)
        Me.lblRepCnt.Name = "lblRepCnt"
        Me.lblRepCnt.Size = New System.Drawing.Size(37, 17)
        Me.lblRepCnt.TabIndex = 162
        Me.lblRepCnt.Text = "XX"
        Me.lblRepCnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMaisu
        '
        Me.lblMaisu.AutoSize = True
        Me.lblMaisu.Location = New System.Drawing.Point(172, 36)
        Me.lblMaisu.Name = "lblMaisu"
        Me.lblMaisu.Size = New System.Drawing.Size(21, 17)
        Me.lblMaisu.TabIndex = 161
        Me.lblMaisu.Text = "枚"
        '
        'lblGokei
        '
        Me.lblGokei.AutoSize = True
        Me.lblGokei.Location = New System.Drawing.Point(39, 36)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(34, 17)
        Me.lblGokei.TabIndex = 160
        Me.lblGokei.Text = "合計"
        '
        'cmdPreview
        '
        Me.cmdPreview.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPreview.Location = New System.Drawing.Point(242, 30)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(203, 28)
        Me.cmdPreview.TabIndex = 1
        Me.cmdPreview.Text = "提案書印刷"
        Me.cmdPreview.UseVisualStyleBackColor = False
        '
        'lblComment1
        '
        Me.lblComment1.BackColor = System.Drawing.Color.White
        Me.lblComment1.Location = New System.Drawing.Point(555, 265)
        Me.lblComment1.Name = "lblComment1"
        Me.lblComment1.Size = New System.Drawing.Size(90, 24)
        Me.lblComment1.TabIndex = 159
        Me.lblComment1.Text = "（印刷推奨）"
        Me.lblComment1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Black
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLine.Location = New System.Drawing.Point(8, 9)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(10, 35)
        Me.lblLine.TabIndex = 150
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(526, 30)
        Me.lblOperation.TabIndex = 149
        Me.lblOperation.Text = "提案書印刷"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdTeianPrint
        '
        Me.grdTeianPrint.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.FixedSingle
        Me.grdTeianPrint.ColumnInfo = resources.GetString("grdTeianPrint.ColumnInfo")
        Me.grdTeianPrint.HighLight = C1.Win.C1FlexGrid.HighLightEnum.WithFocus
        Me.grdTeianPrint.Location = New System.Drawing.Point(8, 97)
        Me.grdTeianPrint.Name = "grdTeianPrint"
        Me.grdTeianPrint.Rows.Count = 11
        Me.grdTeianPrint.Rows.DefaultSize = 23
        Me.grdTeianPrint.Rows.MinSize = 24
        Me.grdTeianPrint.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grdTeianPrint.Size = New System.Drawing.Size(546, 218)
        Me.grdTeianPrint.StyleInfo = resources.GetString("grdTeianPrint.StyleInfo")
        Me.grdTeianPrint.TabIndex = 1
        '
        'lblSetsumei1
        '
        Me.lblSetsumei1.BackColor = System.Drawing.Color.White
        Me.lblSetsumei1.Location = New System.Drawing.Point(8, 67)
        Me.lblSetsumei1.Name = "lblSetsumei1"
        Me.lblSetsumei1.Size = New System.Drawing.Size(236, 23)
        Me.lblSetsumei1.TabIndex = 98
        Me.lblSetsumei1.Text = "印刷する資料を選択してください。"
        Me.lblSetsumei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmTeianReport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 720)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 720)
        Me.MinimumSize = New System.Drawing.Size(1024, 720)
        Me.Name = "frmTeianReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlFooter1.ResumeLayout(False)
        Me.pnlFooter1.PerformLayout()
        CType(Me.grdTeianPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblSetsumei1 As System.Windows.Forms.Label
    Friend WithEvents grdTeianPrint As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblComment1 As System.Windows.Forms.Label
    Friend WithEvents pnlFooter1 As System.Windows.Forms.Panel
    Friend WithEvents chkAllSel As System.Windows.Forms.CheckBox
    Friend WithEvents lblAllSel As System.Windows.Forms.Label
    Friend WithEvents btnRiyouShomei As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRepCnt As System.Windows.Forms.Label
    Friend WithEvents lblMaisu As System.Windows.Forms.Label
    Friend WithEvents lblGokei As System.Windows.Forms.Label
    Friend WithEvents cmdPreview As System.Windows.Forms.Button
End Class
