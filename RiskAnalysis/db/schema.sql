-- RiskAnalysis database schema, plain SQLite, run once by the SQL Server stand-in (stubs/SqlServer) when it
-- creates the database. Every table, column and key is the one the program's SQL (src/*.vb) and typed
-- datasets use; column types are written with T-SQL names so the stand-in can hand them on as TDS types:
-- codes as VARCHAR (compared as text), names as NVARCHAR, amounts in yen as DECIMAL(15,0), rates as
-- DECIMAL(p,2), counts, ages and period numbers as NUMERIC(n,0), dates as DATETIME.
-- tm_* are masters (rows in master.sql; tm_Kihon, tm_Jimusho, tm_ZenteiJoken and tm_FenraNorKankyo hold one
-- row that setup and the settings screens write), td_* the analysis data, keyed by LicenseNo, BunsekiRenban
-- and, where present, RenkeiEditKbnCd ("1" imported original, "2" edited copy).

CREATE TABLE tm_ChuBunrui (
    GyoushuCd VARCHAR(10) NOT NULL,
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    PRIMARY KEY (GyoushuCd, ObjCd)
);

CREATE TABLE tm_DefaultValue (
    KousekiRate DECIMAL(5,2),
    LastHoshuTsukigaku DECIMAL(15,0)
);

CREATE TABLE tm_FenraNorKankyo (
    NxRenkeiDir NVARCHAR(260),
    NaviRenkeiDir NVARCHAR(260)
);

