<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTeianName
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTeianName))
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.pnlSetName2 = New System.Windows.Forms.Panel()
        Me.pnlTeianNameNew = New System.Windows.Forms.Panel()
        Me.txtTeianNameNew = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblTeianNameNew = New System.Windows.Forms.Label()
        Me.pnlTeianNameOrg = New System.Windows.Forms.Panel()
        Me.lblTeianNameOrg = New System.Windows.Forms.Label()
        Me.tlblTeianNameOrg = New System.Windows.Forms.Label()
        Me.pnlSetName1 = New System.Windows.Forms.Panel()
        Me.pnlTeianName = New System.Windows.Forms.Panel()
        Me.txtTeianName = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblTeianName = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlSetName2.SuspendLayout()
        Me.pnlTeianNameNew.SuspendLayout()
        CType(Me.txtTeianNameNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTeianNameOrg.SuspendLayout()
        Me.pnlSetName1.SuspendLayout()
        Me.pnlTeianName.SuspendLayout()
        CType(Me.txtTeianName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(13, 13)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 8
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(31, 13)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(317, 35)
        Me.lblOperation.TabIndex = 9
        Me.lblOperation.Text = "ファイル名の登録"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCancel.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(526, 168)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(141, 27)
        Me.cmdCancel.TabIndex = 15
        Me.cmdCancel.Text = "ｷｬﾝｾﾙ"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOk.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOk.Location = New System.Drawing.Point(379, 168)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(141, 27)
        Me.cmdOk.TabIndex = 14
        Me.cmdOk.Text = "OK"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'pnlSetName2
        '
        Me.pnlSetName2.Controls.Add(Me.pnlTeianNameNew)
        Me.pnlSetName2.Controls.Add(Me.pnlTeianNameOrg)
        Me.pnlSetName2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSetName2.Location = New System.Drawing.Point(12, 62)
        Me.pnlSetName2.Name = "pnlSetName2"
        Me.pnlSetName2.Size = New System.Drawing.Size(654, 95)
        Me.pnlSetName2.TabIndex = 16
        '
        'pnlTeianNameNew
        '
        Me.pnlTeianNameNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTeianNameNew.Controls.Add(Me.txtTeianNameNew)
        Me.pnlTeianNameNew.Controls.Add(Me.tlblTeianNameNew)
        Me.pnlTeianNameNew.Location = New System.Drawing.Point(6, 47)
        Me.pnlTeianNameNew.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTeianNameNew.Name = "pnlTeianNameNew"
        Me.pnlTeianNameNew.Size = New System.Drawing.Size(644, 33)
        Me.pnlTeianNameNew.TabIndex = 20
        '
        'txtTeianNameNew
        '
        Me.txtTeianNameNew.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeianNameNew.HighlightText = True
        Me.txtTeianNameNew.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTeianNameNew.Location = New System.Drawing.Point(126, 4)
        Me.txtTeianNameNew.MaxLength = 255
        Me.txtTeianNameNew.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.txtTeianNameNew.Name = "txtTeianNameNew"
        Me.txtTeianNameNew.Size = New System.Drawing.Size(508, 24)
        Me.txtTeianNameNew.TabIndex = 18
        Me.txtTeianNameNew.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        '
        'tlblTeianNameNew
        '
        Me.tlblTeianNameNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblTeianNameNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblTeianNameNew.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblTeianNameNew.ForeColor = System.Drawing.Color.Blue
        Me.tlblTeianNameNew.Location = New System.Drawing.Point(-1, -1)
        Me.tlblTeianNameNew.Name = "tlblTeianNameNew"
        Me.tlblTeianNameNew.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblTeianNameNew.Size = New System.Drawing.Size(120, 33)
        Me.tlblTeianNameNew.TabIndex = 19
        Me.tlblTeianNameNew.Text = "複写先ファイル名"
        Me.tlblTeianNameNew.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTeianNameOrg
        '
        Me.pnlTeianNameOrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTeianNameOrg.Controls.Add(Me.lblTeianNameOrg)
        Me.pnlTeianNameOrg.Controls.Add(Me.tlblTeianNameOrg)
        Me.pnlTeianNameOrg.Location = New System.Drawing.Point(6, 15)
        Me.pnlTeianNameOrg.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTeianNameOrg.Name = "pnlTeianNameOrg"
        Me.pnlTeianNameOrg.Size = New System.Drawing.Size(644, 33)
        Me.pnlTeianNameOrg.TabIndex = 19
        '
        'lblTeianNameOrg
        '
        Me.lblTeianNameOrg.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeianNameOrg.Location = New System.Drawing.Point(125, 3)
        Me.lblTeianNameOrg.Name = "lblTeianNameOrg"
        Me.lblTeianNameOrg.Size = New System.Drawing.Size(508, 24)
        Me.lblTeianNameOrg.TabIndex = 20
        Me.lblTeianNameOrg.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        Me.lblTeianNameOrg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlblTeianNameOrg
        '
        Me.tlblTeianNameOrg.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblTeianNameOrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblTeianNameOrg.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblTeianNameOrg.ForeColor = System.Drawing.Color.Blue
        Me.tlblTeianNameOrg.Location = New System.Drawing.Point(-1, -1)
        Me.tlblTeianNameOrg.Name = "tlblTeianNameOrg"
        Me.tlblTeianNameOrg.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblTeianNameOrg.Size = New System.Drawing.Size(120, 33)
        Me.tlblTeianNameOrg.TabIndex = 19
        Me.tlblTeianNameOrg.Text = "複写元ファイル名"
        Me.tlblTeianNameOrg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSetName1
        '
        Me.pnlSetName1.Controls.Add(Me.pnlTeianName)
        Me.pnlSetName1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSetName1.Location = New System.Drawing.Point(106, 1)
        Me.pnlSetName1.Name = "pnlSetName1"
        Me.pnlSetName1.Size = New System.Drawing.Size(654, 95)
        Me.pnlSetName1.TabIndex = 17
        '
        'pnlTeianName
        '
        Me.pnlTeianName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTeianName.Controls.Add(Me.txtTeianName)
        Me.pnlTeianName.Controls.Add(Me.tlblTeianName)
        Me.pnlTeianName.Location = New System.Drawing.Point(6, 31)
        Me.pnlTeianName.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlTeianName.Name = "pnlTeianName"
        Me.pnlTeianName.Size = New System.Drawing.Size(640, 33)
        Me.pnlTeianName.TabIndex = 20
        '
        'txtTeianName
        '
        Me.txtTeianName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeianName.HighlightText = True
        Me.txtTeianName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTeianName.Location = New System.Drawing.Point(125, 4)
        Me.txtTeianName.MaxLength = 255
        Me.txtTeianName.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Byte
        Me.txtTeianName.Name = "txtTeianName"
        Me.txtTeianName.Size = New System.Drawing.Size(506, 24)
        Me.txtTeianName.TabIndex = 20
        Me.txtTeianName.Text = "WWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWWW"
        '
        'tlblTeianName
        '
        Me.tlblTeianName.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tlblTeianName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblTeianName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblTeianName.ForeColor = System.Drawing.Color.Blue
        Me.tlblTeianName.Location = New System.Drawing.Point(-1, -1)
        Me.tlblTeianName.Name = "tlblTeianName"
        Me.tlblTeianName.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblTeianName.Size = New System.Drawing.Size(120, 33)
        Me.tlblTeianName.TabIndex = 21
        Me.tlblTeianName.Text = "ファイル名"
        Me.tlblTeianName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmTeianName
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(680, 205)
        Me.Controls.Add(Me.pnlSetName2)
        Me.Controls.Add(Me.pnlSetName1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.lblOperationMark)
        Me.Controls.Add(Me.lblOperation)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTeianName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlSetName2.ResumeLayout(False)
        Me.pnlTeianNameNew.ResumeLayout(False)
        CType(Me.txtTeianNameNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTeianNameOrg.ResumeLayout(False)
        Me.pnlSetName1.ResumeLayout(False)
        Me.pnlTeianName.ResumeLayout(False)
        CType(Me.txtTeianName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents pnlSetName2 As System.Windows.Forms.Panel
    Friend WithEvents pnlSetName1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlTeianNameNew As System.Windows.Forms.Panel
    Friend WithEvents txtTeianNameNew As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents tlblTeianNameNew As System.Windows.Forms.Label
    Friend WithEvents pnlTeianNameOrg As System.Windows.Forms.Panel
    Friend WithEvents lblTeianNameOrg As System.Windows.Forms.Label
    Friend WithEvents tlblTeianNameOrg As System.Windows.Forms.Label
    Friend WithEvents pnlTeianName As System.Windows.Forms.Panel
    Friend WithEvents txtTeianName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents tlblTeianName As System.Windows.Forms.Label
End Class
