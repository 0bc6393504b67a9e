<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings04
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnlNAVI = New System.Windows.Forms.Panel()
        Me.tlblNAVI = New System.Windows.Forms.Label()
        Me.pnlNX = New System.Windows.Forms.Panel()
        Me.tlblNX = New System.Windows.Forms.Label()
        Me.pnlPathNAVI = New System.Windows.Forms.Panel()
        Me.txtPathNAVI = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.cmdPathNAVI = New System.Windows.Forms.Button()
        Me.pnlPathNX = New System.Windows.Forms.Panel()
        Me.txtPathNX = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.cmdPathNX = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMain.SuspendLayout()
        Me.pnlNAVI.SuspendLayout()
        Me.pnlNX.SuspendLayout()
        Me.pnlPathNAVI.SuspendLayout()
        CType(Me.txtPathNAVI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPathNX.SuspendLayout()
        CType(Me.txtPathNX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cmdSave)
        Me.pnlMain.Controls.Add(Me.lblOperationMark)
        Me.pnlMain.Controls.Add(Me.lblOperation)
        Me.pnlMain.Controls.Add(Me.pnlNAVI)
        Me.pnlMain.Controls.Add(Me.pnlNX)
        Me.pnlMain.Controls.Add(Me.pnlPathNAVI)
        Me.pnlMain.Controls.Add(Me.pnlPathNX)
        Me.pnlMain.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(994, 590)
        Me.pnlMain.TabIndex = 13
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
        Me.cmdSave.TabIndex = 12
        Me.cmdSave.Text = "保存"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'lblOperationMark
        '
        Me.lblOperationMark.BackColor = System.Drawing.Color.Black
        Me.lblOperationMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOperationMark.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperationMark.Location = New System.Drawing.Point(8, 9)
        Me.lblOperationMark.Name = "lblOperationMark"
        Me.lblOperationMark.Size = New System.Drawing.Size(10, 35)
        Me.lblOperationMark.TabIndex = 0
        '
        'lblOperation
        '
        Me.lblOperation.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOperation.Location = New System.Drawing.Point(28, 12)
        Me.lblOperation.Name = "lblOperation"
        Me.lblOperation.Size = New System.Drawing.Size(574, 30)
        Me.lblOperation.TabIndex = 1
        Me.lblOperation.Text = "FENRANOR情報"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlNAVI
        '
        Me.pnlNAVI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNAVI.Controls.Add(Me.tlblNAVI)
        Me.pnlNAVI.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNAVI.Location = New System.Drawing.Point(8, 132)
        Me.pnlNAVI.Name = "pnlNAVI"
        Me.pnlNAVI.Size = New System.Drawing.Size(602, 33)
        Me.pnlNAVI.TabIndex = 7
        '
        'tlblNAVI
        '
        Me.tlblNAVI.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblNAVI.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblNAVI.ForeColor = System.Drawing.Color.Black
        Me.tlblNAVI.Location = New System.Drawing.Point(0, 1)
        Me.tlblNAVI.Name = "tlblNAVI"
        Me.tlblNAVI.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblNAVI.Size = New System.Drawing.Size(601, 31)
        Me.tlblNAVI.TabIndex = 8
        Me.tlblNAVI.Text = "NAVI インストールフォルダ"
        Me.tlblNAVI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlNX
        '
        Me.pnlNX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNX.Controls.Add(Me.tlblNX)
        Me.pnlNX.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNX.Location = New System.Drawing.Point(8, 68)
        Me.pnlNX.Name = "pnlNX"
        Me.pnlNX.Size = New System.Drawing.Size(602, 33)
        Me.pnlNX.TabIndex = 2
        '
        'tlblNX
        '
        Me.tlblNX.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblNX.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblNX.ForeColor = System.Drawing.Color.Black
        Me.tlblNX.Location = New System.Drawing.Point(0, 0)
        Me.tlblNX.Name = "tlblNX"
        Me.tlblNX.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblNX.Size = New System.Drawing.Size(601, 31)
        Me.tlblNX.TabIndex = 3
        Me.tlblNX.Text = "NX-Pro インストールフォルダ"
        Me.tlblNX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlPathNAVI
        '
        Me.pnlPathNAVI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPathNAVI.Controls.Add(Me.txtPathNAVI)
        Me.pnlPathNAVI.Controls.Add(Me.cmdPathNAVI)
        Me.pnlPathNAVI.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlPathNAVI.Location = New System.Drawing.Point(8, 164)
        Me.pnlPathNAVI.Name = "pnlPathNAVI"
        Me.pnlPathNAVI.Size = New System.Drawing.Size(602, 33)
        Me.pnlPathNAVI.TabIndex = 9
        '
        'txtPathNAVI
        '
        Me.txtPathNAVI.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPathNAVI.HighlightText = True
        Me.txtPathNAVI.Location = New System.Drawing.Point(9, 4)
        Me.txtPathNAVI.MaxLength = 255
        Me.txtPathNAVI.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.txtPathNAVI.Name = "txtPathNAVI"
        Me.txtPathNAVI.Size = New System.Drawing.Size(547, 24)
        Me.txtPathNAVI.TabIndex = 10
        '
        'cmdPathNAVI
        '
        Me.cmdPathNAVI.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPathNAVI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPathNAVI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPathNAVI.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPathNAVI.Location = New System.Drawing.Point(562, 4)
        Me.cmdPathNAVI.Name = "cmdPathNAVI"
        Me.cmdPathNAVI.Size = New System.Drawing.Size(31, 24)
        Me.cmdPathNAVI.TabIndex = 11
        Me.cmdPathNAVI.TabStop = False
        Me.cmdPathNAVI.Text = "..."
        Me.cmdPathNAVI.UseVisualStyleBackColor = False
        '
        'pnlPathNX
        '
        Me.pnlPathNX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPathNX.Controls.Add(Me.txtPathNX)
        Me.pnlPathNX.Controls.Add(Me.cmdPathNX)
        Me.pnlPathNX.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlPathNX.Location = New System.Drawing.Point(8, 100)
        Me.pnlPathNX.Name = "pnlPathNX"
        Me.pnlPathNX.Size = New System.Drawing.Size(602, 33)
        Me.pnlPathNX.TabIndex = 4
        '
        'txtPathNX
        '
        Me.txtPathNX.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPathNX.HighlightText = True
        Me.txtPathNX.Location = New System.Drawing.Point(9, 4)
        Me.txtPathNX.MaxLength = 255
        Me.txtPathNX.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.Char
        Me.txtPathNX.Name = "txtPathNX"
        Me.txtPathNX.Size = New System.Drawing.Size(547, 24)
        Me.txtPathNX.TabIndex = 5
        '
        'cmdPathNX
        '
        Me.cmdPathNX.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPathNX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPathNX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPathNX.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPathNX.Location = New System.Drawing.Point(562, 4)
        Me.cmdPathNX.Name = "cmdPathNX"
        Me.cmdPathNX.Size = New System.Drawing.Size(31, 24)
        Me.cmdPathNX.TabIndex = 6
        Me.cmdPathNX.TabStop = False
        Me.cmdPathNX.Text = "..."
        Me.cmdPathNX.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmSettings04
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSettings04"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlNAVI.ResumeLayout(False)
        Me.pnlNX.ResumeLayout(False)
        Me.pnlPathNAVI.ResumeLayout(False)
        CType(Me.txtPathNAVI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPathNX.ResumeLayout(False)
        CType(Me.txtPathNX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlNAVI As System.Windows.Forms.Panel
    Friend WithEvents tlblNAVI As System.Windows.Forms.Label
    Friend WithEvents pnlNX As System.Windows.Forms.Panel
    Friend WithEvents tlblNX As System.Windows.Forms.Label
    Friend WithEvents pnlPathNAVI As System.Windows.Forms.Panel
    Friend WithEvents cmdPathNAVI As System.Windows.Forms.Button
    Friend WithEvents pnlPathNX As System.Windows.Forms.Panel
    Friend WithEvents cmdPathNX As System.Windows.Forms.Button
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents txtPathNAVI As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents txtPathNX As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
