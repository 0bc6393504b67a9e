' Declares private helper types for frmZaiBunseki: a class holding five Decimal amounts that each
' start at 0, and two enums that name calculation items and two local grid-style choices.
Partial Public Class frmZaiBunseki
    Inherits frmBaseForm

#Region "  内部クラス定義  "

    ' 連結限界利益計算用クラス
    Private Class RenKingaku
        Public Kingaku5 As Decimal = 0
        Public Kingaku4 As Decimal = 0
        Public Kingaku3 As Decimal = 0
        Public Kingaku2 As Decimal = 0
        Public Kingaku1 As Decimal = 0
    End Class

#End Region

#Region "  内部列挙体定義  "


    ' 計算項目の列挙体
    Private Enum enmKeisanKomoku
        ''' <summary>
        ''' Members take the values 0 upward in declaration order, so inserting or reordering a
        ''' member renumbers every member after it wherever these values are stored or compared as
        ''' integers.
        ''' </summary>
        EigyoRieki          '   営業利益　
        KeijoRieki          '   経常利益
        KoteiSisan          '　 固定資産
        JunSisan            '   純資産額（株式資本等合計）　
        SoSihon             '　 総資本
        SoSihonSisan        '　 総資本純資産額
        ToukiJunRieki       '　 当期純利益
        UriageDaka          '　 売上高
        UriageSorieki       '   売上総利益
        Hankanhi            '　 販管費及び一般管理費
        Fusai               '　 負債の額
        RyudoSisan          '　 流動資産
        RyudoFusai          '   流動負債
        ZeibikiGoRieki      '　 税引後利益
        YurisiFusai         '　 有利子負債
        ToukiGenkaSyokyaku  '   当期減価償却
        EigyoGaiRieki       '   営業外利益
        SiharaiRisoku       '   支払利息
    End Enum

    Private Enum enmSetGridStyle_Local
        Kisu
        GyoushubetsuHyoujunchi
    End Enum


#End Region

End Class
