' A Windows Forms screen derived from frmBaseForm, held in a designer-generated partial class. It
' declares the screen's buttons, GrapeCity combo boxes, labels and two C1FlexGrid grids as
' WithEvents fields. It also holds fixed ranges for two adjustable settings, load and mode flags,
' and a set of typed tables from dstZaiKyouka02. The constructor only calls InitializeComponent.
Imports System.Math
Imports RiskAnalysis.frmBaseForm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiKyouka02
    Inherits RiskAnalysis.frmBaseForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class release its resources even if disposing the component
        ' container throws.
        Try
            ' Components are only disposed on an explicit Dispose (disposing True), because
            ' managed objects must not be touched from a finalizer; the Nothing check covers a
            ' form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on both paths, so the frmBaseForm cleanup is never skipped.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and reassigning a field moves the
    ''' handlers to the new control.
    ''' </summary>
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents pnlSetup As System.Windows.Forms.Panel
    Friend WithEvents cmdDsp As System.Windows.Forms.Button
    ''' <summary>
    ''' Each GcComboBox is declared next to its own DropDownButton, cboShiyouchi with
    ''' DropDownButton2 and cboShiyouNensu with DropDownButton1.
    ''' </summary>
    Friend WithEvents cboShiyouchi As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents cboShiyouNensu As GrapeCity.Win.Editors.GcComboBox
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents lblSetup1 As System.Windows.Forms.Label
    Friend WithEvents lblSetup3 As System.Windows.Forms.Label
    Friend WithEvents lblSetup2 As System.Windows.Forms.Label
    Friend WithEvents tlblSetup As System.Windows.Forms.Label
    Friend WithEvents lblOperationMark As System.Windows.Forms.Label
    Friend WithEvents lblOperation As System.Windows.Forms.Label
    ''' <summary>
    ''' The screen shows two separate C1FlexGrid grids, grdRieki and grdResSimulation.
    ''' </summary>
    Friend WithEvents grdRieki As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents grdResSimulation As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblKingakuTani As System.Windows.Forms.Label
    Friend WithEvents lblNenHokenryouTani As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' lblPer1 to lblPer10 make ten individually named labels rather than an array, so each one is
    ''' addressed by its own name.
    ''' </summary>
    Friend WithEvents lblPer1 As System.Windows.Forms.Label
    Friend WithEvents lblPer10 As System.Windows.Forms.Label
    Friend WithEvents lblPer9 As System.Windows.Forms.Label
    Friend WithEvents lblPer8 As System.Windows.Forms.Label
    Friend WithEvents lblPer7 As System.Windows.Forms.Label
    Friend WithEvents lblPer6 As System.Windows.Forms.Label
    Friend WithEvents lblPer5 As System.Windows.Forms.Label
    Friend WithEvents lblPer4 As System.Windows.Forms.Label
    Friend WithEvents lblPer3 As System.Windows.Forms.Label
    Friend WithEvents lblPer2 As System.Windows.Forms.Label

#Region "定数定義"
    ''' <summary>機能ＩＤ</summary>
    Private Const mcstrFunctionID As String = "ZaiKyouka02"

    ''' <summary>自動設定データファイル</summary>
    Private Const mcstrDefaultValue As String = "DefaultValue.Sec"

    ''' <summary>社内予定利率</summary>
    Private Const mcintSonkinRitu_Value As Integer = 0          '初期値
    ''' <summary>
    ''' Small and large steps are both 5, so both kinds of step move the value by the same amount
    ''' within 0 to 104.
    ''' </summary>
    Private Const mcintSonkinRitu_SmallChange As Integer = 5    '小増減値
    Private Const mcintSonkinRitu_LargeChange As Integer = 5    '大増減値
    Private Const mcintSonkinRitu_Minimum As Integer = 0        '下限値
    Private Const mcintSonkinRitu_Maximum As Integer = 104      '上限値

    ''' <summary>解約年</summary>
    Private Const mcintKaiyakunen_Value As Integer = 5          '初期値
    ''' <summary>
    ''' Starts at 5 and moves one at a time within 1 to 11, giving eleven possible values.
    ''' </summary>
    Private Const mcintKaiyakunen_SmallChange As Integer = 1    '小増減値
    Private Const mcintKaiyakunen_LargeChange As Integer = 1    '大増減値
    Private Const mcintKaiyakunen_Minimum As Integer = 1        '下限値
    Private Const mcintKaiyakunen_Maximum As Integer = 11       '上限値

    ''' <summary>機能毎いったんデータコード</summary>
    Private mstrKityuDataCd As String = String.Empty

#End Region

#Region "変数定義"
    ''' <summary>
    ''' Starts True, so the form counts as failed to load until something sets it to False.
    ''' </summary>
    Private mblnIsLoadError As Boolean = True                           'ロードエラーフラグ
    Private mintExecMode As Integer = 2                                 '処理モード

    ''' <summary>
    ''' Starts False, meaning no edits are recorded when the form is constructed.
    ''' </summary>
    Private bolValueChanged As Boolean = False                          '値の変更チェック用

    '設定ファイルのキーとかぶるので注意
    Private mstrDefKinGakuTaniCd As String = "2"                        '自動設定:金額単位

    Private mintKeta As Integer                                         '表示桁数（1000の場合3）
    Private mstrHoujinPlSelKbnCd As String                              '保険会社別区分
    ''' <summary>
    ''' Decimal keeps the tax rate and count exact in base ten, avoiding the binary rounding of
    ''' Double.
    ''' </summary>
    Private mdecJikkouZeiRitu As Decimal                                '適用実行税率
    Private mdecKiSuu As Decimal                                        '回数
    Private mstrShiyouNensuCd As String                                 '使用年数
    Private mstrShiyouchiCd As String                                   '使用市場

    ''' <summary>
    ''' Kept as a String, so it holds the setting exactly as stored.
    ''' </summary>
    Private mstrDspCvTypeValue As String                                '資金移動種類の設定値

    ''' <summary>
    ''' Each table is created with New when the form is constructed, so none of these fields is
    ''' Nothing before data is loaded.
    ''' </summary>
    Private mdtTMYOUYAKUKMK As New dstZaiKyouka02.TMYOUYAKUKMKDataTable
    ''' <summary>財務強化共通計算項目テーブル</summary>
    Private mdtTMZAIKYOUKAKMK As New dstZaiKyouka02.TMZAIKYOUKACALCUNIQUEKMKDataTable
    ''' <summary>財務強化返戻率テーブル</summary>
    Private mdtTMHENREIRITU As New dstZaiKyouka02.TMHENREIRITUDataTable

    ''' <summary>簡易計算書テーブル（再連携）</summary>
    Private mdtCALCHEDRenkei As New dstZaiKyouka02.TDZAIKYOUKACALCHEDDataTable
    ''' <summary>資金強化計算テーブル　収益項目（再連携）</summary>
    Private mdtCALCRIEKIRenkei As New dstZaiKyouka02.TDZAIKYOUKACALCRIEKIDataTable
    ''' <summary>資金強化計算テーブル　返戻率（再連携）</summary>
    Private mdtCALCHENREIRITURenkei As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable
    ''' <summary>資金強化計算テーブル　返戻率（調整）</summary>
    Private mdtCALCHENREIRITUShusei As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIRITUDataTable
    ''' <summary>資金強化計算テーブル　残存シミュレーション（再連携）</summary>
    Private mdtCALCSIMULATIONRenkei As New dstZaiKyouka02.TDZAIKYOUKACALCSIMULATIONDataTable
    ''' <summary>資金強化計算テーブル　返戻額 (再連携)</summary>
    Private mdtCALCHENREIGAKURenkei As New dstZaiKyouka02.TDZAIKYOUKACALCHENREIGAKUDataTable
    ''' <summary>資金強化計算テーブル　差額 (再連携)</summary>
    Private mdtCALCSAGAKURenkei As New dstZaiKyouka02.TDZAIKYOUKACALCSAGAKUDataTable
    ''' <summary>資金強化計算テーブル　解約・損失 (再連携)</summary>
    Private mdtCALCKAIYAKURenkei As New dstZaiKyouka02.TDZAIKYOUKACALCKAIYAKUDataTable
#End Region

    ''' <summary>
    ''' The form has no setup of its own beyond the designer's InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
