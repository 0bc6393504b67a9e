''' <summary>
''' 分析ホーム画面と各画面の間で受け渡す分析情報
''' </summary>
''' <remarks>参照型。各画面が blnChangedValue を設定し、frmSystemMain が Common.ptypParam から読む</remarks>
Public Class FormParams
    Public intDairitenMode As Integer       '代理店モード
    Public intTeianshoMode As Integer       '提案書作成モード
    Public strTeianshoNm As String          '提案書名
    Public strKomonsakiCd As String         '顧問先コード
    Public strKomonsakiNm As String         '顧問先名
    Public strLicenseNo As String           'ライセンスNo
    Public decBunsekiRenban As Decimal      '分析連番
    Public decJikkouZeiRitu As Decimal      '実効税率
    Public strKinGakuTaniCd As String       '金額単位コード
    Public datCalcKijyunYmd As Date         '計算基準日
    Public blnChangedValue As Boolean       '未保存の変更あり
End Class
