<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings03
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings03))
        Me.PnlIni4 = New System.Windows.Forms.Panel()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.grdIniBkup = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.cmdIniBkup3 = New System.Windows.Forms.Button()
        Me.cmdIniBkup2 = New System.Windows.Forms.Button()
        Me.cmdIniBkup1 = New System.Windows.Forms.Button()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlIni4.SuspendLayout()
        CType(Me.grdIniBkup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlIni4
        '
        Me.PnlIni4.Controls.Add(Me.lblOperationMark)
        Me.PnlIni4.Controls.Add(Me.lblOperation)
        Me.PnlIni4.Controls.Add(Me.grdIniBkup)
        Me.PnlIni4.Controls.Add(Me.cmdIniBkup3)
        Me.PnlIni4.Controls.Add(Me.cmdIniBkup2)
        Me.PnlIni4.Controls.Add(Me.cmdIniBkup1)
        Me.PnlIni4.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PnlIni4.Location = New System.Drawing.Point(0, 0)
        Me.PnlIni4.Name = "PnlIni4"
        Me.PnlIni4.Size = New System.Drawing.Size(994, 590)
        Me.PnlIni4.TabIndex = 102
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(9, 9)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 150
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(27, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(750, 30)
        Me.lblOperation.TabIndex = 149
        Me.lblOperation.Text = "データバックアップ"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdIniBkup
        '
        Me.grdIniBkup.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdIniBkup.AllowEditing = False
        Me.grdIniBkup.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.FixedSingle
        Me.grdIniBkup.ColumnInfo = resources.GetString("grdIniBkup.ColumnInfo")
        Me.grdIniBkup.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.grdIniBkup.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdIniBkup.Location = New System.Drawing.Point(9, 56)
        Me.grdIniBkup.Name = "grdIniBkup"
        Me.grdIniBkup.Rows.Count = 1
        Me.grdIniBkup.Rows.DefaultSize = 23
        Me.grdIniBkup.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.grdIniBkup.Size = New System.Drawing.Size(794, 486)
        Me.grdIniBkup.StyleInfo = resources.GetString("grdIniBkup.StyleInfo")
        Me.grdIniBkup.TabIndex = 110
        '
        'cmdIniBkup3
        '
        Me.cmdIniBkup3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIniBkup3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdIniBkup3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdIniBkup3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdIniBkup3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdIniBkup3.Location = New System.Drawing.Point(645, 551)
        Me.cmdIniBkup3.Name = "cmdIniBkup3"
        Me.cmdIniBkup3.Size = New System.Drawing.Size(141, 27)
        Me.cmdIniBkup3.TabIndex = 108
        Me.cmdIniBkup3.Text = "バックアップ削除"
        Me.cmdIniBkup3.UseVisualStyleBackColor = False
        '
        'cmdIniBkup2
        '
        Me.cmdIniBkup2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIniBkup2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdIniBkup2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdIniBkup2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdIniBkup2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdIniBkup2.Location = New System.Drawing.Point(498, 551)
        Me.cmdIniBkup2.Name = "cmdIniBkup2"
        Me.cmdIniBkup2.Size = New System.Drawing.Size(141, 27)
        Me.cmdIniBkup2.TabIndex = 107
        Me.cmdIniBkup2.Text = "データ復元"
        Me.cmdIniBkup2.UseVisualStyleBackColor = False
        '
        'cmdIniBkup1
        '
        Me.cmdIniBkup1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIniBkup1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdIniBkup1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdIniBkup1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdIniBkup1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdIniBkup1.Location = New System.Drawing.Point(351, 551)
        Me.cmdIniBkup1.Name = "cmdIniBkup1"
        Me.cmdIniBkup1.Size = New System.Drawing.Size(141, 27)
        Me.cmdIniBkup1.TabIndex = 106
        Me.cmdIniBkup1.Text = "データバックアップ"
        Me.cmdIniBkup1.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmSettings03
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.PnlIni4)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSettings03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PnlIni4.ResumeLayout(False)
        CType(Me.grdIniBkup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlIni4 As System.Windows.Forms.Panel
    Friend WithEvents grdIniBkup As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents cmdIniBkup3 As System.Windows.Forms.Button
    Friend WithEvents cmdIniBkup2 As System.Windows.Forms.Button
    Friend WithEvents cmdIniBkup1 As System.Windows.Forms.Button
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
