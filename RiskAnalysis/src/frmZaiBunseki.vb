' Declares the state and the controls of the inventory analysis form, as a designer-generated
' partial class derived from frmBaseForm. The fields hold a loading flag that starts True, a
' load-error flag, a start year of zero, three selected-value strings that start empty, and typed
' tables from dstZaiBunseki. Three of those tables are created with the form, while the two
' TDRENKEIKINGAKU tables stay Nothing until something assigns them. The constructor builds the
' controls through InitializeComponent, and Dispose releases the component container before
' calling the base form's Dispose.
Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid

''' <summary>
''' 在庫分析画面
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiBunseki
    Inherits frmBaseForm

#Region "定数宣言"

    'この機能のFUNCTION_ID
    Private Const mcstrFunctionID As String = "ZaiBunseki"
    '既定値設定ファイル名称
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

#End Region

#Region "メンバー変数定義"

    ''' <summary>
    ''' ロード中判定 True:ロード中,False：ロード完了
    ''' </summary>
    ''' <remarks></remarks>
    Dim mblnIsLoading As Boolean = True
    ''' <summary>
    ''' ロード中にエラーが発生したかどうか True:エラー発生,False:エラー無し
    ''' </summary>
    ''' <remarks></remarks>
    Dim mblnIsLoadError As Boolean = False
    ''' <summary>
    ''' 開始年度
    ''' </summary>
    ''' <remarks></remarks>
    Private mintStartNen As Integer = 0
    ''' <summary>
    ''' 一覧を新規行を追加で選択されたデフォルト設定ファイル
    ''' </summary>
    ''' <remarks></remarks>
    Private mstrGyoushuSelectedValue As String = String.Empty
    ''' <summary>
    ''' 一覧を新規行を追加で選択されたデフォルト設定ファイル
    ''' </summary>
    ''' <remarks></remarks>
    Private mstrKiboSelectedValue As String = String.Empty

    ''' <summary>
    ''' 在庫商データテーブル StartCloudCallで設定
    ''' </summary>
    ''' <remarks></remarks>
    Dim mdtZaiSho As New dstZaiBunseki.TMZAIMUSHIHYODataTable
    ''' <summary>
    ''' 在庫分析
    ''' </summary>
    ''' <remarks></remarks>
    Dim mdtZaiBunseki As New dstZaiBunseki.TDZAIMUSHIHYOMEIDataTable


    ''' <summary>
    ''' 連結経理基準関連科目継続適用データ（ダウンロード用）（BSの前期、前期前期）
    ''' </summary>
    ''' <remarks></remarks>
    Private mdtRenKgBS As dstZaiBunseki.TDRENKEIKINGAKUDataTable
    ''' <summary>
    ''' 連結経理基準関連科目継続適用データ（ダウンロード用）（PLの前期、前期前期）
    ''' </summary>
    ''' <remarks></remarks>
    Private mdtRenKgPL As dstZaiBunseki.TDRENKEIKINGAKUDataTable

    ''' <summary>
    ''' ログイン者の中分類条件
    ''' </summary>
    ''' <remarks></remarks>
    Dim mstrJugyoinChubunruiKbn As String = String.Empty
    ''' <summary>
    ''' 中分類一覧で行選択されたデフォルト設定ファイル
    ''' </summary>
    ''' <remarks></remarks>
    Dim mstrChuBunruiSelectedValue As String = String.Empty

    ''' <summary>
    ''' 在庫商データテーブル StartCloudCallで設定
    ''' </summary>
    ''' <remarks></remarks>
    Dim mdtZaiShoChu As New dstZaiBunseki.TMZAIMUSHIHYOCHUBUNRUIDataTable

