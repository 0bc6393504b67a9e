' Declares the designer half of the partial form frmKomInfo, which inherits frmBaseForm. It holds
' the form's Windows Forms and GrapeCity editor controls, the typed dstKomInfo data tables it
' keeps, its state flags and its constants. The constructor calls InitializeComponent first, so
' the control fields are filled before anything else touches them. The Dispose override releases
' the components container and then always passes control to the base class. Tables declared with
' New exist from construction onward, while the others stay Nothing until assigned.
Imports RiskAnalysis.clsConst
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields
Imports GrapeCity.Win.Editors.ComboList
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKomInfo
    Inherits frmBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' components container throws, so base cleanup is never skipped.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone. The Nothing check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler bound with a Handles clause is
    ''' attached when the field is assigned. Replacing a control instance at run time therefore
    ''' moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents btnRowMoveUp As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents optYosokuHirei As System.Windows.Forms.RadioButton
    Friend WithEvents optYosokuYosan As System.Windows.Forms.RadioButton
    Friend WithEvents lblYosoku As System.Windows.Forms.Label
    Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents lblSub701E As System.Windows.Forms.Label
    Friend WithEvents lblSub703E As System.Windows.Forms.Label
    Friend WithEvents lblSub101E As System.Windows.Forms.Label
    Friend WithEvents lblSub205E As System.Windows.Forms.Label
    Friend WithEvents lblSub204E As System.Windows.Forms.Label
    Friend WithEvents lblSub203E As System.Windows.Forms.Label
    Friend WithEvents lblSub201E As System.Windows.Forms.Label
    Friend WithEvents lblSub406E As System.Windows.Forms.Label
    Friend WithEvents lblSub405E As System.Windows.Forms.Label
    Friend WithEvents lblSub403E As System.Windows.Forms.Label
    Friend WithEvents lblSub401E As System.Windows.Forms.Label
    Friend WithEvents lblGuide700 As System.Windows.Forms.Label
    Friend WithEvents lblGuide100 As System.Windows.Forms.Label
    Friend WithEvents lblGuide200 As System.Windows.Forms.Label
    Friend WithEvents lblGuide400 As System.Windows.Forms.Label
    Friend WithEvents lblGuide500 As System.Windows.Forms.Label
    Friend WithEvents pnlKibo As System.Windows.Forms.Panel
    Friend WithEvents lblSub502E As System.Windows.Forms.Label
    Friend WithEvents tlblKibo As System.Windows.Forms.Label
    Friend WithEvents pnlGyoushu As System.Windows.Forms.Panel
    Friend WithEvents lblSub501E As System.Windows.Forms.Label
    Friend WithEvents tlblGyoushu As System.Windows.Forms.Label
    ''' <summary>
    ''' Each GcComboBox here sits next to a DropDownButton field (cboKibo with DropDownButton4,
    ''' cboGyoushu with DropDownButton3). Renaming one of them means updating any Handles clauses
    ''' that use it.
    ''' </summary>
    Friend WithEvents cboKibo As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cboGyoushu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    ''' <summary>
    ''' ToolTip1 is a designer control, while mttip further down is a separate ToolTip field.
    ''' Setting a tip on one does not change the other.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblDispKinGakuTani As System.Windows.Forms.Label
    Friend WithEvents lblInputPL As System.Windows.Forms.Label
    Friend WithEvents lblInputBS As System.Windows.Forms.Label
    Friend WithEvents chkManualInput As System.Windows.Forms.CheckBox
    Friend WithEvents pnlPlSelKbn As System.Windows.Forms.Panel
    Friend WithEvents cboPlSelKbn As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton5 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lblSub506E As System.Windows.Forms.Label
    Friend WithEvents tlblPlSelKbn As System.Windows.Forms.Label
    Friend WithEvents pnlBsSelKbn As System.Windows.Forms.Panel
    Friend WithEvents cboBsSelKbn As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lblSub505E As System.Windows.Forms.Label
    Friend WithEvents tlblBsSelKbn As System.Windows.Forms.Label
    Friend WithEvents lblSub503E As System.Windows.Forms.Label
    Friend WithEvents lblSub504E As System.Windows.Forms.Label
    Friend WithEvents datKessanKaishi As GrapeCity.Win.Editors.GcDate
    Friend WithEvents pnlKiSuuInp As System.Windows.Forms.Panel
    Friend WithEvents numKiSuu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents lblKi_Ft As System.Windows.Forms.Label
    Friend WithEvents lblKi_Hd As System.Windows.Forms.Label
    Friend WithEvents lblPlSelKbn As System.Windows.Forms.Label
    Friend WithEvents lblBsSelKbn As System.Windows.Forms.Label
    Friend WithEvents tlblSub105Eda02 As System.Windows.Forms.Label
    Friend WithEvents tlblSub105Eda01 As System.Windows.Forms.Label

    Private _ScreenSel As String = ""
    ''' <summary>
    ''' Unlike most tables below, this one has no New, so it is Nothing until assigned and must be
    ''' checked before its rows are read.
    ''' </summary>
    Private mdtBunH As dstKomInfo.TDBUNSEKIHDataTable
    Private mdtTaiKos As New dstKomInfo.TDTAISHOKUKOUSEKIDataTable
    Private mdtRkYakuin As New dstKomInfo.TDRENKEIYAKUINDataTable   '連携役員情報
    Private mdtRkZtJk As New dstKomInfo.TDRENKEIZENTEIJOKENDataTable    '連携前提条件情報
    Private mdtRkDhs As New dstKomInfo.TDRENKEIDAIHYOSYADataTable   '連携代表者情報
    ''' <summary>
    ''' The PL and BS fields are two distinct instances of the same table type, so rows added to one
    ''' never appear in the other.
    ''' </summary>
    Private mdtRkKinPL As New dstKomInfo.TDRENKEIKINGAKUDataTable   '連携PL情報
    Private mdtRkKinBS As New dstKomInfo.TDRENKEIKINGAKUDataTable   '連携BS情報
    ''' <summary>
    ''' Each Org field shares its type with a working table (for example mdtRkZtJkOrg with
    ''' mdtRkZtJk). Both therefore have the same column layout. These fields start as Nothing.
    ''' </summary>
    Private mdtRkKmSkOrg As dstKomInfo.TDRENKEIKOMONSAKIDataTable
    Private mdtRkHjnOrg As dstKomInfo.TDRENKEIHOUJINDataTable
    Private mdtRkZtJkOrg As dstKomInfo.TDRENKEIZENTEIJOKENDataTable
    Private mdtRkKinPLOrg As dstKomInfo.TDRENKEIKINGAKUDataTable
    Private mdtRkKinBSOrg As dstKomInfo.TDRENKEIKINGAKUDataTable
    Private mdtRkHjn As New dstKomInfo.TDRENKEIHOUJINDataTable
    '判定処理に使用する変数
    Private mblnIsLoading As Boolean = True 'フォームロード中判定
    ''' <summary>
    ''' The load flags start as loading and error-free.
    ''' </summary>
    Private mblnIsLoadError As Boolean = False '起動時のロード処理でエラーが発生した時にTrue
    ''' <summary>
    ''' These three flags start False.
    ''' </summary>
    Private mblnIsYosokuYosanChecked As Boolean = False
    Private mblnIsYosokuChanged As Boolean = False
    Private mblnIsPnlZaimuShown As Boolean = False
    Private mstrDspOperation As String  'operation保存用
    Private mintKingakuKetaSu As Integer  '表示金額単位での桁数
    ''' <summary>
    ''' The stored row and column both start at 0.
    ''' </summary>
    Private mintLastRow As Integer = 0  '行位置記憶
    Private mintLastCol As Integer = 0  '列位置記憶
    Private mttip As ToolTip
    Private mblnIsFirstDemoMode As Boolean = False  'デモモード確認

    ''' <summary>
    ''' The array has 11 entries: index 0 is an empty string and indices 1 to 10 hold the titles, so
    ''' a row index n from 1 to 10 maps directly to its title.
    ''' </summary>
    Private mstrGridYkTitle() As String = {"", _
                                           "役員１", _
                                           "役員２", _
                                           "役員３", _
                                           "役員４", _
                                           "役員５", _
                                           "役員６", _
                                           "役員７", _
                                           "役員８", _
                                           "役員９", _
                                           "役員１０"}
    '役員リストは最大10行表示とする
    Private Const mcintYakuiMaxRow As Integer = 11
    ' 起動ファンクションID（画面が起動される前提条件のファンクションID）
    Private Const mcstrFunctionID_Taishoku01 As String = "Taishoku01"
    ' ファンクションID
    Private Const mcstrFunctionID As String = "KomInfo"
    ' デフォルト値設定用シートID
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

    ''' <summary>
    ''' InitializeComponent must run before any code reads a control field, otherwise those fields
    ''' are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
