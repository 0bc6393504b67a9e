''' <summary>
''' Holds fixed code values grouped into nested classes, each class naming the set of allowed codes
''' for one setting or column. The integer sets start at 0, while the string sets mostly count up
''' from "1" and are compared as text. These are Const values, so their values are copied into
''' calling code when it compiles, and separately built callers keep the old value until rebuilt.
''' Because the classes sit inside a Module, callers can reference them without the ConstDef prefix,
''' for example SeiBetuKbn.Male.
''' </summary>
Module ConstDef

    ''' <summary>
    ''' Integer codes starting at 0, unlike most sets below, which use one-character strings;
    ''' compare them with Integer values.
    ''' </summary>
    Public Class ConnectSystem
        Public Const System1 As Integer = 0
        Public Const System2 As Integer = 1
    End Class
    Public Class DairitenMode
		Public Const Dairiten As Integer = 0
		Public Const UnDairiten As Integer = 1
	End Class
    Public Class TeianshoMode
		Public Const NewMode As Integer = 0
		Public Const EditMode As Integer = 1
	End Class
    Public Class SeiBetuKbn
        ''' <summary>
        ''' Codes are one-character strings, so values stored or compared elsewhere must use the
        ''' same text form, "1" or "2".
        ''' </summary>
        Public Const Male As String = "1"       '男
        Public Const Female As String = "2"     '女
    End Class
    Public Class KinGakuTaniKbn
        Public Const Yen As String = "1"        '円
        Public Const SenYen As String = "2"     '千円
        Public Const ManYen As String = "3"     '万円
        Public Const HyakumanYen As String = "4"     '百万円
        Public Const SenmanYen As String = "5"     '千万円
        Public Const OkuYen As String = "6"     '億円
    End Class
    Public Class FenraNorKbn
        ''' <summary>
        ''' Demo is the only non-digit code in this set, so code that turns these values into
        ''' numbers must handle it separately.
        ''' </summary>
        Public Const Demo As String = "DEMO"    'デモ
        Public Const NXPro As String = "1"      'NXPro
        Public Const NAVI As String = "2"       'Navi
    End Class
	Public Class BsPlKbn
		Public Const BS As String = "1"     'BS用
		Public Const PL As String = "2"     'PL用
	End Class
    Public Class HoujinKbn
        ''' <summary>
        ''' Nine consecutive codes, "1" to "9"; no code in this set is "0".
        ''' </summary>
        Public Const HoujinKihon As String = "1"
        Public Const IryouHoujin As String = "2"
        Public Const KoujiBS As String = "3"
        Public Const KoujiPL As String = "4"
        Public Const Kojin As String = "5"
        Public Const IryouKojin As String = "6"
        Public Const KojinHudousan As String = "7"
        Public Const UnsouHoujin As String = "8"
        Public Const Nougyou As String = "9"
    End Class
    Public Class KouekiHoujinKbn
        ''' <summary>
        ''' The codes run "0" to "5" and then jump to "8", with no "6" or "7", so a range test such
        ''' as value &lt;= "5" would leave out ByouinZaimu.
        ''' </summary>
        Public Const Ippan As String = "0"              '一般
        Public Const Koueki As String = "1"             '公益
        Public Const Gakkou As String = "2"             '学校
        Public Const Shuukyou As String = "3"           '宗教
        Public Const ShakaiHukusi As String = "4"       '社会福祉
        Public Const NPO As String = "5"                'NPO
        Public Const ByouinZaimu As String = "8"       '病院会計準則
    End Class
    Public Class RenkeiEditKbn
        Public Const Renkei As String = "1"    '連携
        Public Const Shusei As String = "2"    '修正
    End Class
    Public Class KagenKbn
        Public Const Kasan As String = "1"        '加算
        Public Const Genzan As String = "2"     '減算
    End Class
    Public Class JissekiYosanKbn
        Public Const Jiseki As String = "1"        '実績
        ''' <summary>
        ''' Yosan here is "2", while YosanHireiHaibunKbn.Yosan is "1", so always qualify with the
        ''' class name.
        ''' </summary>
        Public Const Yosan As String = "2"     '予算
    End Class
    Public Class SeiZanKbn
        Public Const Hassei As String = "1"         '発生
        Public Const Shometsu As String = "2"       '消滅
    End Class
    Public Class KityuDataSaiyouKbn
        Public Const Fukumu As String = "1"         '含む
        Public Const Fukumanai As String = "2"       '含まない
    End Class
    Public Class YosanHireiHaibunKbn
        Public Const Yosan As String = "1"         '予算
        Public Const HireiAnbun As String = "2"       '比例案分
    End Class
    Public Class SimulationStartKbn
        Public Const KaishiMae As String = "1"         '予測開始前
        Public Const KaishiSumi As String = "2"       '予測開始後
    End Class
    Public Class YouyakuKasanKmkKbn
        Public Const YoyakuKmk As String = "1"         '要約科目用
        Public Const HiyoyakuKmk As String = "2"       '被要約科目用
    End Class
    Public Class KomonInfoScreenSel
        Public Const Joken As String = "1"          '条件入力
        Public Const Meisho As String = "2"         '顧問先名称入力
        Public Const Daihyo As String = "3"         '代表者
        Public Const Yakuin As String = "4"         '役員
        Public Const Houjin As String = "5"         '法人課税
        Public Const Zaimu As String = "6"          '財務分析
    End Class
    Public Class Juugyouinsu
        Public Const Kibo5Ika As String = "1"
        Public Const Kibo6_20 As String = "2"
        Public Const Kibo21_50 As String = "3"
        Public Const Kibo51Ijyou As String = "4"
        Public Const KiboFumei As String = "5"
    End Class
    Public Class Siyouti
        Public Const Max As String = "1"
        Public Const Average As String = "2"
        Public Const Min As String = "3"
        Public Const NoSuchi As String = "4"
    End Class
    Public Class SiyouNensu
        ''' <summary>
        ''' Each constant's value is the digit its name spells, "1" through "6".
        ''' </summary>
        Public Const One As String = "1"
        Public Const Two As String = "2"
        Public Const Three As String = "3"
        Public Const Four As String = "4"
        Public Const Five As String = "5"
        Public Const Six As String = "6"
    End Class
    Public Class HoujinSelKbn
        ''' <summary>
        ''' Eight codes, "1" to "8". The same text means a different entry in HoujinKbn, so a value
        ''' must be read against the class it came from.
        ''' </summary>
        Public Const BSHoujin As String = "1"       'BS用（法人）
        Public Const BSKojin As String = "2"        'BS（個人）
        Public Const PLHoujin As String = "3"       'PL（法人）
        Public Const PLKouji As String = "4"        'PL（工事）
        Public Const PLIryouHoujin1 As String = "5" 'PL（医療）税務会計準則
        Public Const PLIryouHoujin2 As String = "6" 'PL（医療）病院会計準則
		Public Const PLKojin As String = "7"		'PL（個人）住民本人用
		Public Const PLIryouKojin As String = "8"	'PL(特定医療法人経営委任)図表管理用
	End Class

	Public Class HenreiRituKbn
		''' <summary>
		''' Each type has a code constant and a name constant; keep each pair in step when adding a
		''' type.
		''' </summary>
		Public Const Type1Cd As String = "1"
		Public Const Type1Nm As String = "Type1"
		Public Const Type2Cd As String = "2"
		Public Const Type2Nm As String = "Type2"
		Public Const Type3Cd As String = "3"
		Public Const Type3Nm As String = "Type3"
		Public Const Type4Cd As String = "4"
		Public Const Type4Nm As String = "Type4"
	End Class

	Public Class KmkRefKbn
		Public Const YouyakuKmk As String = "1"
		Public Const ZaiKyoukaKmk As String = "2"
	End Class

	Public Class ZaiUniqueKmk
		''' <summary>
		''' Three characters long, unlike the one-character codes around it.
		''' </summary>
		Public Const KmkNothingCd As String = "999"     '科目なし
		End Class

	Public Class ReCalcKbn
        Public Const Suru As String = "1"
        Public Const Sinai As String = "2"
    End Class

    Public Class GetConfigKbn     
        Public Const ToolTip As String = "1"
        Public Const DisClaimer As String = "2"
    End Class
    Public Class JugyoinChubunruiKbn
        Public Const Jugyoin As String = "1"
        Public Const Chubunrui As String = "2"
    End Class
    Public Class VersionInfo
        ''' <summary>
        ''' HttpStatus404 is a word rather than a digit, so this set mixes digit codes and a named
        ''' status in one value space.
        ''' </summary>
        Public Const Saishin As String = "1"
        Public Const Mishutoku As String = "2"
        Public Const Mikakunin As String = "3"
        Public Const HttpStatus404 As String = "HttpStatus404"
    End Class
    Public Class SettingsScreenSel
        Public Const Riyosha As String = "1"	  '利用者
        Public Const Zentei As String = "2"	  '全体设定
        Public Const BackUp As String = "3"	  'バックアップ
        Public Const FenraNor As String = "4"	  'FenraNor
    End Class
End Module
