' Declares the designer half of a Windows Forms screen: GrapeCity numeric and combo editors, check
' boxes in a group box, buttons, a menu item, labels and a tooltip, each WithEvents so event
' handlers can bind to them. It also holds form state in private fields and constants: flags,
' saved strings, a typed data table and a plain DataTable. The constructor builds the controls,
' and Dispose releases the component container before handing off to the base form.
Option Strict On
Option Explicit On

Imports JigHoshou01AccessClass.clsDataConect
Imports RiskAnalysis.clsComDateChk
Imports RiskAnalysis.clsComNum
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Design
Imports RiskAnalysis.clsCommon
Imports RiskAnalysis.clsJigHoshou01Validator
Imports RiskAnalysis.SpreadUtility
Imports JigHoshou01AccessClass

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmJigHoshou01
    Inherits RiskAnalysis.frmBaseForm

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents numSiki4_01 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki4_02 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki4_03 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki4_04 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents cboNen As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cboUseValue As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents grpCalc As System.Windows.Forms.GroupBox
    Friend WithEvents chkCalc4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalc3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalc2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCalc1 As System.Windows.Forms.CheckBox
    Friend WithEvents numResult03 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numResult02 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numResult01 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents numSiki2_04 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents TlblSiki As System.Windows.Forms.Label
    Friend WithEvents TlblSiki2e3 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdDisp As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblSetup1 As System.Windows.Forms.Label
    Friend WithEvents chkManualInput As System.Windows.Forms.CheckBox
    Friend WithEvents btnBackToYosokuInit As System.Windows.Forms.Button

#Region "宣言"
    Private mblnInitialize As Boolean = True                    '初期処理済フラグ
    Private mblnFormClose As Boolean = False
    Private mblnIsLoadError As Boolean = False                  '初期処理時、致命的エラーがある場合True
    Private mintKeta As Integer

    Private mstrSaveSiyouti As String = String.Empty
    Private mstrSaveSiyouNen As String = String.Empty
    ''' <summary>
    ''' Created when the field is initialized, so this typed table is already an empty, non-Nothing
    ''' instance by the time the constructor body runs.
    ''' </summary>
    Private mdttRkSetJigHoshouOrg As dstJigHoshou01.TDJIGYOHOSHOKANIDataTable = New dstJigHoshou01.TDJIGYOHOSHOKANIDataTable()

    ''' <summary>
    ''' Not initialized here, so it stays Nothing until other code assigns it; readers must allow
    ''' for that.
    ''' </summary>
    Private mdttGetKamoku As DataTable

    Private Const mcstrFunctionID As String = "JigHoshou01"
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"
    Private Const NC_CALC_NUM0_12 As Decimal = 12D            '必要補償額月数の初期値
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before any other code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs even if disposing the
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), not
            ' from a finalizer, and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
