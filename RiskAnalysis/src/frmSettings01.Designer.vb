<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSettings01
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PnlIni1 = New System.Windows.Forms.Panel()
        Me.lblGuide700 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl7 = New System.Windows.Forms.Panel()
        Me.txtDairitenName = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblDairitenName = New System.Windows.Forms.Label()
        Me.lblOperationMark = New System.Windows.Forms.Label()
        Me.lblOperation = New System.Windows.Forms.Label()
        Me.pnl6 = New System.Windows.Forms.Panel()
        Me.txtDairitenNo = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.tlblDairitenNo = New System.Windows.Forms.Label()
        Me.pnl5 = New System.Windows.Forms.Panel()
        Me.lblTelNoE = New System.Windows.Forms.Label()
        Me.tlblTelNo = New System.Windows.Forms.Label()
        Me.txtTelNo = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnl4 = New System.Windows.Forms.Panel()
        Me.tlblAddr2 = New System.Windows.Forms.Label()
        Me.txtAddr2 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnl3 = New System.Windows.Forms.Panel()
        Me.lblAddr1E = New System.Windows.Forms.Label()
        Me.tlblAddr1 = New System.Windows.Forms.Label()
        Me.txtAddr1 = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnl2 = New System.Windows.Forms.Panel()
        Me.lblJimushoNameE = New System.Windows.Forms.Label()
        Me.tlblJimushoName = New System.Windows.Forms.Label()
        Me.txtName = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.lblTanikaiNameE = New System.Windows.Forms.Label()
        Me.cboTaniKai = New GrapeCity.Win.Editors.GcComboBox(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.tlblTanikaiName = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlIni1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnl7.SuspendLayout()
        CType(Me.txtDairitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl6.SuspendLayout()
        CType(Me.txtDairitenNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl5.SuspendLayout()
        CType(Me.txtTelNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl4.SuspendLayout()
        CType(Me.txtAddr2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl3.SuspendLayout()
        CType(Me.txtAddr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl2.SuspendLayout()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl1.SuspendLayout()
        CType(Me.cboTaniKai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlIni1
        '
        Me.PnlIni1.Controls.Add(Me.lblGuide700)
        Me.PnlIni1.Controls.Add(Me.cmdSave)
        Me.PnlIni1.Controls.Add(Me.MenuStrip1)
        Me.PnlIni1.Controls.Add(Me.pnl7)
        Me.PnlIni1.Controls.Add(Me.lblOperationMark)
        Me.PnlIni1.Controls.Add(Me.lblOperation)
        Me.PnlIni1.Controls.Add(Me.pnl6)
        Me.PnlIni1.Controls.Add(Me.pnl5)
        Me.PnlIni1.Controls.Add(Me.pnl4)
        Me.PnlIni1.Controls.Add(Me.pnl3)
        Me.PnlIni1.Controls.Add(Me.pnl2)
        Me.PnlIni1.Controls.Add(Me.pnl1)
        Me.PnlIni1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PnlIni1.Location = New System.Drawing.Point(0, 0)
        Me.PnlIni1.Name = "PnlIni1"
        Me.PnlIni1.Size = New System.Drawing.Size(994, 590)
        Me.PnlIni1.TabIndex = 105
        '
        'lblGuide700
        '
        Me.lblGuide700.BackColor = System.Drawing.Color.Transparent
        Me.lblGuide700.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGuide700.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide700.ForeColor = System.Drawing.Color.Red
        Me.lblGuide700.Location = New System.Drawing.Point(12, 302)
        Me.lblGuide700.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.lblGuide700.Name = "lblGuide700"
        Me.lblGuide700.Size = New System.Drawing.Size(94, 23)
        Me.lblGuide700.TabIndex = 215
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
        Me.cmdSave.TabIndex = 152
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
        'pnl7
        '
        Me.pnl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl7.Controls.Add(Me.txtDairitenName)
        Me.pnl7.Controls.Add(Me.tlblDairitenName)
        Me.pnl7.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl7.Location = New System.Drawing.Point(9, 261)
        Me.pnl7.Name = "pnl7"
        Me.pnl7.Size = New System.Drawing.Size(695, 33)
        Me.pnl7.TabIndex = 151
        '
        'txtDairitenName
        '
        Me.txtDairitenName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDairitenName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDairitenName.HighlightText = True
        Me.txtDairitenName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDairitenName.Location = New System.Drawing.Point(142, 4)
        Me.txtDairitenName.MaxLength = 60
        Me.txtDairitenName.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.[Char]
        Me.txtDairitenName.Name = "txtDairitenName"
        Me.txtDairitenName.Size = New System.Drawing.Size(397, 24)
        Me.txtDairitenName.TabIndex = 6
        Me.txtDairitenName.Text = "ＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷ"
        '
        'tlblDairitenName
        '
        Me.tlblDairitenName.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblDairitenName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblDairitenName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblDairitenName.ForeColor = System.Drawing.Color.Black
        Me.tlblDairitenName.Location = New System.Drawing.Point(-1, -1)
        Me.tlblDairitenName.Name = "tlblDairitenName"
        Me.tlblDairitenName.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblDairitenName.Size = New System.Drawing.Size(137, 33)
        Me.tlblDairitenName.TabIndex = 108
        Me.tlblDairitenName.Text = "代理店名"
        Me.tlblDairitenName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblOperation.Text = "利用者情報"
        Me.lblOperation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl6
        '
        Me.pnl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl6.Controls.Add(Me.txtDairitenNo)
        Me.pnl6.Controls.Add(Me.tlblDairitenNo)
        Me.pnl6.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl6.Location = New System.Drawing.Point(9, 229)
        Me.pnl6.Name = "pnl6"
        Me.pnl6.Size = New System.Drawing.Size(695, 33)
        Me.pnl6.TabIndex = 124
        '
        'txtDairitenNo
        '
        Me.txtDairitenNo.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDairitenNo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDairitenNo.Format = "A9"
        Me.txtDairitenNo.HighlightText = True
        Me.txtDairitenNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDairitenNo.Location = New System.Drawing.Point(142, 4)
        Me.txtDairitenNo.MaxLength = 5
        Me.txtDairitenNo.Name = "txtDairitenNo"
        Me.txtDairitenNo.Size = New System.Drawing.Size(112, 24)
        Me.txtDairitenNo.TabIndex = 6
        Me.txtDairitenNo.Text = "12345"
        '
        'tlblDairitenNo
        '
        Me.tlblDairitenNo.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblDairitenNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblDairitenNo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblDairitenNo.ForeColor = System.Drawing.Color.Black
        Me.tlblDairitenNo.Location = New System.Drawing.Point(-1, -1)
        Me.tlblDairitenNo.Name = "tlblDairitenNo"
        Me.tlblDairitenNo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblDairitenNo.Size = New System.Drawing.Size(137, 33)
        Me.tlblDairitenNo.TabIndex = 108
        Me.tlblDairitenNo.Text = "XY代理店番号"
        Me.tlblDairitenNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl5
        '
        Me.pnl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl5.Controls.Add(Me.lblTelNoE)
        Me.pnl5.Controls.Add(Me.tlblTelNo)
        Me.pnl5.Controls.Add(Me.txtTelNo)
        Me.pnl5.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl5.Location = New System.Drawing.Point(9, 197)
        Me.pnl5.Name = "pnl5"
        Me.pnl5.Size = New System.Drawing.Size(695, 33)
        Me.pnl5.TabIndex = 123
        '
        'lblTelNoE
        '
        Me.lblTelNoE.BackColor = System.Drawing.Color.Transparent
        Me.lblTelNoE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTelNoE.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNoE.ForeColor = System.Drawing.Color.Red
        Me.lblTelNoE.Location = New System.Drawing.Point(107, 4)
        Me.lblTelNoE.Name = "lblTelNoE"
        Me.lblTelNoE.Size = New System.Drawing.Size(24, 23)
        Me.lblTelNoE.TabIndex = 158
        Me.lblTelNoE.Text = "※"
        Me.lblTelNoE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblTelNo
        '
        Me.tlblTelNo.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblTelNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblTelNo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblTelNo.ForeColor = System.Drawing.Color.Black
        Me.tlblTelNo.Location = New System.Drawing.Point(-1, -1)
        Me.tlblTelNo.Name = "tlblTelNo"
        Me.tlblTelNo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblTelNo.Size = New System.Drawing.Size(137, 33)
        Me.tlblTelNo.TabIndex = 108
        Me.tlblTelNo.Text = "電話番号"
        Me.tlblTelNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTelNo
        '
        Me.txtTelNo.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTelNo.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo.Format = "#"
        Me.txtTelNo.HighlightText = True
        Me.txtTelNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTelNo.Location = New System.Drawing.Point(142, 4)
        Me.txtTelNo.MaxLength = 20
        Me.txtTelNo.Name = "txtTelNo"
        Me.txtTelNo.Size = New System.Drawing.Size(149, 24)
        Me.txtTelNo.TabIndex = 5
        '
        'pnl4
        '
        Me.pnl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl4.Controls.Add(Me.tlblAddr2)
        Me.pnl4.Controls.Add(Me.txtAddr2)
        Me.pnl4.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl4.Location = New System.Drawing.Point(9, 165)
        Me.pnl4.Name = "pnl4"
        Me.pnl4.Size = New System.Drawing.Size(695, 33)
        Me.pnl4.TabIndex = 122
        '
        'tlblAddr2
        '
        Me.tlblAddr2.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblAddr2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblAddr2.ForeColor = System.Drawing.Color.Black
        Me.tlblAddr2.Location = New System.Drawing.Point(-1, -1)
        Me.tlblAddr2.Name = "tlblAddr2"
        Me.tlblAddr2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblAddr2.Size = New System.Drawing.Size(137, 33)
        Me.tlblAddr2.TabIndex = 108
        Me.tlblAddr2.Text = "事務所住所２"
        Me.tlblAddr2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAddr2
        '
        Me.txtAddr2.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAddr2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddr2.HighlightText = True
        Me.txtAddr2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddr2.Location = New System.Drawing.Point(142, 4)
        Me.txtAddr2.MaxLength = 255
        Me.txtAddr2.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.[Char]
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Size = New System.Drawing.Size(540, 24)
        Me.txtAddr2.TabIndex = 4
        '
        'pnl3
        '
        Me.pnl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl3.Controls.Add(Me.lblAddr1E)
        Me.pnl3.Controls.Add(Me.tlblAddr1)
        Me.pnl3.Controls.Add(Me.txtAddr1)
        Me.pnl3.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl3.Location = New System.Drawing.Point(9, 133)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(695, 33)
        Me.pnl3.TabIndex = 121
        '
        'lblAddr1E
        '
        Me.lblAddr1E.BackColor = System.Drawing.Color.Transparent
        Me.lblAddr1E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAddr1E.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddr1E.ForeColor = System.Drawing.Color.Red
        Me.lblAddr1E.Location = New System.Drawing.Point(107, 4)
        Me.lblAddr1E.Name = "lblAddr1E"
        Me.lblAddr1E.Size = New System.Drawing.Size(24, 23)
        Me.lblAddr1E.TabIndex = 157
        Me.lblAddr1E.Text = "※"
        Me.lblAddr1E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblAddr1
        '
        Me.tlblAddr1.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblAddr1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblAddr1.ForeColor = System.Drawing.Color.Black
        Me.tlblAddr1.Location = New System.Drawing.Point(-1, -1)
        Me.tlblAddr1.Name = "tlblAddr1"
        Me.tlblAddr1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblAddr1.Size = New System.Drawing.Size(137, 33)
        Me.tlblAddr1.TabIndex = 108
        Me.tlblAddr1.Text = "事務所住所１"
        Me.tlblAddr1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAddr1
        '
        Me.txtAddr1.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtAddr1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddr1.HighlightText = True
        Me.txtAddr1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddr1.Location = New System.Drawing.Point(142, 4)
        Me.txtAddr1.MaxLength = 255
        Me.txtAddr1.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.[Char]
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(540, 24)
        Me.txtAddr1.TabIndex = 3
        '
        'pnl2
        '
        Me.pnl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl2.Controls.Add(Me.lblJimushoNameE)
        Me.pnl2.Controls.Add(Me.tlblJimushoName)
        Me.pnl2.Controls.Add(Me.txtName)
        Me.pnl2.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl2.Location = New System.Drawing.Point(9, 101)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(695, 33)
        Me.pnl2.TabIndex = 120
        '
        'lblJimushoNameE
        '
        Me.lblJimushoNameE.BackColor = System.Drawing.Color.Transparent
        Me.lblJimushoNameE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblJimushoNameE.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoNameE.ForeColor = System.Drawing.Color.Red
        Me.lblJimushoNameE.Location = New System.Drawing.Point(107, 4)
        Me.lblJimushoNameE.Name = "lblJimushoNameE"
        Me.lblJimushoNameE.Size = New System.Drawing.Size(24, 23)
        Me.lblJimushoNameE.TabIndex = 156
        Me.lblJimushoNameE.Text = "※"
        Me.lblJimushoNameE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlblJimushoName
        '
        Me.tlblJimushoName.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblJimushoName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblJimushoName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblJimushoName.ForeColor = System.Drawing.Color.Black
        Me.tlblJimushoName.Location = New System.Drawing.Point(-1, -1)
        Me.tlblJimushoName.Name = "tlblJimushoName"
        Me.tlblJimushoName.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblJimushoName.Size = New System.Drawing.Size(137, 33)
        Me.tlblJimushoName.TabIndex = 108
        Me.tlblJimushoName.Text = "事務所名"
        Me.tlblJimushoName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.HighlightText = True
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.Location = New System.Drawing.Point(142, 4)
        Me.txtName.MaxLength = 60
        Me.txtName.MaxLengthUnit = GrapeCity.Win.Editors.LengthUnit.[Char]
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(397, 24)
        Me.txtName.TabIndex = 2
        Me.txtName.Text = "ＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷＷ"
        '
        'pnl1
        '
        Me.pnl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl1.Controls.Add(Me.lblTanikaiNameE)
        Me.pnl1.Controls.Add(Me.cboTaniKai)
        Me.pnl1.Controls.Add(Me.tlblTanikaiName)
        Me.pnl1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnl1.Location = New System.Drawing.Point(9, 69)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(695, 33)
        Me.pnl1.TabIndex = 119
        '
        'lblTanikaiNameE
        '
        Me.lblTanikaiNameE.BackColor = System.Drawing.Color.Transparent
        Me.lblTanikaiNameE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTanikaiNameE.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanikaiNameE.ForeColor = System.Drawing.Color.Red
        Me.lblTanikaiNameE.Location = New System.Drawing.Point(107, 4)
        Me.lblTanikaiNameE.Name = "lblTanikaiNameE"
        Me.lblTanikaiNameE.Size = New System.Drawing.Size(24, 23)
        Me.lblTanikaiNameE.TabIndex = 155
        Me.lblTanikaiNameE.Text = "※"
        Me.lblTanikaiNameE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboTaniKai
        '
        Me.cboTaniKai.DropDown.AllowResize = False
        Me.cboTaniKai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaniKai.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTaniKai.ListHeaderPane.Height = 24
        Me.cboTaniKai.ListHeaderPane.Visible = False
        Me.cboTaniKai.Location = New System.Drawing.Point(142, 4)
        Me.cboTaniKai.MaxDropDownItems = 10
        Me.cboTaniKai.MaxLength = 20
        Me.cboTaniKai.Name = "cboTaniKai"
        Me.cboTaniKai.ShowRecommendedValue = True
        Me.cboTaniKai.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.cboTaniKai.Size = New System.Drawing.Size(149, 24)
        Me.cboTaniKai.TabIndex = 1
        Me.cboTaniKai.UseCompatibleDrawing = True
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'tlblTanikaiName
        '
        Me.tlblTanikaiName.BackColor = System.Drawing.Color.Aquamarine
        Me.tlblTanikaiName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlblTanikaiName.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tlblTanikaiName.ForeColor = System.Drawing.Color.Black
        Me.tlblTanikaiName.Location = New System.Drawing.Point(-1, -1)
        Me.tlblTanikaiName.Name = "tlblTanikaiName"
        Me.tlblTanikaiName.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.tlblTanikaiName.Size = New System.Drawing.Size(137, 33)
        Me.tlblTanikaiName.TabIndex = 108
        Me.tlblTanikaiName.Text = "単位会名"
        Me.tlblTanikaiName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 3000
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 3000
        '
        'frmSettings01
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 590)
        Me.Controls.Add(Me.PnlIni1)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSettings01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PnlIni1.ResumeLayout(False)
        Me.PnlIni1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnl7.ResumeLayout(False)
        CType(Me.txtDairitenName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl6.ResumeLayout(False)
        CType(Me.txtDairitenNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl5.ResumeLayout(False)
        CType(Me.txtTelNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl4.ResumeLayout(False)
        CType(Me.txtAddr2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl3.ResumeLayout(False)
        CType(Me.txtAddr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl2.ResumeLayout(False)
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl1.ResumeLayout(False)
        CType(Me.cboTaniKai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PnlIni1 As Panel
    Friend WithEvents pnl6 As Panel
    Friend WithEvents tlblDairitenNo As Label
    Friend WithEvents pnl5 As Panel
    Friend WithEvents tlblTelNo As Label
    Friend WithEvents pnl4 As Panel
    Friend WithEvents tlblAddr2 As Label
    Friend WithEvents pnl3 As Panel
    Friend WithEvents tlblAddr1 As Label
    Friend WithEvents pnl2 As Panel
    Friend WithEvents tlblJimushoName As Label
    Friend WithEvents pnl1 As Panel
    Friend WithEvents tlblTanikaiName As Label
    Friend WithEvents lblOperationMark As Label
    Friend WithEvents lblOperation As Label
    Friend WithEvents txtDairitenNo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents txtTelNo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents txtAddr2 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents txtAddr1 As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents txtName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents cboTaniKai As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents pnl7 As Panel
    Friend WithEvents txtDairitenName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents tlblDairitenName As Label
    Friend WithEvents cmdSave As Button
    Friend WithEvents lblJimushoNameE As Label
    Friend WithEvents lblTanikaiNameE As Label
    Friend WithEvents lblTelNoE As Label
    Friend WithEvents lblAddr1E As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuSave As ToolStripMenuItem
    Friend WithEvents lblGuide700 As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
