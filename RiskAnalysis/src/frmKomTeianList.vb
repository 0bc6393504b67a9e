''' <summary>
''' 顧問先提案書一覧選択画面(データの編集・データの流用)
''' </summary>
Public Class frmKomTeianList

    ''' <summary>
    ''' The caller must set fpstrLicenseNo before the form loads, because Load runs a search with it
    ''' at once. The output fields below are written only when a proposal is confirmed.
    ''' </summary>
    Public fpstrLicenseNo As String             'ライセンスNo(入力)
    Public fpstrKomonsakiCd As String           '顧問先コード(出力)
    Public fpstrKomonsakiNm As String           '顧問先名(出力)
    Public fpdecBunsekiRenban As Decimal        '分析連番(出力)
    Public fpstrTeianshoNm As String            '提案書名(出力)

    ''' <summary>
    ''' Rows of mdtKomonsaki are added to lstKomonsaki in the same order, so a list index is also a
    ''' row index; mdtBunseki and lstTeiansho are paired the same way.
    ''' </summary>
    Private mdtKomonsaki As dstKomSearch.KOMONSAKIDataTable
    Private mdtBunseki As DataTable

    Private Sub frmKomTeianList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "リスク分析シミュレーション"
        lblOperation.Text = If(pblnKomTeianShusei, "データの編集", "データの流用")
        ' The form opens with a search on the current search text, so clients are listed before
        ' any click.
        Call cmdSearch_Click(sender, e)
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        ' Both lists are cleared first, so a failed query leaves them empty rather than showing
        ' old entries.
        lstKomonsaki.Items.Clear()
        lstTeiansho.Items.Clear()
        If Not basKomSearch.Select_Komonsaki(fpstrLicenseNo, txtSearch.Text, mdtKomonsaki) Then Exit Sub
        For Each row As dstKomSearch.KOMONSAKIRow In mdtKomonsaki
            lstKomonsaki.Items.Add(row.KomonsakiCd & "  " & row.KomonsakiNml)
        Next
    End Sub

    Private Sub lstKomonsaki_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstKomonsaki.SelectedIndexChanged
        lstTeiansho.Items.Clear()
        ' A negative index means no client is selected; the proposal list then stays empty.
        If lstKomonsaki.SelectedIndex < 0 Then Exit Sub
        If Not basKomSearch.Select_BunsekiList(fpstrLicenseNo, mdtKomonsaki(lstKomonsaki.SelectedIndex).KomonsakiCd, mdtBunseki) Then Exit Sub
        For Each row As DataRow In mdtBunseki.Rows
            lstTeiansho.Items.Add(DBConvert.ConvStr(row("TeianSyoMei")) & "  (" & Format(row("HenkoYmd"), "yyyy/MM/dd") & ")")
        Next
    End Sub

    ''' <summary>
    ''' A double-click on a proposal confirms it just as OK does.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click, lstTeiansho.DoubleClick
        If lstTeiansho.SelectedIndex < 0 Then
            MessageBox.Show("提案書を選択してください。", "リスク分析シミュレーション", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' A proposal can be listed only after a client is selected, so the client index here is
        ' not negative.
        fpstrKomonsakiCd = mdtKomonsaki(lstKomonsaki.SelectedIndex).KomonsakiCd
        fpstrKomonsakiNm = mdtKomonsaki(lstKomonsaki.SelectedIndex).KomonsakiNml
        fpdecBunsekiRenban = CDec(mdtBunseki.Rows(lstTeiansho.SelectedIndex)("BunsekiRenban"))
        fpstrTeianshoNm = DBConvert.ConvStr(mdtBunseki.Rows(lstTeiansho.SelectedIndex)("TeianSyoMei"))
        ' The result flag is set only on this path, so Cancel or closing the window leaves it
        ' unchanged.
        pblnKomTeianListRes = True
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
