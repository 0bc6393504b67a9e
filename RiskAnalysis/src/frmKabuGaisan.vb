' Designer-side part of a form class that derives from frmBaseForm. It declares the form's label,
' panel and GcNumber editor controls, its loading and closing flags, its decimal-digit count and
' check-table fields, and its default-value constants. It also holds the constructor and the
' disposal of the form's component container.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.PlusPak
Imports RiskAnalysis.dstKabuGaisan
Imports RiskAnalysis.frmMain
Imports GrapeCity.Win.Containers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKabuGaisan
    Inherits frmBaseForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls' events through Handles clauses. Friend
    ''' access makes the controls reachable from elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents TlblHukumieki2 As System.Windows.Forms.Label
    Friend WithEvents pnlHukumieki1 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents numHukumieki1 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblHukumieki1 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents numHoujinzei1 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TlblHoujinzei1 As System.Windows.Forms.Label

    ' ************************************************************************
    ' * 機能   :フォームで利用するローカル変数定義
    ' * 備考   :
    ' ************************************************************************
    '制御用
    Private mblnInitialize As Boolean = True                '初期処理済フラグ      
    Private mblnFormClose As Boolean = False                'フォームクローズ中フラグ

    '初期処理異常時
    Private mblnIsLoadError As Boolean = False

    Private mintKeta As Integer                              '小数点以下桁数

    Private mdtKabuGaisanChk As dstKabuGaisan.JISYAKABUGAISANHYOUKADataTable     '自社原債権評価対象チェックデータ
    Private Const mcstrFunctionID As String = "KabuHyouka"  '機能ID
    Private Const DEFAULT_VAL_00 As Decimal = 0D                '初期値
    Private Const DEFAULT_VAL_37 As Decimal = 37D               '法人税等の税率(%)の初期値

    ''' <summary>
    ''' The constructor's only step is to run InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'frmBaseForm がコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only when disposing is True, meaning an explicit Dispose
        ' rather than finalization. The Nothing check avoids a NullReferenceException when no
        ' container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in both cases, so frmBaseForm always gets its own cleanup.
        MyBase.Dispose(disposing)
    End Sub
End Class
