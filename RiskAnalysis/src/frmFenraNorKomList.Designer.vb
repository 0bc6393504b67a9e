<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFenraNorKomList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFenraNorKomList))
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.txtSearchString = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.grdKomonList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.cmdSearch = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.lblSelString = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.txtSearchString, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdKomonList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSearchString
        '
        Me.txtSearchString.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSearchString.HighlightText = True
        Me.txtSearchString.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSearchString.Location = New System.Drawing.Point(87, 58)
        Me.txtSearchString.MaxLength = 40
        Me.txtSearchString.MaxLengthUnit = CType(1, GrapeCity.Win.Editors.LengthUnit)
        Me.txtSearchString.Name = "txtSearchString"
        Me.txtSearchString.Size = New System.Drawing.Size(405, 24)
        Me.txtSearchString.TabIndex = 3
        '
        'grdKomonList
        '
        Me.grdKomonList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.grdKomonList.AllowEditing = False
        Me.grdKomonList.ColumnInfo = resources.GetString("grdKomonList.ColumnInfo")
        Me.grdKomonList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.grdKomonList.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdKomonList.Location = New System.Drawing.Point(17, 89)
        Me.grdKomonList.Name = "grdKomonList"
        Me.grdKomonList.Rows.Count = 26
        Me.grdKomonList.Rows.DefaultSize = 23
        Me.grdKomonList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdKomonList.ScrollOptions = CType(1, C1.Win.C1FlexGrid.ScrollFlags)
        Me.grdKomonList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.grdKomonList.Size = New System.Drawing.Size(531, 488)
        Me.grdKomonList.StyleInfo = resources.GetString("grdKomonList.StyleInfo")
        Me.grdKomonList.TabIndex = 5
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(13, 13)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 0
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(31, 13)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(365, 35)
        Me.lblOperation.TabIndex = 1
        Me.lblOperation.Text = "顧問先選択"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdSearch
        '
        Me.cmdSearch.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSearch.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSearch.ForeColor = System.Drawing.Color.Black
        Me.cmdSearch.Location = New System.Drawing.Point(503, 56)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(45, 28)
        Me.cmdSearch.TabIndex = 4
        Me.cmdSearch.Text = "検索"
        Me.cmdSearch.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(424, 588)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(124, 28)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'lblSelString
        '
        Me.lblSelString.BackColor = System.Drawing.Color.Transparent
        Me.lblSelString.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelString.Location = New System.Drawing.Point(4, 58)
        Me.lblSelString.Name = "lblSelString"
        Me.lblSelString.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSelString.Size = New System.Drawing.Size(82, 24)
        Me.lblSelString.TabIndex = 2
        Me.lblSelString.Text = "文字列検索"
        Me.lblSelString.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOK.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(294, 588)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(124, 28)
        Me.cmdOK.TabIndex = 6
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 628)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(565, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 27
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmFenraNorKomList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(565, 650)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtSearchString)
        Me.Controls.Add(Me.grdKomonList)
        Me.Controls.Add(Me.lblOperationMark)
        Me.Controls.Add(Me.lblOperation)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblSelString)
        Me.Controls.Add(Me.cmdOK)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 720)
        Me.MinimizeBox = False
        Me.Name = "frmFenraNorKomList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.txtSearchString, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdKomonList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents txtSearchString As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents grdKomonList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblSelString As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
