' An ActiveReports subreport that prints a colored title band and then one row per account item,
' styling each row by its account code. The caller must set TitleText and TitleColor before the
' report formats, because the header handler reads element 0 of the title array and the stored
' color. Rows whose code marks a subtotal get a silver name cell and dashed lines, the two grand
' totals get silver and solid lines, and every other row gets a transparent cell with no lines.
Partial Public Class rptKamokuSub
#Region " Const "
    ''' <summary>
    ''' Codes are matched as exact strings against txtKmkCd.Text, so "7" matches only that text, not
    ''' "07" or "7 ".
    ''' </summary>
    Private Const mcstrRyudoSisanGokei As String = "7"      '流動資産合計
    Private Const mcstrKoteiSisanGokei As String = "11"     '固定資産合計
    Private Const mcstrSisanGokei As String = "13"          '資産合計
    Private Const mcstrRyudoFusaiGokei As String = "18"     '流動負債合計
    Private Const mcstrFusaiGokei As String = "21"          '負債合計
    Private Const mcstrSonotaKabuSihon As String = "23"     'その他株式資本
    Private Const mcstrJunSisanGokei As String = "25"       '純資産合計
#End Region

#Region " Private Member Variables "
    Private _TitleText() As String
    Private _TitleColor As System.Drawing.Color
#End Region

#Region " Constructor "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region " Public Property "
    Public WriteOnly Property TitleText() As String()
        Set(ByVal Value As String())
            _TitleText = Value
        End Set
    End Property

    Public WriteOnly Property TitleColor() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            _TitleColor = Value
        End Set
    End Property
#End Region

#Region "ReportHeader"
    Private Sub ReportHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportHeader1.Format
        ' Only the first element is read; an unset or empty array throws here.
        Me.txtTitle.Text = _TitleText(0)
        Me.txtTitle.BackColor = _TitleColor
    End Sub
#End Region

#Region "Detail"
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Every branch sets the name cell color and both lines' visibility, so each row's look
        ' depends only on its own code.
        Select Case Me.txtKmkCd.Text
            Case mcstrRyudoSisanGokei, mcstrKoteiSisanGokei, mcstrRyudoFusaiGokei, mcstrFusaiGokei, mcstrSonotaKabuSihon
                Me.txtKmkNm.BackColor = System.Drawing.Color.Silver
                Me.linDtl1.Visible = True
                Me.linDtl1.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
                Me.linDtl2.Visible = True
                Me.linDtl2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dash
            Case mcstrSisanGokei, mcstrJunSisanGokei
                Me.txtKmkNm.BackColor = System.Drawing.Color.Silver
                Me.linDtl1.Visible = True
                Me.linDtl1.LineStyle = DataDynamics.ActiveReports.LineStyle.Solid
                Me.linDtl2.Visible = True
                Me.linDtl2.LineStyle = DataDynamics.ActiveReports.LineStyle.Solid
            Case Else
                Me.txtKmkNm.BackColor = System.Drawing.Color.Transparent
                Me.linDtl1.Visible = False
                Me.linDtl2.Visible = False
        End Select

    End Sub

#End Region

End Class
