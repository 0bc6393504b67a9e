' A partial Windows Forms class that declares the screen's controls as WithEvents fields, along
' with fixed string identifiers and per-instance state. The state includes flags, a digit count
' and two typed DataTables. The constructor runs InitializeComponent. Dispose releases the
' components container before handing off to the base form.
Option Strict On

Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Imports common
Imports common.LogWrite
Imports common.CommonConst
Imports common.CommonDBCls
Imports common.CommonKbnGroupCls
Imports common.CommonChkCls
Imports common.CommonAryCls
Imports common.CommonCalc

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJigHoshou04
    Inherits frmBaseForm

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses in this class bind to
    ''' whichever control each field holds, and assigning a different control moves those handlers
    ''' to it.
    ''' </summary>
    Friend WithEvents tlblHitsuyoNensu_U As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pnlGerakuWariai_U As System.Windows.Forms.Panel
    Friend WithEvents cboGerakuWariai_U As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents tlblGerakuWariai_U As System.Windows.Forms.Label
    Friend WithEvents pnlArariekiRitu_U As System.Windows.Forms.Panel
    Friend WithEvents numArariekiRitu_U As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents tlblArariekiRitu_U As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lblSo_Guide1 As System.Windows.Forms.Label
    Friend WithEvents lblTitleSo As System.Windows.Forms.Label
    Friend WithEvents pnlJishaKabuKakaku_Ji As System.Windows.Forms.Panel
    Friend WithEvents numJishaKabuKakaku_Ji As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents tlblJishaKabuKakaku_Ji As System.Windows.Forms.Label
    Friend WithEvents lblJi_Guide1 As System.Windows.Forms.Label
    Friend WithEvents lblTitleJi As System.Windows.Forms.Label
    Friend WithEvents pnlUriageDaka_U As System.Windows.Forms.Panel
    Friend WithEvents numUriageDaka_U As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents tlblUriageDaka_U As System.Windows.Forms.Label
    Friend WithEvents lblU_Guide As System.Windows.Forms.Label
    Friend WithEvents lblTitleU As System.Windows.Forms.Label
    Friend WithEvents pnlKariireKin_Ka As System.Windows.Forms.Panel
    Friend WithEvents numKariireKin_Ka As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents tlblKariireKin_Ka As System.Windows.Forms.Label
    Friend WithEvents lblKa_Guide As System.Windows.Forms.Label
    Friend WithEvents lblTitleKa As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku6 As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku5 As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku4 As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku3 As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku2 As System.Windows.Forms.Label
    Friend WithEvents lblFutowaku1 As System.Windows.Forms.Label
    Friend WithEvents pnlShiboTaisakuHoho_So As System.Windows.Forms.Panel
    Friend WithEvents optShiboTaisakuHoho2 As System.Windows.Forms.RadioButton
    Friend WithEvents optShiboTaisakuHoho1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The menu and its save item are fields like any other control, so save handling can use a
    ''' Handles clause on mnuSave.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

#Region "定数宣言"

    ''' <summary>
    ''' These are compile-time constants, so they are fixed for every instance and cannot be changed
    ''' at run time.
    ''' </summary>
    Private Const mcstrFunctionID As String = "JigHoshou04"
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"
    Private Const mcstrIDTaishoku01 As String = "Taishoku01"
    Private Const mcstrIDKabuHyouka As String = "KabuHyouka"

#End Region

#Region "内部変数宣言"

    ''' <summary>
    ''' VB runs field initializers after the base constructor and before the body of New, so these
    ''' flags already hold their values when InitializeComponent runs.
    ''' </summary>
    Private mblnInitialize As Boolean = True   '初期処理済フラグ
    Private mblnFormClose As Boolean = False   '画面クローズ判定フラグ
    Private mblnIsLoadError As Boolean = False          'フォームロードエラーフラグ

    ''' <summary>
    ''' This field has no initializer, so it reads 0 until code assigns it.
    ''' </summary>
    Private mintKeta As Integer        'KingakuKeta参照値用

    ''' <summary>
    ''' Both tables are created with the form, so they are not Nothing unless something reassigns
    ''' them.
    ''' </summary>
    Private mdttRkSetJigHoshouCalOrg As New dstJigHoshou04.TDJIGYOHOSHOKANICALDataTable      '取得したPL計画DBの値
    Private mdttJisyaKabu As New dstJigHoshou04.JISYAKABUGAISANHYOUKADataTable

    ''' <summary>
    ''' This field has no initializer, so it is Nothing rather than a string until it is first
    ''' assigned.
    ''' </summary>
    Private mstrJisyaKabuReCalcKbnCd As String
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if disposing the
        ' components container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone. The Nothing check covers forms whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
