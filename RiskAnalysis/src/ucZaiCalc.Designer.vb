<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucZaiCalc
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblComment = New System.Windows.Forms.Label()
        Me.lblFormulaHed = New System.Windows.Forms.Label()
        Me.lblRowHed2 = New System.Windows.Forms.Label()
        Me.lblRowHed3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblVLine20 = New System.Windows.Forms.Label()
        Me.lblVLine19 = New System.Windows.Forms.Label()
        Me.lblVLine18 = New System.Windows.Forms.Label()
        Me.lblVLine17 = New System.Windows.Forms.Label()
        Me.lblVLine16 = New System.Windows.Forms.Label()
        Me.lblT12 = New System.Windows.Forms.Label()
        Me.lblT22 = New System.Windows.Forms.Label()
        Me.lblT32 = New System.Windows.Forms.Label()
        Me.lblT42 = New System.Windows.Forms.Label()
        Me.lblT52 = New System.Windows.Forms.Label()
        Me.lblFormula2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblVLine10 = New System.Windows.Forms.Label()
        Me.lblVLine9 = New System.Windows.Forms.Label()
        Me.lblVLine8 = New System.Windows.Forms.Label()
        Me.lblVLine7 = New System.Windows.Forms.Label()
        Me.lblVLine6 = New System.Windows.Forms.Label()
        Me.lblT11 = New System.Windows.Forms.Label()
        Me.lblT21 = New System.Windows.Forms.Label()
        Me.lblT31 = New System.Windows.Forms.Label()
        Me.lblT41 = New System.Windows.Forms.Label()
        Me.lblT51 = New System.Windows.Forms.Label()
        Me.lblRowHed1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblVLine2 = New System.Windows.Forms.Label()
        Me.lblVLine5 = New System.Windows.Forms.Label()
        Me.lblVLine4 = New System.Windows.Forms.Label()
        Me.lblVLine3 = New System.Windows.Forms.Label()
        Me.lblVLine1 = New System.Windows.Forms.Label()
        Me.lblColHed1 = New System.Windows.Forms.Label()
        Me.lblColHed2 = New System.Windows.Forms.Label()
        Me.lblColHed3 = New System.Windows.Forms.Label()
        Me.lblColHed4 = New System.Windows.Forms.Label()
        Me.lblColHed5 = New System.Windows.Forms.Label()
        Me.lblTop = New System.Windows.Forms.Label()
        Me.lblEqualHed = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblVLine25 = New System.Windows.Forms.Label()
        Me.lblVLine24 = New System.Windows.Forms.Label()
        Me.lblVLine23 = New System.Windows.Forms.Label()
        Me.lblVLine22 = New System.Windows.Forms.Label()
        Me.lblVLine21 = New System.Windows.Forms.Label()
        Me.lblEqual1 = New System.Windows.Forms.Label()
        Me.lblEqual2 = New System.Windows.Forms.Label()
        Me.lblEqual3 = New System.Windows.Forms.Label()
        Me.lblEqual4 = New System.Windows.Forms.Label()
        Me.lblEqual5 = New System.Windows.Forms.Label()
        Me.lblFormula3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblVLine30 = New System.Windows.Forms.Label()
        Me.lblVLine29 = New System.Windows.Forms.Label()
        Me.lblVLine28 = New System.Windows.Forms.Label()
        Me.lblVLine27 = New System.Windows.Forms.Label()
        Me.lblVLine26 = New System.Windows.Forms.Label()
        Me.lblT13 = New System.Windows.Forms.Label()
        Me.lblT23 = New System.Windows.Forms.Label()
        Me.lblT33 = New System.Windows.Forms.Label()
        Me.lblT43 = New System.Windows.Forms.Label()
        Me.lblT53 = New System.Windows.Forms.Label()
        Me.lblFormula5 = New System.Windows.Forms.Label()
        Me.lblFormula4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblVLine15 = New System.Windows.Forms.Label()
        Me.lblVLine14 = New System.Windows.Forms.Label()
        Me.lblVLine13 = New System.Windows.Forms.Label()
        Me.lblVLine12 = New System.Windows.Forms.Label()
        Me.lblVLine11 = New System.Windows.Forms.Label()
        Me.lblFormula1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblVLine35 = New System.Windows.Forms.Label()
        Me.lblVLine34 = New System.Windows.Forms.Label()
        Me.lblVLine33 = New System.Windows.Forms.Label()
        Me.lblVLine32 = New System.Windows.Forms.Label()
        Me.lblVLine31 = New System.Windows.Forms.Label()
        Me.lblSpace1 = New System.Windows.Forms.Label()
        Me.lblSpace2 = New System.Windows.Forms.Label()
        Me.lblSpace3 = New System.Windows.Forms.Label()
        Me.lblSpace4 = New System.Windows.Forms.Label()
        Me.lblSpace5 = New System.Windows.Forms.Label()
        Me.lblSpaceHed = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblVLine40 = New System.Windows.Forms.Label()
        Me.lblVLine39 = New System.Windows.Forms.Label()
        Me.lblVLine38 = New System.Windows.Forms.Label()
        Me.lblVLine37 = New System.Windows.Forms.Label()
        Me.lblVLine36 = New System.Windows.Forms.Label()
        Me.lblT14 = New System.Windows.Forms.Label()
        Me.lblT24 = New System.Windows.Forms.Label()
        Me.lblT34 = New System.Windows.Forms.Label()
        Me.lblT44 = New System.Windows.Forms.Label()
        Me.lblT54 = New System.Windows.Forms.Label()
        Me.lblRowHed4 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblSquare = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblComment
        '
        Me.lblComment.BackColor = System.Drawing.Color.Transparent
        Me.lblComment.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment.Location = New System.Drawing.Point(7, 222)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(957, 23)
        Me.lblComment.TabIndex = 164
        Me.lblComment.Text = "コメント"
        Me.lblComment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFormulaHed
        '
        Me.lblFormulaHed.BackColor = System.Drawing.Color.Transparent
        Me.lblFormulaHed.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFormulaHed.Location = New System.Drawing.Point(0, 0)
        Me.lblFormulaHed.Name = "lblFormulaHed"
        Me.lblFormulaHed.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblFormulaHed.Size = New System.Drawing.Size(212, 20)
        Me.lblFormulaHed.TabIndex = 5
        Me.lblFormulaHed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowHed2
        '
        Me.lblRowHed2.BackColor = System.Drawing.Color.Transparent
        Me.lblRowHed2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRowHed2.Location = New System.Drawing.Point(0, 0)
        Me.lblRowHed2.Name = "lblRowHed2"
        Me.lblRowHed2.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblRowHed2.Size = New System.Drawing.Size(212, 26)
        Me.lblRowHed2.TabIndex = 5
        Me.lblRowHed2.Text = "総資本（年平均）"
        Me.lblRowHed2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowHed3
        '
        Me.lblRowHed3.BackColor = System.Drawing.Color.Transparent
        Me.lblRowHed3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRowHed3.Location = New System.Drawing.Point(0, 0)
        Me.lblRowHed3.Name = "lblRowHed3"
        Me.lblRowHed3.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblRowHed3.Size = New System.Drawing.Size(212, 26)
        Me.lblRowHed3.TabIndex = 5
        Me.lblRowHed3.Text = "総資本経常利益率"
        Me.lblRowHed3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblVLine20)
        Me.Panel3.Controls.Add(Me.lblVLine19)
        Me.Panel3.Controls.Add(Me.lblVLine18)
        Me.Panel3.Controls.Add(Me.lblVLine17)
        Me.Panel3.Controls.Add(Me.lblVLine16)
        Me.Panel3.Controls.Add(Me.lblT12)
        Me.Panel3.Controls.Add(Me.lblT22)
        Me.Panel3.Controls.Add(Me.lblT32)
        Me.Panel3.Controls.Add(Me.lblT42)
        Me.Panel3.Controls.Add(Me.lblT52)
        Me.Panel3.Controls.Add(Me.lblRowHed2)
        Me.Panel3.Location = New System.Drawing.Point(9, 96)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(865, 28)
        Me.Panel3.TabIndex = 160
        '
        'lblVLine20
        '
        Me.lblVLine20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine20.Location = New System.Drawing.Point(732, 0)
        Me.lblVLine20.Name = "lblVLine20"
        Me.lblVLine20.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine20.TabIndex = 182
        Me.lblVLine20.Text = "Label1"
        '
        'lblVLine19
        '
        Me.lblVLine19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine19.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine19.Name = "lblVLine19"
        Me.lblVLine19.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine19.TabIndex = 181
        Me.lblVLine19.Text = "Label1"
        '
        'lblVLine18
        '
        Me.lblVLine18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine18.Location = New System.Drawing.Point(472, 0)
        Me.lblVLine18.Name = "lblVLine18"
        Me.lblVLine18.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine18.TabIndex = 180
        Me.lblVLine18.Text = "Label1"
        '
        'lblVLine17
        '
        Me.lblVLine17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine17.Location = New System.Drawing.Point(342, 0)
        Me.lblVLine17.Name = "lblVLine17"
        Me.lblVLine17.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine17.TabIndex = 179
        Me.lblVLine17.Text = "Label1"
        '
        'lblVLine16
        '
        Me.lblVLine16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine16.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine16.Name = "lblVLine16"
        Me.lblVLine16.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine16.TabIndex = 178
        Me.lblVLine16.Text = "Label1"
        '
        'lblT12
        '
        Me.lblT12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT12.Location = New System.Drawing.Point(737, 0)
        Me.lblT12.Name = "lblT12"
        Me.lblT12.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT12.Size = New System.Drawing.Size(125, 26)
        Me.lblT12.TabIndex = 177
        Me.lblT12.Text = "-999,999,999,999"
        Me.lblT12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT22
        '
        Me.lblT22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT22.Location = New System.Drawing.Point(606, 0)
        Me.lblT22.Name = "lblT22"
        Me.lblT22.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT22.Size = New System.Drawing.Size(125, 26)
        Me.lblT22.TabIndex = 176
        Me.lblT22.Text = "-999,999,999,999"
        Me.lblT22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT32
        '
        Me.lblT32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT32.Location = New System.Drawing.Point(476, 0)
        Me.lblT32.Name = "lblT32"
        Me.lblT32.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT32.Size = New System.Drawing.Size(125, 26)
        Me.lblT32.TabIndex = 175
        Me.lblT32.Text = "-999,999,999,999"
        Me.lblT32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT42
        '
        Me.lblT42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT42.Location = New System.Drawing.Point(346, 0)
        Me.lblT42.Name = "lblT42"
        Me.lblT42.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT42.Size = New System.Drawing.Size(125, 26)
        Me.lblT42.TabIndex = 174
        Me.lblT42.Text = "-999,999,999,999"
        Me.lblT42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT52
        '
        Me.lblT52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT52.Location = New System.Drawing.Point(216, 0)
        Me.lblT52.Name = "lblT52"
        Me.lblT52.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT52.Size = New System.Drawing.Size(125, 26)
        Me.lblT52.TabIndex = 173
        Me.lblT52.Text = "-999,999,999,999"
        Me.lblT52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFormula2
        '
        Me.lblFormula2.BackColor = System.Drawing.Color.Transparent
        Me.lblFormula2.Location = New System.Drawing.Point(607, 0)
        Me.lblFormula2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFormula2.Name = "lblFormula2"
        Me.lblFormula2.Size = New System.Drawing.Size(120, 20)
        Me.lblFormula2.TabIndex = 3
        Me.lblFormula2.Text = "÷"
        Me.lblFormula2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblVLine10)
        Me.Panel2.Controls.Add(Me.lblVLine9)
        Me.Panel2.Controls.Add(Me.lblVLine8)
        Me.Panel2.Controls.Add(Me.lblVLine7)
        Me.Panel2.Controls.Add(Me.lblVLine6)
        Me.Panel2.Controls.Add(Me.lblT11)
        Me.Panel2.Controls.Add(Me.lblT21)
        Me.Panel2.Controls.Add(Me.lblT31)
        Me.Panel2.Controls.Add(Me.lblT41)
        Me.Panel2.Controls.Add(Me.lblT51)
        Me.Panel2.Controls.Add(Me.lblRowHed1)
        Me.Panel2.Location = New System.Drawing.Point(9, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(865, 28)
        Me.Panel2.TabIndex = 158
        '
        'lblVLine10
        '
        Me.lblVLine10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine10.Location = New System.Drawing.Point(732, 0)
        Me.lblVLine10.Name = "lblVLine10"
        Me.lblVLine10.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine10.TabIndex = 177
        Me.lblVLine10.Text = "Label1"
        '
        'lblVLine9
        '
        Me.lblVLine9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine9.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine9.Name = "lblVLine9"
        Me.lblVLine9.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine9.TabIndex = 176
        Me.lblVLine9.Text = "Label1"
        '
        'lblVLine8
        '
        Me.lblVLine8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine8.Location = New System.Drawing.Point(472, 0)
        Me.lblVLine8.Name = "lblVLine8"
        Me.lblVLine8.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine8.TabIndex = 175
        Me.lblVLine8.Text = "Label1"
        '
        'lblVLine7
        '
        Me.lblVLine7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine7.Location = New System.Drawing.Point(342, 0)
        Me.lblVLine7.Name = "lblVLine7"
        Me.lblVLine7.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine7.TabIndex = 174
        Me.lblVLine7.Text = "Label1"
        '
        'lblVLine6
        '
        Me.lblVLine6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine6.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine6.Name = "lblVLine6"
        Me.lblVLine6.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine6.TabIndex = 173
        Me.lblVLine6.Text = "Label1"
        '
        'lblT11
        '
        Me.lblT11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT11.Location = New System.Drawing.Point(737, 0)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT11.Size = New System.Drawing.Size(125, 26)
        Me.lblT11.TabIndex = 172
        Me.lblT11.Text = "-999,999,999,999"
        Me.lblT11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT21
        '
        Me.lblT21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT21.Location = New System.Drawing.Point(606, 0)
        Me.lblT21.Name = "lblT21"
        Me.lblT21.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT21.Size = New System.Drawing.Size(125, 26)
        Me.lblT21.TabIndex = 171
        Me.lblT21.Text = "-999,999,999,999"
        Me.lblT21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT31
        '
        Me.lblT31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT31.Location = New System.Drawing.Point(476, 0)
        Me.lblT31.Name = "lblT31"
        Me.lblT31.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT31.Size = New System.Drawing.Size(125, 26)
        Me.lblT31.TabIndex = 170
        Me.lblT31.Text = "-999,999,999,999"
        Me.lblT31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT41
        '
        Me.lblT41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT41.Location = New System.Drawing.Point(346, 0)
        Me.lblT41.Name = "lblT41"
        Me.lblT41.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT41.Size = New System.Drawing.Size(125, 26)
        Me.lblT41.TabIndex = 169
        Me.lblT41.Text = "-999,999,999,999"
        Me.lblT41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT51
        '
        Me.lblT51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT51.Location = New System.Drawing.Point(216, 0)
        Me.lblT51.Name = "lblT51"
        Me.lblT51.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT51.Size = New System.Drawing.Size(125, 26)
        Me.lblT51.TabIndex = 168
        Me.lblT51.Text = "-999,999,999,999"
        Me.lblT51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRowHed1
        '
        Me.lblRowHed1.BackColor = System.Drawing.Color.Transparent
        Me.lblRowHed1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRowHed1.Location = New System.Drawing.Point(0, 0)
        Me.lblRowHed1.Name = "lblRowHed1"
        Me.lblRowHed1.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblRowHed1.Size = New System.Drawing.Size(212, 26)
        Me.lblRowHed1.TabIndex = 5
        Me.lblRowHed1.Text = "経常利益（年間）"
        Me.lblRowHed1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblVLine2)
        Me.Panel1.Controls.Add(Me.lblVLine5)
        Me.Panel1.Controls.Add(Me.lblVLine4)
        Me.Panel1.Controls.Add(Me.lblVLine3)
        Me.Panel1.Controls.Add(Me.lblVLine1)
        Me.Panel1.Controls.Add(Me.lblColHed1)
        Me.Panel1.Controls.Add(Me.lblColHed2)
        Me.Panel1.Controls.Add(Me.lblColHed3)
        Me.Panel1.Controls.Add(Me.lblColHed4)
        Me.Panel1.Controls.Add(Me.lblColHed5)
        Me.Panel1.Controls.Add(Me.lblTop)
        Me.Panel1.Location = New System.Drawing.Point(9, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(865, 22)
        Me.Panel1.TabIndex = 157
        '
        'lblVLine2
        '
        Me.lblVLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine2.Location = New System.Drawing.Point(342, 0)
        Me.lblVLine2.Name = "lblVLine2"
        Me.lblVLine2.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine2.TabIndex = 7
        Me.lblVLine2.Text = "Label1"
        '
        'lblVLine5
        '
        Me.lblVLine5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine5.Location = New System.Drawing.Point(732, 0)
        Me.lblVLine5.Name = "lblVLine5"
        Me.lblVLine5.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine5.TabIndex = 10
        Me.lblVLine5.Text = "Label1"
        '
        'lblVLine4
        '
        Me.lblVLine4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine4.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine4.Name = "lblVLine4"
        Me.lblVLine4.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine4.TabIndex = 9
        Me.lblVLine4.Text = "Label1"
        '
        'lblVLine3
        '
        Me.lblVLine3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine3.Location = New System.Drawing.Point(472, 0)
        Me.lblVLine3.Name = "lblVLine3"
        Me.lblVLine3.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine3.TabIndex = 8
        Me.lblVLine3.Text = "Label1"
        '
        'lblVLine1
        '
        Me.lblVLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine1.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine1.Name = "lblVLine1"
        Me.lblVLine1.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine1.TabIndex = 6
        Me.lblVLine1.Text = "Label1"
        '
        'lblColHed1
        '
        Me.lblColHed1.BackColor = System.Drawing.Color.Transparent
        Me.lblColHed1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColHed1.Location = New System.Drawing.Point(733, 0)
        Me.lblColHed1.Name = "lblColHed1"
        Me.lblColHed1.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblColHed1.Size = New System.Drawing.Size(130, 20)
        Me.lblColHed1.TabIndex = 4
        Me.lblColHed1.Text = "t1"
        Me.lblColHed1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColHed2
        '
        Me.lblColHed2.BackColor = System.Drawing.Color.Transparent
        Me.lblColHed2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColHed2.Location = New System.Drawing.Point(603, 0)
        Me.lblColHed2.Name = "lblColHed2"
        Me.lblColHed2.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblColHed2.Size = New System.Drawing.Size(129, 20)
        Me.lblColHed2.TabIndex = 3
        Me.lblColHed2.Text = "t2"
        Me.lblColHed2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColHed3
        '
        Me.lblColHed3.BackColor = System.Drawing.Color.Transparent
        Me.lblColHed3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColHed3.Location = New System.Drawing.Point(473, 0)
        Me.lblColHed3.Name = "lblColHed3"
        Me.lblColHed3.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblColHed3.Size = New System.Drawing.Size(129, 20)
        Me.lblColHed3.TabIndex = 2
        Me.lblColHed3.Text = "t3"
        Me.lblColHed3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColHed4
        '
        Me.lblColHed4.BackColor = System.Drawing.Color.Transparent
        Me.lblColHed4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColHed4.Location = New System.Drawing.Point(343, 0)
        Me.lblColHed4.Name = "lblColHed4"
        Me.lblColHed4.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblColHed4.Size = New System.Drawing.Size(129, 20)
        Me.lblColHed4.TabIndex = 1
        Me.lblColHed4.Text = "t4"
        Me.lblColHed4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColHed5
        '
        Me.lblColHed5.BackColor = System.Drawing.Color.Transparent
        Me.lblColHed5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColHed5.Location = New System.Drawing.Point(213, 0)
        Me.lblColHed5.Name = "lblColHed5"
        Me.lblColHed5.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblColHed5.Size = New System.Drawing.Size(129, 20)
        Me.lblColHed5.TabIndex = 0
        Me.lblColHed5.Text = "t5"
        Me.lblColHed5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTop
        '
        Me.lblTop.BackColor = System.Drawing.Color.Transparent
        Me.lblTop.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTop.Location = New System.Drawing.Point(0, 0)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblTop.Size = New System.Drawing.Size(212, 20)
        Me.lblTop.TabIndex = 5
        Me.lblTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEqualHed
        '
        Me.lblEqualHed.BackColor = System.Drawing.Color.Transparent
        Me.lblEqualHed.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEqualHed.Location = New System.Drawing.Point(0, 0)
        Me.lblEqualHed.Name = "lblEqualHed"
        Me.lblEqualHed.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblEqualHed.Size = New System.Drawing.Size(212, 20)
        Me.lblEqualHed.TabIndex = 5
        Me.lblEqualHed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.lblVLine25)
        Me.Panel6.Controls.Add(Me.lblVLine24)
        Me.Panel6.Controls.Add(Me.lblVLine23)
        Me.Panel6.Controls.Add(Me.lblVLine22)
        Me.Panel6.Controls.Add(Me.lblVLine21)
        Me.Panel6.Controls.Add(Me.lblEqual1)
        Me.Panel6.Controls.Add(Me.lblEqual2)
        Me.Panel6.Controls.Add(Me.lblEqual3)
        Me.Panel6.Controls.Add(Me.lblEqual4)
        Me.Panel6.Controls.Add(Me.lblEqual5)
        Me.Panel6.Controls.Add(Me.lblEqualHed)
        Me.Panel6.Location = New System.Drawing.Point(9, 123)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(865, 22)
        Me.Panel6.TabIndex = 161
        '
        'lblVLine25
        '
        Me.lblVLine25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine25.Location = New System.Drawing.Point(732, 0)
        Me.lblVLine25.Name = "lblVLine25"
        Me.lblVLine25.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine25.TabIndex = 11
        Me.lblVLine25.Text = "Label1"
        '
        'lblVLine24
        '
        Me.lblVLine24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine24.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine24.Name = "lblVLine24"
        Me.lblVLine24.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine24.TabIndex = 10
        Me.lblVLine24.Text = "Label1"
        '
        'lblVLine23
        '
        Me.lblVLine23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine23.Location = New System.Drawing.Point(472, 0)
        Me.lblVLine23.Name = "lblVLine23"
        Me.lblVLine23.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine23.TabIndex = 9
        Me.lblVLine23.Text = "Label1"
        '
        'lblVLine22
        '
        Me.lblVLine22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine22.Location = New System.Drawing.Point(342, 0)
        Me.lblVLine22.Name = "lblVLine22"
        Me.lblVLine22.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine22.TabIndex = 8
        Me.lblVLine22.Text = "Label1"
        '
        'lblVLine21
        '
        Me.lblVLine21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine21.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine21.Name = "lblVLine21"
        Me.lblVLine21.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine21.TabIndex = 7
        Me.lblVLine21.Text = "Label1"
        '
        'lblEqual1
        '
        Me.lblEqual1.BackColor = System.Drawing.Color.Transparent
        Me.lblEqual1.Location = New System.Drawing.Point(738, 0)
        Me.lblEqual1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEqual1.Name = "lblEqual1"
        Me.lblEqual1.Size = New System.Drawing.Size(120, 20)
        Me.lblEqual1.TabIndex = 4
        Me.lblEqual1.Text = "＝"
        Me.lblEqual1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEqual2
        '
        Me.lblEqual2.BackColor = System.Drawing.Color.Transparent
        Me.lblEqual2.Location = New System.Drawing.Point(607, 0)
        Me.lblEqual2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEqual2.Name = "lblEqual2"
        Me.lblEqual2.Size = New System.Drawing.Size(120, 20)
        Me.lblEqual2.TabIndex = 3
        Me.lblEqual2.Text = "＝"
        Me.lblEqual2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEqual3
        '
        Me.lblEqual3.BackColor = System.Drawing.Color.Transparent
        Me.lblEqual3.Location = New System.Drawing.Point(477, 0)
        Me.lblEqual3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEqual3.Name = "lblEqual3"
        Me.lblEqual3.Size = New System.Drawing.Size(120, 20)
        Me.lblEqual3.TabIndex = 2
        Me.lblEqual3.Text = "＝"
        Me.lblEqual3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEqual4
        '
        Me.lblEqual4.BackColor = System.Drawing.Color.Transparent
        Me.lblEqual4.Location = New System.Drawing.Point(347, 0)
        Me.lblEqual4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEqual4.Name = "lblEqual4"
        Me.lblEqual4.Size = New System.Drawing.Size(120, 20)
        Me.lblEqual4.TabIndex = 1
        Me.lblEqual4.Text = "＝"
        Me.lblEqual4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEqual5
        '
        Me.lblEqual5.BackColor = System.Drawing.Color.Transparent
        Me.lblEqual5.Location = New System.Drawing.Point(217, 0)
        Me.lblEqual5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblEqual5.Name = "lblEqual5"
        Me.lblEqual5.Size = New System.Drawing.Size(120, 20)
        Me.lblEqual5.TabIndex = 0
        Me.lblEqual5.Text = "＝"
        Me.lblEqual5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFormula3
        '
        Me.lblFormula3.BackColor = System.Drawing.Color.Transparent
        Me.lblFormula3.Location = New System.Drawing.Point(477, 0)
        Me.lblFormula3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFormula3.Name = "lblFormula3"
        Me.lblFormula3.Size = New System.Drawing.Size(120, 20)
        Me.lblFormula3.TabIndex = 2
        Me.lblFormula3.Text = "÷"
        Me.lblFormula3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblVLine30)
        Me.Panel5.Controls.Add(Me.lblVLine29)
        Me.Panel5.Controls.Add(Me.lblVLine28)
        Me.Panel5.Controls.Add(Me.lblVLine27)
        Me.Panel5.Controls.Add(Me.lblVLine26)
        Me.Panel5.Controls.Add(Me.lblT13)
        Me.Panel5.Controls.Add(Me.lblT23)
        Me.Panel5.Controls.Add(Me.lblT33)
        Me.Panel5.Controls.Add(Me.lblT43)
        Me.Panel5.Controls.Add(Me.lblT53)
        Me.Panel5.Controls.Add(Me.lblRowHed3)
        Me.Panel5.Location = New System.Drawing.Point(9, 144)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(865, 28)
        Me.Panel5.TabIndex = 162
        '
        'lblVLine30
        '
        Me.lblVLine30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine30.Location = New System.Drawing.Point(732, -1)
        Me.lblVLine30.Name = "lblVLine30"
        Me.lblVLine30.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine30.TabIndex = 187
        Me.lblVLine30.Text = "Label1"
        '
        'lblVLine29
        '
        Me.lblVLine29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine29.Location = New System.Drawing.Point(602, -1)
        Me.lblVLine29.Name = "lblVLine29"
        Me.lblVLine29.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine29.TabIndex = 186
        Me.lblVLine29.Text = "Label1"
        '
        'lblVLine28
        '
        Me.lblVLine28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine28.Location = New System.Drawing.Point(472, -1)
        Me.lblVLine28.Name = "lblVLine28"
        Me.lblVLine28.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine28.TabIndex = 185
        Me.lblVLine28.Text = "Label1"
        '
        'lblVLine27
        '
        Me.lblVLine27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine27.Location = New System.Drawing.Point(342, -1)
        Me.lblVLine27.Name = "lblVLine27"
        Me.lblVLine27.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine27.TabIndex = 184
        Me.lblVLine27.Text = "Label1"
        '
        'lblVLine26
        '
        Me.lblVLine26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine26.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine26.Name = "lblVLine26"
        Me.lblVLine26.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine26.TabIndex = 183
        Me.lblVLine26.Text = "Label1"
        '
        'lblT13
        '
        Me.lblT13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT13.Location = New System.Drawing.Point(737, 0)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT13.Size = New System.Drawing.Size(125, 26)
        Me.lblT13.TabIndex = 182
        Me.lblT13.Text = "999,999,999.9"
        Me.lblT13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT23
        '
        Me.lblT23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT23.Location = New System.Drawing.Point(606, 0)
        Me.lblT23.Name = "lblT23"
        Me.lblT23.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT23.Size = New System.Drawing.Size(125, 26)
        Me.lblT23.TabIndex = 181
        Me.lblT23.Text = "999,999,999.9"
        Me.lblT23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT33
        '
        Me.lblT33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT33.Location = New System.Drawing.Point(476, 0)
        Me.lblT33.Name = "lblT33"
        Me.lblT33.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT33.Size = New System.Drawing.Size(125, 26)
        Me.lblT33.TabIndex = 180
        Me.lblT33.Text = "999,999,999.9"
        Me.lblT33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT43
        '
        Me.lblT43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT43.Location = New System.Drawing.Point(346, 0)
        Me.lblT43.Name = "lblT43"
        Me.lblT43.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT43.Size = New System.Drawing.Size(125, 26)
        Me.lblT43.TabIndex = 179
        Me.lblT43.Text = "999,999,999.9"
        Me.lblT43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT53
        '
        Me.lblT53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT53.Location = New System.Drawing.Point(216, 0)
        Me.lblT53.Name = "lblT53"
        Me.lblT53.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT53.Size = New System.Drawing.Size(125, 26)
        Me.lblT53.TabIndex = 178
        Me.lblT53.Text = "999,999,999.9"
        Me.lblT53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFormula5
        '
        Me.lblFormula5.BackColor = System.Drawing.Color.Transparent
        Me.lblFormula5.Location = New System.Drawing.Point(217, 0)
        Me.lblFormula5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFormula5.Name = "lblFormula5"
        Me.lblFormula5.Size = New System.Drawing.Size(120, 20)
        Me.lblFormula5.TabIndex = 0
        Me.lblFormula5.Text = "÷"
        Me.lblFormula5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFormula4
        '
        Me.lblFormula4.BackColor = System.Drawing.Color.Transparent
        Me.lblFormula4.Location = New System.Drawing.Point(347, 0)
        Me.lblFormula4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFormula4.Name = "lblFormula4"
        Me.lblFormula4.Size = New System.Drawing.Size(120, 20)
        Me.lblFormula4.TabIndex = 1
        Me.lblFormula4.Text = "÷"
        Me.lblFormula4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblVLine15)
        Me.Panel4.Controls.Add(Me.lblVLine14)
        Me.Panel4.Controls.Add(Me.lblVLine13)
        Me.Panel4.Controls.Add(Me.lblVLine12)
        Me.Panel4.Controls.Add(Me.lblVLine11)
        Me.Panel4.Controls.Add(Me.lblFormula1)
        Me.Panel4.Controls.Add(Me.lblFormula2)
        Me.Panel4.Controls.Add(Me.lblFormula3)
        Me.Panel4.Controls.Add(Me.lblFormula4)
        Me.Panel4.Controls.Add(Me.lblFormula5)
        Me.Panel4.Controls.Add(Me.lblFormulaHed)
        Me.Panel4.Location = New System.Drawing.Point(9, 75)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(865, 22)
        Me.Panel4.TabIndex = 159
        '
        'lblVLine15
        '
        Me.lblVLine15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine15.Location = New System.Drawing.Point(732, 0)
        Me.lblVLine15.Name = "lblVLine15"
        Me.lblVLine15.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine15.TabIndex = 11
        Me.lblVLine15.Text = "Label1"
        '
        'lblVLine14
        '
        Me.lblVLine14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine14.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine14.Name = "lblVLine14"
        Me.lblVLine14.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine14.TabIndex = 10
        Me.lblVLine14.Text = "Label1"
        '
        'lblVLine13
        '
        Me.lblVLine13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine13.Location = New System.Drawing.Point(472, 0)
        Me.lblVLine13.Name = "lblVLine13"
        Me.lblVLine13.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine13.TabIndex = 9
        Me.lblVLine13.Text = "Label1"
        '
        'lblVLine12
        '
        Me.lblVLine12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine12.Location = New System.Drawing.Point(342, 0)
        Me.lblVLine12.Name = "lblVLine12"
        Me.lblVLine12.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine12.TabIndex = 8
        Me.lblVLine12.Text = "Label1"
        '
        'lblVLine11
        '
        Me.lblVLine11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine11.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine11.Name = "lblVLine11"
        Me.lblVLine11.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine11.TabIndex = 7
        Me.lblVLine11.Text = "Label1"
        '
        'lblFormula1
        '
        Me.lblFormula1.BackColor = System.Drawing.Color.Transparent
        Me.lblFormula1.Location = New System.Drawing.Point(738, 0)
        Me.lblFormula1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFormula1.Name = "lblFormula1"
        Me.lblFormula1.Size = New System.Drawing.Size(120, 20)
        Me.lblFormula1.TabIndex = 4
        Me.lblFormula1.Text = "÷"
        Me.lblFormula1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.lblVLine35)
        Me.Panel7.Controls.Add(Me.lblVLine34)
        Me.Panel7.Controls.Add(Me.lblVLine33)
        Me.Panel7.Controls.Add(Me.lblVLine32)
        Me.Panel7.Controls.Add(Me.lblVLine31)
        Me.Panel7.Controls.Add(Me.lblSpace1)
        Me.Panel7.Controls.Add(Me.lblSpace2)
        Me.Panel7.Controls.Add(Me.lblSpace3)
        Me.Panel7.Controls.Add(Me.lblSpace4)
        Me.Panel7.Controls.Add(Me.lblSpace5)
        Me.Panel7.Controls.Add(Me.lblSpaceHed)
        Me.Panel7.Location = New System.Drawing.Point(9, 171)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(865, 22)
        Me.Panel7.TabIndex = 165
        '
        'lblVLine35
        '
        Me.lblVLine35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine35.Location = New System.Drawing.Point(732, -1)
        Me.lblVLine35.Name = "lblVLine35"
        Me.lblVLine35.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine35.TabIndex = 11
        Me.lblVLine35.Text = "Label1"
        '
        'lblVLine34
        '
        Me.lblVLine34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine34.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine34.Name = "lblVLine34"
        Me.lblVLine34.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine34.TabIndex = 10
        Me.lblVLine34.Text = "Label1"
        '
        'lblVLine33
        '
        Me.lblVLine33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine33.Location = New System.Drawing.Point(472, 0)
        Me.lblVLine33.Name = "lblVLine33"
        Me.lblVLine33.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine33.TabIndex = 9
        Me.lblVLine33.Text = "Label1"
        '
        'lblVLine32
        '
        Me.lblVLine32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine32.Location = New System.Drawing.Point(342, 0)
        Me.lblVLine32.Name = "lblVLine32"
        Me.lblVLine32.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine32.TabIndex = 8
        Me.lblVLine32.Text = "Label1"
        '
        'lblVLine31
        '
        Me.lblVLine31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine31.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine31.Name = "lblVLine31"
        Me.lblVLine31.Size = New System.Drawing.Size(1, 22)
        Me.lblVLine31.TabIndex = 7
        Me.lblVLine31.Text = "Label1"
        '
        'lblSpace1
        '
        Me.lblSpace1.BackColor = System.Drawing.Color.Transparent
        Me.lblSpace1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpace1.Location = New System.Drawing.Point(737, 0)
        Me.lblSpace1.Name = "lblSpace1"
        Me.lblSpace1.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblSpace1.Size = New System.Drawing.Size(125, 20)
        Me.lblSpace1.TabIndex = 5
        Me.lblSpace1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpace2
        '
        Me.lblSpace2.BackColor = System.Drawing.Color.Transparent
        Me.lblSpace2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpace2.Location = New System.Drawing.Point(606, 0)
        Me.lblSpace2.Name = "lblSpace2"
        Me.lblSpace2.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblSpace2.Size = New System.Drawing.Size(125, 20)
        Me.lblSpace2.TabIndex = 4
        Me.lblSpace2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpace3
        '
        Me.lblSpace3.BackColor = System.Drawing.Color.Transparent
        Me.lblSpace3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpace3.Location = New System.Drawing.Point(476, 0)
        Me.lblSpace3.Name = "lblSpace3"
        Me.lblSpace3.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblSpace3.Size = New System.Drawing.Size(125, 20)
        Me.lblSpace3.TabIndex = 3
        Me.lblSpace3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpace4
        '
        Me.lblSpace4.BackColor = System.Drawing.Color.Transparent
        Me.lblSpace4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpace4.Location = New System.Drawing.Point(346, 0)
        Me.lblSpace4.Name = "lblSpace4"
        Me.lblSpace4.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblSpace4.Size = New System.Drawing.Size(125, 20)
        Me.lblSpace4.TabIndex = 2
        Me.lblSpace4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpace5
        '
        Me.lblSpace5.BackColor = System.Drawing.Color.Transparent
        Me.lblSpace5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpace5.Location = New System.Drawing.Point(216, 0)
        Me.lblSpace5.Name = "lblSpace5"
        Me.lblSpace5.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblSpace5.Size = New System.Drawing.Size(125, 20)
        Me.lblSpace5.TabIndex = 1
        Me.lblSpace5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSpaceHed
        '
        Me.lblSpaceHed.BackColor = System.Drawing.Color.Transparent
        Me.lblSpaceHed.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpaceHed.Location = New System.Drawing.Point(0, 0)
        Me.lblSpaceHed.Name = "lblSpaceHed"
        Me.lblSpaceHed.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblSpaceHed.Size = New System.Drawing.Size(212, 20)
        Me.lblSpaceHed.TabIndex = 0
        Me.lblSpaceHed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblVLine40)
        Me.Panel8.Controls.Add(Me.lblVLine39)
        Me.Panel8.Controls.Add(Me.lblVLine38)
        Me.Panel8.Controls.Add(Me.lblVLine37)
        Me.Panel8.Controls.Add(Me.lblVLine36)
        Me.Panel8.Controls.Add(Me.lblT14)
        Me.Panel8.Controls.Add(Me.lblT24)
        Me.Panel8.Controls.Add(Me.lblT34)
        Me.Panel8.Controls.Add(Me.lblT44)
        Me.Panel8.Controls.Add(Me.lblT54)
        Me.Panel8.Controls.Add(Me.lblRowHed4)
        Me.Panel8.Location = New System.Drawing.Point(9, 192)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(865, 28)
        Me.Panel8.TabIndex = 166
        '
        'lblVLine40
        '
        Me.lblVLine40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine40.Location = New System.Drawing.Point(732, 0)
        Me.lblVLine40.Name = "lblVLine40"
        Me.lblVLine40.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine40.TabIndex = 192
        Me.lblVLine40.Text = "Label1"
        '
        'lblVLine39
        '
        Me.lblVLine39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine39.Location = New System.Drawing.Point(602, 0)
        Me.lblVLine39.Name = "lblVLine39"
        Me.lblVLine39.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine39.TabIndex = 191
        Me.lblVLine39.Text = "Label1"
        '
        'lblVLine38
        '
        Me.lblVLine38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine38.Location = New System.Drawing.Point(472, -1)
        Me.lblVLine38.Name = "lblVLine38"
        Me.lblVLine38.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine38.TabIndex = 190
        Me.lblVLine38.Text = "Label1"
        '
        'lblVLine37
        '
        Me.lblVLine37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine37.Location = New System.Drawing.Point(342, -1)
        Me.lblVLine37.Name = "lblVLine37"
        Me.lblVLine37.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine37.TabIndex = 189
        Me.lblVLine37.Text = "Label1"
        '
        'lblVLine36
        '
        Me.lblVLine36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVLine36.Location = New System.Drawing.Point(212, 0)
        Me.lblVLine36.Name = "lblVLine36"
        Me.lblVLine36.Size = New System.Drawing.Size(1, 28)
        Me.lblVLine36.TabIndex = 188
        Me.lblVLine36.Text = "Label1"
        '
        'lblT14
        '
        Me.lblT14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT14.Location = New System.Drawing.Point(737, 0)
        Me.lblT14.Name = "lblT14"
        Me.lblT14.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT14.Size = New System.Drawing.Size(125, 26)
        Me.lblT14.TabIndex = 187
        Me.lblT14.Text = "999,999,999.999"
        Me.lblT14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT24
        '
        Me.lblT24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT24.Location = New System.Drawing.Point(606, 0)
        Me.lblT24.Name = "lblT24"
        Me.lblT24.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT24.Size = New System.Drawing.Size(125, 26)
        Me.lblT24.TabIndex = 186
        Me.lblT24.Text = "999,999,999.999"
        Me.lblT24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT34
        '
        Me.lblT34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT34.Location = New System.Drawing.Point(476, 0)
        Me.lblT34.Name = "lblT34"
        Me.lblT34.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT34.Size = New System.Drawing.Size(125, 26)
        Me.lblT34.TabIndex = 185
        Me.lblT34.Text = "999,999,999.999"
        Me.lblT34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT44
        '
        Me.lblT44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT44.Location = New System.Drawing.Point(346, 0)
        Me.lblT44.Name = "lblT44"
        Me.lblT44.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT44.Size = New System.Drawing.Size(125, 26)
        Me.lblT44.TabIndex = 184
        Me.lblT44.Text = "999,999,999.999"
        Me.lblT44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT54
        '
        Me.lblT54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT54.Location = New System.Drawing.Point(216, 0)
        Me.lblT54.Name = "lblT54"
        Me.lblT54.Padding = New System.Windows.Forms.Padding(1)
        Me.lblT54.Size = New System.Drawing.Size(125, 26)
        Me.lblT54.TabIndex = 183
        Me.lblT54.Text = "999,999,999.999"
        Me.lblT54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRowHed4
        '
        Me.lblRowHed4.BackColor = System.Drawing.Color.Transparent
        Me.lblRowHed4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRowHed4.Location = New System.Drawing.Point(0, 0)
        Me.lblRowHed4.Name = "lblRowHed4"
        Me.lblRowHed4.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblRowHed4.Size = New System.Drawing.Size(212, 26)
        Me.lblRowHed4.TabIndex = 5
        Me.lblRowHed4.Text = "総資本経常利益率"
        Me.lblRowHed4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(30, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(373, 24)
        Me.lblTitle.TabIndex = 167
        Me.lblTitle.Text = "総資本経常利益率"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSquare
        '
        Me.lblSquare.BackColor = System.Drawing.Color.Transparent
        Me.lblSquare.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSquare.Location = New System.Drawing.Point(9, 3)
        Me.lblSquare.Name = "lblSquare"
        Me.lblSquare.Size = New System.Drawing.Size(21, 24)
        Me.lblSquare.TabIndex = 168
        Me.lblSquare.Text = "■"
        Me.lblSquare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucZaiCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.lblSquare)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblComment)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "ucZaiCalc"
        Me.Size = New System.Drawing.Size(885, 250)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents lblFormulaHed As System.Windows.Forms.Label
    Friend WithEvents lblRowHed2 As System.Windows.Forms.Label
    Friend WithEvents lblRowHed3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblFormula2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblRowHed1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblColHed1 As System.Windows.Forms.Label
    Friend WithEvents lblColHed2 As System.Windows.Forms.Label
    Friend WithEvents lblColHed3 As System.Windows.Forms.Label
    Friend WithEvents lblColHed4 As System.Windows.Forms.Label
    Friend WithEvents lblColHed5 As System.Windows.Forms.Label
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents lblEqualHed As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblEqual1 As System.Windows.Forms.Label
    Friend WithEvents lblEqual2 As System.Windows.Forms.Label
    Friend WithEvents lblEqual3 As System.Windows.Forms.Label
    Friend WithEvents lblEqual4 As System.Windows.Forms.Label
    Friend WithEvents lblEqual5 As System.Windows.Forms.Label
    Friend WithEvents lblFormula3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblFormula5 As System.Windows.Forms.Label
    Friend WithEvents lblFormula4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblFormula1 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblSpaceHed As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblRowHed4 As System.Windows.Forms.Label
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents lblT21 As System.Windows.Forms.Label
    Friend WithEvents lblT31 As System.Windows.Forms.Label
    Friend WithEvents lblT41 As System.Windows.Forms.Label
    Friend WithEvents lblT51 As System.Windows.Forms.Label
    Friend WithEvents lblT12 As System.Windows.Forms.Label
    Friend WithEvents lblT22 As System.Windows.Forms.Label
    Friend WithEvents lblT32 As System.Windows.Forms.Label
    Friend WithEvents lblT42 As System.Windows.Forms.Label
    Friend WithEvents lblT52 As System.Windows.Forms.Label
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents lblT23 As System.Windows.Forms.Label
    Friend WithEvents lblT33 As System.Windows.Forms.Label
    Friend WithEvents lblT43 As System.Windows.Forms.Label
    Friend WithEvents lblT53 As System.Windows.Forms.Label
    Friend WithEvents lblT14 As System.Windows.Forms.Label
    Friend WithEvents lblT24 As System.Windows.Forms.Label
    Friend WithEvents lblT34 As System.Windows.Forms.Label
    Friend WithEvents lblT44 As System.Windows.Forms.Label
    Friend WithEvents lblT54 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblSquare As System.Windows.Forms.Label
    Friend WithEvents lblSpace5 As System.Windows.Forms.Label
    Friend WithEvents lblSpace1 As System.Windows.Forms.Label
    Friend WithEvents lblSpace2 As System.Windows.Forms.Label
    Friend WithEvents lblSpace3 As System.Windows.Forms.Label
    Friend WithEvents lblSpace4 As System.Windows.Forms.Label
    Friend WithEvents lblVLine1 As System.Windows.Forms.Label
    Friend WithEvents lblVLine2 As System.Windows.Forms.Label
    Friend WithEvents lblVLine5 As System.Windows.Forms.Label
    Friend WithEvents lblVLine4 As System.Windows.Forms.Label
    Friend WithEvents lblVLine3 As System.Windows.Forms.Label
    Friend WithEvents lblVLine10 As System.Windows.Forms.Label
    Friend WithEvents lblVLine9 As System.Windows.Forms.Label
    Friend WithEvents lblVLine8 As System.Windows.Forms.Label
    Friend WithEvents lblVLine7 As System.Windows.Forms.Label
    Friend WithEvents lblVLine6 As System.Windows.Forms.Label
    Friend WithEvents lblVLine20 As System.Windows.Forms.Label
    Friend WithEvents lblVLine19 As System.Windows.Forms.Label
    Friend WithEvents lblVLine18 As System.Windows.Forms.Label
    Friend WithEvents lblVLine17 As System.Windows.Forms.Label
    Friend WithEvents lblVLine16 As System.Windows.Forms.Label
    Friend WithEvents lblVLine25 As System.Windows.Forms.Label
    Friend WithEvents lblVLine24 As System.Windows.Forms.Label
    Friend WithEvents lblVLine23 As System.Windows.Forms.Label
    Friend WithEvents lblVLine22 As System.Windows.Forms.Label
    Friend WithEvents lblVLine21 As System.Windows.Forms.Label
    Friend WithEvents lblVLine30 As System.Windows.Forms.Label
    Friend WithEvents lblVLine29 As System.Windows.Forms.Label
    Friend WithEvents lblVLine28 As System.Windows.Forms.Label
    Friend WithEvents lblVLine27 As System.Windows.Forms.Label
    Friend WithEvents lblVLine26 As System.Windows.Forms.Label
    Friend WithEvents lblVLine15 As System.Windows.Forms.Label
    Friend WithEvents lblVLine14 As System.Windows.Forms.Label
    Friend WithEvents lblVLine13 As System.Windows.Forms.Label
    Friend WithEvents lblVLine12 As System.Windows.Forms.Label
    Friend WithEvents lblVLine11 As System.Windows.Forms.Label
    Friend WithEvents lblVLine35 As System.Windows.Forms.Label
    Friend WithEvents lblVLine34 As System.Windows.Forms.Label
    Friend WithEvents lblVLine33 As System.Windows.Forms.Label
    Friend WithEvents lblVLine32 As System.Windows.Forms.Label
    Friend WithEvents lblVLine31 As System.Windows.Forms.Label
    Friend WithEvents lblVLine40 As System.Windows.Forms.Label
    Friend WithEvents lblVLine39 As System.Windows.Forms.Label
    Friend WithEvents lblVLine38 As System.Windows.Forms.Label
    Friend WithEvents lblVLine37 As System.Windows.Forms.Label
    Friend WithEvents lblVLine36 As System.Windows.Forms.Label
End Class
