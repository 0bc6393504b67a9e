' Declares the index enums for the form's grids, tabs and run mode, and handles mouse and key
' events for its controls. When the mouse enters one of the listed controls, the shared ToolTip1
' gets its AutoPopDelay from a value looked up by section key. When the mouse leaves any of them,
' the default value is restored and the tooltip is switched off and on. Each grid's KeyPress is
' passed unchanged to the shared FlexGrid_KeyPress routine.
Imports C1.Win.C1FlexGrid

Partial Public Class frmZaiKyouka02
    Inherits frmBaseForm

#Region "定数定義"
    '--デフォルト値用定数

#End Region

#Region "列挙体"
    ''' <summary>
    ''' Numbering starts at 1, so an ExecMode variable left at zero matches neither mode.
    ''' </summary>
    Public Enum ExecMode As Integer
        NewMode = 1
        EditMode = 2
    End Enum

    Public Enum KmkInfoRow As Integer
        KmkCd = 0
        KmkRefKbn = 1
    End Enum

    ''' <summary>
    ''' Each year column N has a matching data column at N+12, for example Af3Year = 3 and
    ''' Af3YearData = 15. The item code and reference columns sit at 11 and 12, between the two
    ''' blocks.
    ''' </summary>
    Public Enum ListCol As Integer
        KmkNml = 0
        Af1Year = 1
        Af2Year = 2
        Af3Year = 3
        Af4Year = 4
        Af5Year = 5
        Af6Year = 6
        Af7Year = 7
        Af8Year = 8
        Af9Year = 9
        Af10Year = 10
        KmkCd = 11
        KmkRefKbn = 12
        Af1YearData = 13
        Af2YearData = 14
        Af3YearData = 15
        Af4YearData = 16
        Af5YearData = 17
        Af6YearData = 18
        Af7YearData = 19
        Af8YearData = 20
        Af9YearData = 21
        Af10YearData = 22
    End Enum

    ''' <summary>
    ''' Unlike ListCol, year columns here start at 0 (Af1Year = 0), so the same year has an index
    ''' one lower than in ListCol, and the code column follows at 10.
    ''' </summary>
    Public Enum ListCol_HenreiRitu As Integer
        Af1Year = 0
        Af2Year = 1
        Af3Year = 2
        Af4Year = 3
        Af5Year = 4
        Af6Year = 5
        Af7Year = 6
        Af8Year = 7
        Af9Year = 8
        Af10Year = 9
        HenreiRituCd = 10
    End Enum

    Public Enum ListRoe_RiekiTaxSagaku As Integer
        ToukiRiekiSagaku = 0
        ZeiGakuSagaku = 1
    End Enum

    Public Enum ListRow_HenreiKingaku As Integer
        HenreiKingaku = 0
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, as in the row enums below, so no member names row 0.
    ''' ListRow_HenreiKingaku and ListRoe_RiekiTaxSagaku instead start at 0.
    ''' </summary>
    Public Enum ListRow_HenreiRitu As Integer
        Type1 = 1
        Type2 = 2
        Type3 = 3
        Type4 = 4
    End Enum

    ''' <summary>
    ''' ToukiRiekiSagaku and ZeiGakuSagaku are 5 and 6 here but 0 and 1 in ListRoe_RiekiTaxSagaku,
    ''' so values from these enums cannot be used in place of each other.
    ''' </summary>
    Public Enum ListRow_KaiyakuSonsitu As Integer
        ShuekiGensatu = 1
        ToukiRiekiZeiMae = 2
        ZeiGaku = 3
        ToukiRieki = 4
        ToukiRiekiSagaku = 5
        ZeiGakuSagaku = 6
    End Enum

    Public Enum ListRow_RiekiSuii As Integer
        Uriage = 1
        UriGenka = 2
        UriSouRieki = 3
        HanKanHi = 4
        EigyoRieki = 5
        EigyoGaiShueki = 6
        EigyoGaiHiyou = 7
        KeizyoRieki = 8
        TokubetuRieki = 9
        TokubetuSonsitu = 10
        ToukiRiekiZeiMae = 11
        ZeiGaku = 12
        ToukiRieki = 13
    End Enum

    ''' <summary>
    ''' Compared with ListRow_RiekiSuii, ShiharaiHoken at 5 and HenreiSoneki at 9 push the later
    ''' rows down. KeizyoRieki is 8 there but 10 here, and ToukiRieki is 13 there but 15 here, so
    ''' the two enums cannot be swapped.
    ''' </summary>
    Public Enum ListRow_SimulationSuii As Integer
        Uriage = 1
        UriGenka = 2
        UriSouRieki = 3
        HanKanHi = 4
        ShiharaiHoken = 5
        EigyoRieki = 6
        EigyoGaiShueki = 7
        EigyoGaiHiyou = 8
        HenreiSoneki = 9
        KeizyoRieki = 10
        TokubetuRieki = 11
        TokubetuSonsitu = 12
        ToukiRiekiZeiMae = 13
        ZeiGaku = 14
        ToukiRieki = 15
    End Enum

    Public Enum MainTabIdx As Integer
        Rieki = 0
        Simulation = 1
        KaiyakuSonsitu = 2
    End Enum
#End Region

#Region "MouseEnter→ToolTip制御"
    '-----基本-----
    '第4項(解約年)
    Private Sub numKaiyakunen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles scrKaiyakunen.MouseEnter, numKaiyakunen.MouseEnter
        Try
            ' The section key selects the text and CDec converts it for AutoPopDelay. Text that
            ' cannot be converted throws into the Catch, which shows the error so the event
            ' handler does not fail.
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText("ZaiKyouka02.Sec04", "1"))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub
    '第5項(返戻率初期化)
    Private Sub cmdInitHenreiRitu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles cmdInitHenreiRitu.MouseEnter
        Try
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText("ZaiKyouka02.Sec05", "1"))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '第6項
    Private Sub numSetuzeiGaku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles numSetuzeiGaku.MouseEnter
        Try
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText("ZaiKyouka02.Sec06", "1"))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '第7項(負担する保険料)
    Private Sub numFutanHokenGaku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles numFutanHokenGaku.MouseEnter
        Try
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText("ZaiKyouka02.Sec07", "1"))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '第6項
    Private Sub numSetuzeiGakuKai_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles numSetuzeiGakuKai.MouseEnter
        Try
            ' This uses the same section key as numSetuzeiGaku, so both controls get the same
            ' delay.
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText("ZaiKyouka02.Sec06", "1"))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

    '第7項(負担する保険料)
    Private Sub numFutanHokenGakuKai_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles numFutanHokenGakuKai.MouseEnter
        Try
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText("ZaiKyouka02.Sec07", "1"))
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub


    '---------------------------------------------------------------------------------------
    ' Modules_ID    : control.MouseLeave
    ' Modules_NAME  : tooltip非表示 - DefaultValue.Secの値を設定することで、ToolTipを消す。
    '
    '---------------------------------------------------------------------------------------
    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles _
        numFutanHokenGakuKai.MouseLeave, _
        numSetuzeiGakuKai.MouseLeave, _
        cmdInitHenreiRitu.MouseLeave, _
        scrKaiyakunen.MouseLeave, _
        numKaiyakunen.MouseLeave, _
        numNenHokenryou.MouseLeave, _
        scrSonkinRitu.MouseLeave, _
        numSonkinRitu.MouseLeave, _
        numFutanHokenGaku.MouseLeave, _
        numSetuzeiGaku.MouseLeave, _
        cboShiyouNensu.MouseLeave

        ' The delay is reset to the value found under the mcstrDefaultValue key before the tooltip
        ' is refreshed, so the next control starts from the default.
        Try
            'デフォルト値を取得
            ToolTip1.AutoPopDelay = CDec(Common.GetToolTipText(mcstrDefaultValue, "1"))

            'ToolTipの更新
            ToolTip1.Active = False
            ' Turning Active off and back on hides any tooltip that is showing, while leaving
            ' ToolTip1 enabled for the next control.
            ToolTip1.Active = True
        Catch ex As Exception
            Common.ShowExErrorMsg(ex)
        End Try
    End Sub

#End Region

#Region "グリッドKeyPress"
    Private Sub grdSonsitu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles grdSonsitu.KeyPress
        ' The cast expects the sender to be a C1FlexGrid, which is true for each grid in these
        ' Handles clauses; all six grids share this path.
        FlexGrid_KeyPress(CType(sender, C1FlexGrid), e)
    End Sub

    Private Sub grdHenreiRitu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles grdHenreiRitu.KeyPress
        FlexGrid_KeyPress(CType(sender, C1FlexGrid), e)
    End Sub

    Private Sub grdRiekiTaxSagaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles grdRiekiTaxSagaku.KeyPress
        FlexGrid_KeyPress(CType(sender, C1FlexGrid), e)
    End Sub

    Private Sub grdHenreiKingaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles grdHenreiKingaku.KeyPress
        FlexGrid_KeyPress(CType(sender, C1FlexGrid), e)
    End Sub

    Private Sub grdRieki_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles grdRieki.KeyPress
        FlexGrid_KeyPress(CType(sender, C1FlexGrid), e)
    End Sub

    Private Sub grdResSimulation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles grdResSimulation.KeyPress
        FlexGrid_KeyPress(CType(sender, C1FlexGrid), e)
    End Sub
#End Region
End Class
