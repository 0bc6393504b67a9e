<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinkMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinkMessage))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnklblRow3 = New System.Windows.Forms.LinkLabel()
        Me.lblRow2 = New System.Windows.Forms.Label()
        Me.lblRow1 = New System.Windows.Forms.Label()
        Me.IcoInfo = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.IcoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lnklblRow3)
        Me.Panel1.Controls.Add(Me.lblRow2)
        Me.Panel1.Controls.Add(Me.lblRow1)
        Me.Panel1.Controls.Add(Me.IcoInfo)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(625, 120)
        Me.Panel1.TabIndex = 1
        '
        'lnklblRow3
        '
        Me.lnklblRow3.AutoSize = True
        Me.lnklblRow3.Location = New System.Drawing.Point(77, 69)
        Me.lnklblRow3.Name = "lnklblRow3"
        Me.lnklblRow3.Size = New System.Drawing.Size(66, 13)
        Me.lnklblRow3.TabIndex = 3
        Me.lnklblRow3.TabStop = True
        Me.lnklblRow3.Text = "LinkLabel1"
        '
        'lblRow2
        '
        Me.lblRow2.AutoSize = True
        Me.lblRow2.Location = New System.Drawing.Point(77, 50)
        Me.lblRow2.Name = "lblRow2"
        Me.lblRow2.Size = New System.Drawing.Size(525, 13)
        Me.lblRow2.TabIndex = 2
        Me.lblRow2.Text = "最新を取得する場合は、下記URLを参照し、アップデートプログラムをダウンロードして実行してください。"
        '
        'lblRow1
        '
        Me.lblRow1.AutoSize = True
        Me.lblRow1.Location = New System.Drawing.Point(77, 31)
        Me.lblRow1.Name = "lblRow1"
        Me.lblRow1.Size = New System.Drawing.Size(351, 13)
        Me.lblRow1.TabIndex = 1
        Me.lblRow1.Text = "新しいバージョンのリスク分析シミュレーションがリリースされています。"
        '
        'IcoInfo
        '
        Me.IcoInfo.BackgroundImage = My.Resources.Resources.Infomation
        Me.IcoInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.IcoInfo.Location = New System.Drawing.Point(12, 31)
        Me.IcoInfo.Name = "IcoInfo"
        Me.IcoInfo.Size = New System.Drawing.Size(58, 50)
        Me.IcoInfo.TabIndex = 4
        Me.IcoInfo.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(525, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 31)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 171)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LinkMessage"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "リスク分析シミュレーション"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.IcoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IcoInfo As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblRow2 As System.Windows.Forms.Label
    Friend WithEvents lblRow1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents lnklblRow3 As System.Windows.Forms.LinkLabel
End Class