CREATE TABLE tm_Gyoushu (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_HenreiRitu (
    HenreiRituCd VARCHAR(10) NOT NULL,
    Ritu1 DECIMAL(5,2),
    Ritu10 DECIMAL(5,2),
    Ritu2 DECIMAL(5,2),
    Ritu3 DECIMAL(5,2),
    Ritu4 DECIMAL(5,2),
    Ritu5 DECIMAL(5,2),
    Ritu6 DECIMAL(5,2),
    Ritu7 DECIMAL(5,2),
    Ritu8 DECIMAL(5,2),
    Ritu9 DECIMAL(5,2),
    SonkinRitu DECIMAL(5,2),
    PRIMARY KEY (HenreiRituCd)
);

CREATE TABLE tm_HenreiType (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_HoujinKettei (
    BsPlKbnCd VARCHAR(10) NOT NULL,
    HoujinKbnCd VARCHAR(2) NOT NULL,
    KouekiHoujinKbnCd VARCHAR(2) NOT NULL,
    HoujinSelKbnCd VARCHAR(10),
    PRIMARY KEY (BsPlKbnCd, HoujinKbnCd, KouekiHoujinKbnCd)
);

CREATE TABLE tm_HoujinSelKbn (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_Jimusho (
    TaniKaiCd VARCHAR(10),
    ObjNmsl NVARCHAR(100),
    PostCdNms VARCHAR(10),
    Addr1Memo NVARCHAR(100),
    Addr2Memo NVARCHAR(100),
    TelNoNmm VARCHAR(20),
    FaxNoNmm VARCHAR(20),
    DairitenNo VARCHAR(20),
    DairitenNmsl NVARCHAR(100)
);

CREATE TABLE tm_Juugyouinsu (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_Kihon (
    VersionNmm VARCHAR(20),
    SetUpYmdTime DATETIME,
    LicenseNo VARCHAR(20),
    LoginPassword NVARCHAR(50)
);

CREATE TABLE tm_KinGakuTaniKbn (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    ObjNmsl NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_SeiBetuKbn (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    ObjNmsl NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_ShoyoInitValue (
    Shoyo DECIMAL(5,0)
);

CREATE TABLE tm_SiyouNensu (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    ObjNmsl NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_Siyouti (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    ObjNmsl NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_TaniKai (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNmm NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_YakushokuSettei (
    YakushokuCd VARCHAR(10) NOT NULL,
    KoroKasanRate DECIMAL(5,2),
    KousekiRate DECIMAL(5,2),
    YakuSyokuNml NVARCHAR(100),
    PRIMARY KEY (YakushokuCd)
);

CREATE TABLE tm_YouyakuKmk (
    HoujinSelKbnCd VARCHAR(10) NOT NULL,
    BsPlKbnCd VARCHAR(10) NOT NULL,
    YouyakuKmkCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    YouyakuKasanKmkKbnCd VARCHAR(10),
    PRIMARY KEY (HoujinSelKbnCd, BsPlKbnCd, YouyakuKmkCd)
);

CREATE TABLE tm_ZaiKyoukaCalcUniqueKmk (
    ObjCd VARCHAR(10) NOT NULL,
    ObjNml NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_ZaimuShihyo (
    ZaimuShihyoKbn VARCHAR(4) NOT NULL,
    Nendo VARCHAR(4) NOT NULL,
    GyoushuCd VARCHAR(10) NOT NULL,
    GyoushubetsuHyoujunchiKei DECIMAL(18,2),
    GyoushubetsuHyoujunchiKibo1 DECIMAL(18,2),
    GyoushubetsuHyoujunchiKibo2 DECIMAL(18,2),
    GyoushubetsuHyoujunchiKibo3 DECIMAL(18,2),
    GyoushubetsuHyoujunchiKibo4 DECIMAL(18,2),
    PRIMARY KEY (ZaimuShihyoKbn, Nendo, GyoushuCd)
);

CREATE TABLE tm_ZaimuShihyoChuBunrui (
    ZaimuShihyoKbn VARCHAR(4) NOT NULL,
    Nendo VARCHAR(4) NOT NULL,
    GyoushuCd VARCHAR(10) NOT NULL,
    ChuBunruiCd VARCHAR(10) NOT NULL,
    GyoushubetsuHyoujunchi DECIMAL(18,2),
    PRIMARY KEY (ZaimuShihyoKbn, Nendo, GyoushuCd, ChuBunruiCd)
);

CREATE TABLE tm_ZaimuShihyoKbn (
    ObjCd VARCHAR(10) NOT NULL,
    ObjGrpNm NVARCHAR(100),
    ObjNml NVARCHAR(100),
    ObjNmm NVARCHAR(100),
    ObjNmsl NVARCHAR(100),
    PRIMARY KEY (ObjCd)
);

CREATE TABLE tm_ZaininNensu (
    Age NUMERIC(5,0) NOT NULL,
    ZaininNensu NUMERIC(5,0),
    PRIMARY KEY (Age)
);

CREATE TABLE tm_ZeiUseFunction (
    FunctionID VARCHAR(30) NOT NULL,
    PRIMARY KEY (FunctionID)
);

CREATE TABLE tm_ZenteiJoken (
    JikkouZeiRitu DECIMAL(5,2),
    KinGakuTaniCd VARCHAR(10)
);

CREATE TABLE td_BunsekiH (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    KomonsakiCd VARCHAR(20),
    FenraNorRenkeiTantoCd VARCHAR(20),
    FenraNorKbnCd VARCHAR(10),
    HoujinKbnCd VARCHAR(2),
    KouekiHoujinKbnCd VARCHAR(2),
    HoujinBsSelKbnCd VARCHAR(10),
    HoujinPlSelKbnCd VARCHAR(10),
    KityuDataSaiyouKbnCd VARCHAR(10),
    YosanHireiHaibunKbnCd VARCHAR(10),
    SimulationStartKbnCd VARCHAR(10),
    TeianSyoMei NVARCHAR(100),
    FenraNorRenkeiYmd DATETIME,
    HenkoYmd DATETIME,
    PRIMARY KEY (LicenseNo, BunsekiRenban)
);

CREATE TABLE td_BunsekiState (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    FunctionID VARCHAR(30) NOT NULL,
    ReCalcKbnCd VARCHAR(10),
    PRIMARY KEY (LicenseNo, BunsekiRenban, FunctionID)
);

CREATE TABLE td_JigyohoshoBkJkHed (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    ShiyouNensuCd VARCHAR(10),
    ShiyouchiCd VARCHAR(10),
    FukumiSoneki DECIMAL(15,0),
    HitsuyoHosyoFukumiSon DECIMAL(15,0),
    HoujinKoryoGaku DECIMAL(5,2),
    HitsuyoHoshoGaku DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_JigyohoshoBkJkMei (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YouyakuKmkCd VARCHAR(10) NOT NULL,
    Boka DECIMAL(15,0),
    Jika DECIMAL(15,0),
    HyoukaWariai DECIMAL(5,2),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YouyakuKmkCd)
);

CREATE TABLE td_JigyohoshoKani (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    ShiyouNensuCd VARCHAR(10),
    ShiyouchiCd VARCHAR(10),
    SentakuShiki1 NUMERIC(5,0),
    SentakuShiki2 NUMERIC(5,0),
    SentakuShiki3 NUMERIC(5,0),
    SentakuShiki4 NUMERIC(5,0),
    Cal1RyudoFusai DECIMAL(15,0),
    Cal1HoujinKoryoGaku DECIMAL(5,2),
    Cal1JugyoinKyuyoSoGaku DECIMAL(15,0),
    Cal1HitsuyoHoshoGaku DECIMAL(15,0),
    Cal2FusaiSoGaku DECIMAL(15,0),
    Cal2HoujinKoryoGaku DECIMAL(5,2),
    Cal2UriageDaka DECIMAL(15,0),
    Cal2HitsuyoTsukisu NUMERIC(5,0),
    Cal2HitsuyoHoshoGaku DECIMAL(15,0),
    Cal3RyudoFusai DECIMAL(15,0),
    Cal3KoteiFusai DECIMAL(15,0),
    Cal3HoujinKoryoGaku DECIMAL(5,2),
    Cal3JugyoinKyuyoSoGaku DECIMAL(15,0),
    Cal3HitsuyoHoshoGaku DECIMAL(15,0),
    Cal4FusaiSoGaku DECIMAL(15,0),
    Cal4RyudoShisan DECIMAL(15,0),
    Cal4HoujinKoryoGaku DECIMAL(5,2),
    Cal4HitsuyoHoshoGaku DECIMAL(15,0),
    SaikoHoshoGaku DECIMAL(15,0),
    HeikinHoshoGaku DECIMAL(15,0),
    SaiteiHoshoGaku DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_JigyohoshoKaniCal (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    KariireKin_Ka DECIMAL(15,0),
    HoujinKoryo_Ka DECIMAL(5,2),
    HitsuyoTaisakuShikin_Ka DECIMAL(15,0),
    UriageDaka_U DECIMAL(15,0),
    ArariekiRitu_U DECIMAL(7,2),
    GerakuWariai_U NUMERIC(3,0),
    HitsuyoNensu_U NUMERIC(3,0),
    HitsuyoTaisakuShikin_U DECIMAL(15,0),
    JishaKabuKakaku_Ji DECIMAL(15,0),
    JishaKabuHoshiki_Ji NUMERIC(5,0),
    HoujinKoryo_Ji DECIMAL(5,2),
    MotiKabuHiritu_Ji DECIMAL(7,2),
    HitsuyoTaisakuShikin_Ji DECIMAL(15,0),
    LastHoshuTsukigaku_So DECIMAL(15,0),
    YakuinZaininNensu_So NUMERIC(5,0),
    KousekiRate_So DECIMAL(5,2),
    HitsuyoTaisakuShikin_So DECIMAL(15,0),
    Shibo1Sel_So NUMERIC(5,0),
    LastHoshuTsukigaku_Shibo1_So DECIMAL(15,0),
    Shibo2Sel_So NUMERIC(5,0),
    LastHoshuTsukigaku_Shibo2_So DECIMAL(15,0),
    HitsuyoTaisakuShikin_Shibo_So DECIMAL(15,0),
    HitsuyoTaisakuShikin_Goukei DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_JisyaKabuGaisanHyouka (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    Sisan DECIMAL(15,0),
    Husai DECIMAL(15,0),
    Sihon DECIMAL(15,0),
    HakkouKabusiki NUMERIC(12,0),
    HoyuKabusiki NUMERIC(12,0),
    HoyuKabusikiWariai1 DECIMAL(7,2),
    HoyuKabusikiWariai2 DECIMAL(7,2),
    TotiBoka DECIMAL(15,0),
    TotiJika DECIMAL(15,0),
    EtcBoka DECIMAL(15,0),
    EtcJika DECIMAL(15,0),
    Hukumieki1 DECIMAL(15,0),
    Hukumieki2 DECIMAL(15,0),
    Houjinzei1 DECIMAL(15,0),
    Houjinzei2 DECIMAL(15,0),
    ResultHoyuKabusikiWariai DECIMAL(7,2),
    ResultHukumieki DECIMAL(15,0),
    ResultHoujinzeiHukumieki DECIMAL(15,0),
    ResultJikaGaisan1 DECIMAL(15,0),
    ResultJikaGaisan2 DECIMAL(15,0),
    ResultJika1 DECIMAL(15,2),
    ResultJika2 DECIMAL(15,2),
    ResultKabu1 DECIMAL(15,0),
    ResultKabu2 DECIMAL(15,0),
    ResultKabuHyouka1 DECIMAL(15,0),
    ResultKabuHyouka2 DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_RenkeiDaihyosya (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    DaihyosyaNml NVARCHAR(100),
    DaihyosyaKana NVARCHAR(100),
    YakuSyokuNml NVARCHAR(100),
    BirthYmd DATETIME,
    Nenrei NUMERIC(5,0),
    SeibetuCd VARCHAR(10),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_RenkeiHoujin (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    KessanYmdStart DATETIME,
    KessanYmdEnd DATETIME,
    KiSuu NUMERIC(5,0),
    SeturituYmd DATETIME,
    GyoushuCd VARCHAR(10),
    JuugyouinsuCd VARCHAR(10),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_RenkeiKiMonth (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenKeiKiNoTouKi NUMERIC(5,0),
    RenKeiMonthTouKi NUMERIC(5,0),
    RenKeiKiNoBf1 NUMERIC(5,0),
    RenKeiMonthBf1 NUMERIC(5,0),
    RenKeiKiNoBf2 NUMERIC(5,0),
    RenKeiMonthBf2 NUMERIC(5,0),
    RenKeiKiNoBf3 NUMERIC(5,0),
    RenKeiMonthBf3 NUMERIC(5,0),
    RenKeiKiNoBf4 NUMERIC(5,0),
    RenKeiMonthBf4 NUMERIC(5,0),
    RenKeiKiNoBf5 NUMERIC(5,0),
    RenKeiMonthBf5 NUMERIC(5,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban)
);

CREATE TABLE td_RenkeiKingaku (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YouyakuKmkCd VARCHAR(10) NOT NULL,
    BsPlKbnCd VARCHAR(10) NOT NULL,
    RenKeiKinBf5 DECIMAL(15,0),
    RenKeiKinBf4 DECIMAL(15,0),
    RenKeiKinBf3 DECIMAL(15,0),
    RenKeiKinBf2 DECIMAL(15,0),
    RenKeiKinBf1 DECIMAL(15,0),
    RenKeiKinKityu DECIMAL(15,0),
    RenKeiKinYosan DECIMAL(15,0),
    RenKeiKinYosanHireiHaibun DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, BsPlKbnCd, YouyakuKmkCd)
);

CREATE TABLE td_RenkeiKingakuMoto (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    KiSuu NUMERIC(5,0) NOT NULL,
    JissekiYosanKbnCd VARCHAR(10) NOT NULL,
    YouyakuKmkCd VARCHAR(10) NOT NULL,
    BsPlKbnCd VARCHAR(10) NOT NULL,
    RenKeiKinGaku DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, KiSuu, JissekiYosanKbnCd, BsPlKbnCd, YouyakuKmkCd)
);

CREATE TABLE td_RenkeiKingakuProof (
    LicenseNo VARCHAR(20),
    BunsekiRenban NUMERIC(10,0),
    KiSuu NUMERIC(5,0),
    JissekiYosanKbnCd VARCHAR(10),
    FenraNorKmkCd VARCHAR(20),
    FenraNorKmkNm NVARCHAR(100),
    SeiZanKbnCd VARCHAR(10),
    FenraNorBsPlKbn VARCHAR(2),
    KmkBunsekiCd VARCHAR(10),
    ProofKiSyuZandaka DECIMAL(15,0),
    Proof01NaibuGetudoKinGaku DECIMAL(15,0),
    Proof02NaibuGetudoKinGaku DECIMAL(15,0),
    Proof03NaibuGetudoKinGaku DECIMAL(15,0),
    Proof04NaibuGetudoKinGaku DECIMAL(15,0),
    Proof05NaibuGetudoKinGaku DECIMAL(15,0),
    Proof06NaibuGetudoKinGaku DECIMAL(15,0),
    Proof07NaibuGetudoKinGaku DECIMAL(15,0),
    Proof08NaibuGetudoKinGaku DECIMAL(15,0),
    Proof09NaibuGetudoKinGaku DECIMAL(15,0),
    Proof10NaibuGetudoKinGaku DECIMAL(15,0),
    Proof11NaibuGetudoKinGaku DECIMAL(15,0),
    Proof12NaibuGetudoKinGaku DECIMAL(15,0),
    ProofKimatuZanDaka DECIMAL(15,0)
);

CREATE TABLE td_RenkeiKomonSaki (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    KomonsakiCd VARCHAR(20),
    KomonsakiNml NVARCHAR(100),
    PostCdNms VARCHAR(10),
    Addr1Memo NVARCHAR(100),
    Addr2Memo NVARCHAR(100),
    TelNoNmm VARCHAR(20),
    FaxNoNmm VARCHAR(20),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_RenkeiYakuin (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YakuinRenBan NUMERIC(5,0) NOT NULL,
    YakuinNml NVARCHAR(100),
    YakuinKana NVARCHAR(100),
    SeibetuCd VARCHAR(10),
    BirthYmd DATETIME,
    Nenrei NUMERIC(5,0),
    YakuSyokuNml NVARCHAR(100),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakuinRenBan)
);

CREATE TABLE td_RenkeiZenteiJoken (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    JikkouZeiRitu DECIMAL(5,2),
    KinGakuTaniCd VARCHAR(10),
    CalcKijyunYmd DATETIME,
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_TaishokuKouseki (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YakuinRenBan NUMERIC(5,0) NOT NULL,
    YakushokuCd VARCHAR(10),
    YakuinShuninAge NUMERIC(5,0),
    TaishokuYoteiAge NUMERIC(5,0),
    LastHoshuTsukigaku DECIMAL(15,0),
    LastYakushokuCd VARCHAR(10),
    TaishokuKin DECIMAL(15,0),
    KoroKasanKin DECIMAL(15,0),
    ChoiKinGyomuChu DECIMAL(15,0),
    ChoiKinGyomuGai DECIMAL(15,0),
    PrintKbn NUMERIC(1,0),
    IchinenGaku DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakuinRenBan)
);

CREATE TABLE td_YakuinHoshoHed (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YakuinRenBan NUMERIC(5,0) NOT NULL,
    KeieiFutanWariai DECIMAL(5,2),
    SentakuPrint NUMERIC(1,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakuinRenBan)
);

CREATE TABLE td_YakuinHoshoMeiBkJk (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YakuinRenBan NUMERIC(5,0) NOT NULL,
    HitsuyoHoshoGaku DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakuinRenBan)
);

CREATE TABLE td_YakuinHoshoMeiKani (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YakuinRenBan NUMERIC(5,0) NOT NULL,
    HitsuyoHoshoGaku DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakuinRenBan)
);

CREATE TABLE td_YakushokuSetteiTaiKouseki (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    YakushokuCd VARCHAR(10) NOT NULL,
    YakuSyokuNml NVARCHAR(100),
    KousekiRate DECIMAL(5,2),
    KoroKasanRate DECIMAL(5,2),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, YakushokuCd)
);

CREATE TABLE td_ZaiKyoukaCalcHed (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    ShiyouNensuCd VARCHAR(10),
    ShiyouchiCd VARCHAR(10),
    NenHokenryou DECIMAL(15,0),
    KaiyakuNen NUMERIC(5,0),
    HenreiRituCd VARCHAR(10),
    HokenRuikei DECIMAL(15,0),
    HenreiGaku DECIMAL(15,0),
    SetuzeiGaku DECIMAL(15,0),
    FutanHokenGaku DECIMAL(15,0),
    FutanHokenRitu DECIMAL(7,2),
    HokenRuikeiKai DECIMAL(15,0),
    HenreiGakuKai DECIMAL(15,0),
    SetuzeiGakuKai DECIMAL(15,0),
    FutanHokenGakuKai DECIMAL(15,0),
    FutanHokenRituKai DECIMAL(7,2),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_ZaiKyoukaCalcHenreiGaku (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    RowNo NUMERIC(5,0) NOT NULL,
    ZaiUniqueKmkCd VARCHAR(10),
    KinGaku1 DECIMAL(15,0),
    KinGaku2 DECIMAL(15,0),
    KinGaku3 DECIMAL(15,0),
    KinGaku4 DECIMAL(15,0),
    KinGaku5 DECIMAL(15,0),
    KinGaku6 DECIMAL(15,0),
    KinGaku7 DECIMAL(15,0),
    KinGaku8 DECIMAL(15,0),
    KinGaku9 DECIMAL(15,0),
    KinGaku10 DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, RowNo)
);

CREATE TABLE td_ZaiKyoukaCalcHenreiRitu (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    HenreiRituCd VARCHAR(10) NOT NULL,
    SonkinRitu DECIMAL(5,2),
    Ritu1 DECIMAL(5,2),
    Ritu2 DECIMAL(5,2),
    Ritu3 DECIMAL(5,2),
    Ritu4 DECIMAL(5,2),
    Ritu5 DECIMAL(5,2),
    Ritu6 DECIMAL(5,2),
    Ritu7 DECIMAL(5,2),
    Ritu8 DECIMAL(5,2),
    Ritu9 DECIMAL(5,2),
    Ritu10 DECIMAL(5,2),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, HenreiRituCd)
);

CREATE TABLE td_ZaiKyoukaCalcKaiyaku (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    RowNo NUMERIC(5,0) NOT NULL,
    KmkRefKbnCd VARCHAR(10),
    YouyakuKmkCd VARCHAR(10),
    ZaiUniqueKmkCd VARCHAR(10),
    KinGaku1 DECIMAL(15,0),
    KinGaku2 DECIMAL(15,0),
    KinGaku3 DECIMAL(15,0),
    KinGaku4 DECIMAL(15,0),
    KinGaku5 DECIMAL(15,0),
    KinGaku6 DECIMAL(15,0),
    KinGaku7 DECIMAL(15,0),
    KinGaku8 DECIMAL(15,0),
    KinGaku9 DECIMAL(15,0),
    KinGaku10 DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, RowNo)
);

CREATE TABLE td_ZaiKyoukaCalcRieki (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    RowNo NUMERIC(5,0) NOT NULL,
    KmkRefKbnCd VARCHAR(10),
    YouyakuKmkCd VARCHAR(10),
    ZaiUniqueKmkCd VARCHAR(10),
    KinGaku1 DECIMAL(15,0),
    KinGaku2 DECIMAL(15,0),
    KinGaku3 DECIMAL(15,0),
    KinGaku4 DECIMAL(15,0),
    KinGaku5 DECIMAL(15,0),
    KinGaku6 DECIMAL(15,0),
    KinGaku7 DECIMAL(15,0),
    KinGaku8 DECIMAL(15,0),
    KinGaku9 DECIMAL(15,0),
    KinGaku10 DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, RowNo)
);

CREATE TABLE td_ZaiKyoukaCalcSagaku (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    RowNo NUMERIC(5,0) NOT NULL,
    ZaiUniqueKmkCd VARCHAR(10),
    KinGaku1 DECIMAL(15,0),
    KinGaku2 DECIMAL(15,0),
    KinGaku3 DECIMAL(15,0),
    KinGaku4 DECIMAL(15,0),
    KinGaku5 DECIMAL(15,0),
    KinGaku6 DECIMAL(15,0),
    KinGaku7 DECIMAL(15,0),
    KinGaku8 DECIMAL(15,0),
    KinGaku9 DECIMAL(15,0),
    KinGaku10 DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, RowNo)
);

CREATE TABLE td_ZaiKyoukaCalcSimulation (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    RowNo NUMERIC(5,0) NOT NULL,
    KmkRefKbnCd VARCHAR(10),
    YouyakuKmkCd VARCHAR(10),
    ZaiUniqueKmkCd VARCHAR(10),
    KinGaku1 DECIMAL(15,0),
    KinGaku2 DECIMAL(15,0),
    KinGaku3 DECIMAL(15,0),
    KinGaku4 DECIMAL(15,0),
    KinGaku5 DECIMAL(15,0),
    KinGaku6 DECIMAL(15,0),
    KinGaku7 DECIMAL(15,0),
    KinGaku8 DECIMAL(15,0),
    KinGaku9 DECIMAL(15,0),
    KinGaku10 DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, RowNo)
);

CREATE TABLE td_ZaiKyoukaKani (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    ShiyouNensuCd VARCHAR(10),
    RowNo NUMERIC(5,0) NOT NULL,
    MaxRieki DECIMAL(15,0),
    AveRieki DECIMAL(15,0),
    MinRieki DECIMAL(15,0),
    Shoyo DECIMAL(5,0),
    MaxHokenryo DECIMAL(15,0),
    AveHokenryo DECIMAL(15,0),
    MinHokenryo DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, RowNo)
);

CREATE TABLE td_ZaiKyoukaSenryaku (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    EigyoCashFlow DECIMAL(15,0),
    GenkaSyokyaku DECIMAL(15,0),
    GenkinYokinZoka DECIMAL(15,0),
    GenkinYokinZokaBiko NVARCHAR(200),
    GinkoHensai DECIMAL(15,0),
    Nen VARCHAR(10),
    TosiCashFlow DECIMAL(15,0),
    Total1 DECIMAL(15,0),
    Total2 DECIMAL(15,0),
    Total3 DECIMAL(15,0),
    Total4 DECIMAL(15,0),
    ZeibikiGoRieki DECIMAL(15,0),
    ZeibikiMaeRieki DECIMAL(15,0),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_ZaimuShihyoHed (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    GyoushuCd VARCHAR(10),
    JuugyouinsuCd VARCHAR(10),
    ChuBunruiCd VARCHAR(10),
    JugyoinChuBunruiKbn VARCHAR(2),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd)
);

CREATE TABLE td_ZaimuShihyoMei (
    LicenseNo VARCHAR(20) NOT NULL,
    BunsekiRenban NUMERIC(10,0) NOT NULL,
    RenkeiEditKbnCd VARCHAR(10) NOT NULL,
    ZaimuShihyoKbn VARCHAR(4) NOT NULL,
    ZaimuShihyouNml NVARCHAR(100),
    Keisanchi1Nml NVARCHAR(100),
    Keisanchi2Nml NVARCHAR(100),
    SanshutsuchiNml NVARCHAR(100),
    GyoushubetsuHyoujunchiNml NVARCHAR(100),
    KiSuu_5 NUMERIC(5,0),
    Keisanchi1_5 DECIMAL(18,2),
    Keisanchi2_5 DECIMAL(18,2),
    Sanshutsuchi_5 DECIMAL(18,2),
    GyoushubetsuHyoujunchi_5 DECIMAL(18,2),
    KiSuu_4 NUMERIC(5,0),
    Keisanchi1_4 DECIMAL(18,2),
    Keisanchi2_4 DECIMAL(18,2),
    Sanshutsuchi_4 DECIMAL(18,2),
    GyoushubetsuHyoujunchi_4 DECIMAL(18,2),
    KiSuu_3 NUMERIC(5,0),
    Keisanchi1_3 DECIMAL(18,2),
    Keisanchi2_3 DECIMAL(18,2),
    Sanshutsuchi_3 DECIMAL(18,2),
    GyoushubetsuHyoujunchi_3 DECIMAL(18,2),
    KiSuu_2 NUMERIC(5,0),
    Keisanchi1_2 DECIMAL(18,2),
    Keisanchi2_2 DECIMAL(18,2),
    Sanshutsuchi_2 DECIMAL(18,2),
    GyoushubetsuHyoujunchi_2 DECIMAL(18,2),
    KiSuu_1 NUMERIC(5,0),
    Keisanchi1_1 DECIMAL(18,2),
    Keisanchi2_1 DECIMAL(18,2),
    Sanshutsuchi_1 DECIMAL(18,2),
    GyoushubetsuHyoujunchi_1 DECIMAL(18,2),
    Keisanchi3Nml NVARCHAR(100),
    Keisanchi3_5 DECIMAL(18,2),
    Keisanchi3_4 DECIMAL(18,2),
    Keisanchi3_3 DECIMAL(18,2),
    Keisanchi3_2 DECIMAL(18,2),
    Keisanchi3_1 DECIMAL(18,2),
    PRIMARY KEY (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, ZaimuShihyoKbn)
);

