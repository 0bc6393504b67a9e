<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucKabuGaisanGuide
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picSample1 = New System.Windows.Forms.PictureBox()
        Me.lblGuide1 = New System.Windows.Forms.Label()
        Me.picSample2 = New System.Windows.Forms.PictureBox()
        Me.lblGuide3 = New System.Windows.Forms.Label()
        Me.lblGuide2 = New System.Windows.Forms.Label()
        CType(Me.picSample1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSample2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picSample1
        '
        Me.picSample1.Image = My.Resources.Resources.kabu_sample1
        Me.picSample1.Location = New System.Drawing.Point(13, 77)
        Me.picSample1.Name = "picSample1"
        Me.picSample1.Size = New System.Drawing.Size(901, 379)
        Me.picSample1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSample1.TabIndex = 18
        Me.picSample1.TabStop = False
        '
        'lblGuide1
        '
        Me.lblGuide1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide1.Location = New System.Drawing.Point(11, 16)
        Me.lblGuide1.Name = "lblGuide1"
        Me.lblGuide1.Size = New System.Drawing.Size(904, 58)
        Me.lblGuide1.TabIndex = 17
        Me.lblGuide1.Text = "顧問先の自社株式の概算評価額を計算することで、相続や事業承継準備のきっかけづくりができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＜現状＞" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "経営資産の約30%は自社株式で、18.5" & _
    "%の経営者が自社株式を事業承継の際の問題点として挙げています。"
        '
        'picSample2
        '
        Me.picSample2.Image = My.Resources.Resources.kabu_sample2
        Me.picSample2.Location = New System.Drawing.Point(13, 497)
        Me.picSample2.Name = "picSample2"
        Me.picSample2.Size = New System.Drawing.Size(905, 281)
        Me.picSample2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSample2.TabIndex = 21
        Me.picSample2.TabStop = False
        '
        'lblGuide3
        '
        Me.lblGuide3.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide3.Location = New System.Drawing.Point(16, 789)
        Me.lblGuide3.Name = "lblGuide3"
        Me.lblGuide3.Size = New System.Drawing.Size(903, 20)
        Me.lblGuide3.TabIndex = 20
        Me.lblGuide3.Text = "顧問先に対して具体的な相続・事業承継のアドバイスを行う前に、まずは自社株の評価に興味を持ってもらうために自社株概算評価額の算出機能をご活用下さい。"
        '
        'lblGuide2
        '
        Me.lblGuide2.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGuide2.Location = New System.Drawing.Point(11, 471)
        Me.lblGuide2.Name = "lblGuide2"
        Me.lblGuide2.Size = New System.Drawing.Size(908, 20)
        Me.lblGuide2.TabIndex = 19
        Me.lblGuide2.Text = "ただ、実際に自社株式の評価を行っているのは、全体の約半数しかいないのが調査からもわかります。"
        '
        'ucKabuGaisanGuide
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.picSample2)
        Me.Controls.Add(Me.lblGuide3)
        Me.Controls.Add(Me.lblGuide2)
        Me.Controls.Add(Me.picSample1)
        Me.Controls.Add(Me.lblGuide1)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "ucKabuGaisanGuide"
        Me.Size = New System.Drawing.Size(950, 816)
        CType(Me.picSample1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSample2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picSample1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGuide1 As System.Windows.Forms.Label
    Friend WithEvents picSample2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGuide3 As System.Windows.Forms.Label
    Friend WithEvents lblGuide2 As System.Windows.Forms.Label

End Class