#End Region

    ''' <summary>
    ''' The control fields below have no initializers, so they are Nothing until assigned;
    ''' InitializeComponent is called here so the form has its controls as soon as it is
    ''' constructed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form's Dispose still runs even if releasing the
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), so managed
            ' objects are left alone when the call comes from finalization; the Nothing check
            ' covers a form whose designer code never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in every case, with the same disposing flag, so the base class can release its
            ' own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is a WithEvents field, so handlers declared with Handles on it follow the field
    ''' when it is reassigned; Friend lets other code in the same assembly reach the controls.
    ''' </summary>
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The four link labels are numbered 10 to 40, in the same tens as the title labels and grids
    ''' below.
    ''' </summary>
    Friend WithEvents LinkGroup40 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkGroup30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkGroup20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkGroup10 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlScroll As System.Windows.Forms.Panel
    Friend WithEvents pnlList As System.Windows.Forms.Panel
    ''' <summary>
    ''' Title labels and grids share two-digit suffixes whose first digit matches a link label
    ''' number; lblTitle10, lblTitle20, lblTitle30 and lblTitle40 have no grid with the same suffix.
    ''' </summary>
    Friend WithEvents lblTitle43 As System.Windows.Forms.Label
    Friend WithEvents lblTitle42 As System.Windows.Forms.Label
    Friend WithEvents lblTitle41 As System.Windows.Forms.Label
    Friend WithEvents lblTitle40 As System.Windows.Forms.Label
    Friend WithEvents lblTitle34 As System.Windows.Forms.Label
    Friend WithEvents lblTitle33 As System.Windows.Forms.Label
    Friend WithEvents lblTitle32 As System.Windows.Forms.Label
    Friend WithEvents lblTitle31 As System.Windows.Forms.Label
    Friend WithEvents lblTitle30 As System.Windows.Forms.Label
    Friend WithEvents lblTitle24 As System.Windows.Forms.Label
    Friend WithEvents lblTitle23 As System.Windows.Forms.Label
    Friend WithEvents lblTitle22 As System.Windows.Forms.Label
    Friend WithEvents lblTitle21 As System.Windows.Forms.Label
    Friend WithEvents lblTitle20 As System.Windows.Forms.Label
    Friend WithEvents lblTitle11 As System.Windows.Forms.Label
    Friend WithEvents lblTitle10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Twelve C1FlexGrid grids: three with suffixes in the 40s, four each in the 30s and 20s, and
    ''' one in the 10s.
    ''' </summary>
    Friend WithEvents grdDt43 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt42 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt41 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt34 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt33 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt32 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt31 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt24 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt23 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt22 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt21 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdDt11 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDisp As System.Windows.Forms.Button
    Friend WithEvents pnlSetup As System.Windows.Forms.Panel
    Friend WithEvents pnlKibo As System.Windows.Forms.Panel
    ''' <summary>
    ''' cboKibo, cboGyoushu and cboChuBunrui are GrapeCity combo boxes, each declared right before
    ''' its own DropDownButton and inside a group of declarations with a matching panel and label.
    ''' </summary>
    Friend WithEvents cboKibo As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents pnlGyoushuDai As System.Windows.Forms.Panel
    Friend WithEvents cboGyoushu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents tlblGyoushuDai As System.Windows.Forms.Label
    Friend WithEvents pnlBunruiSel As System.Windows.Forms.Panel
    Friend WithEvents rdoChuBunrui As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKibo As System.Windows.Forms.RadioButton
    Friend WithEvents lblSettei As System.Windows.Forms.Label
    Friend WithEvents tlblKibo As System.Windows.Forms.Label
    Friend WithEvents tlblBunruiSel As System.Windows.Forms.Label
    Friend WithEvents pnlGyoushuChu As System.Windows.Forms.Panel
    Friend WithEvents cboChuBunrui As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents tlblGyoushuChu As System.Windows.Forms.Label
    ''' <summary>
    ''' numEditKingaku is the only GrapeCity numeric editor declared on this form.
    ''' </summary>
    Friend WithEvents numEditKingaku As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents lblMemo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
