' An ActiveReports report with page header, detail and page footer sections, built by
' InitializeComponent in the constructor.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptJisyaKabuGaisanHyouka
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these sections' events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

#Region "インスタンス変数"

    '総数格納用
    Private _mintPageTotal As Integer
    Private _mintPageCnt As Integer

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form による dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only forwards to the base report; nothing of its own is released.
        MyBase.Dispose(disposing)
    End Sub

End Class
