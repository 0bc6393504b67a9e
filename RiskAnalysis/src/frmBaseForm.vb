''' <summary>
''' 分析ホーム画面及びその中に表示する各画面の基底フォーム
''' </summary>
''' <remarks>frmAnalysisMain.LoadForm が画面名からインスタンスを生成し、fpParams を設定する</remarks>
Public Class frmBaseForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 画面間で受け渡す分析情報(Common.ptypParam の要素と同じインスタンス)
    ''' </summary>
    Public fpParams As FormParams

End Class
