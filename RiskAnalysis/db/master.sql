-- RiskAnalysis master rows (tm_*), plain SQLite, run once after schema.sql when the database is created.
-- Codes follow the constants the program compares against (ConstDef.vb, CalcKmkKingaku.vb, frmKomInfo.GridEnumsMouse.vb,
-- frmJigHoshou03.vb, basOmakaseReport.vb ...). tm_Kihon and tm_Jimusho are filled by the first-run setup, the
-- td_* tables by the program.
-- The industry standard values (tm_ZaimuShihyo, tm_ZaimuShihyoChuBunrui), the surrender-return rates
-- (tm_HenreiRitu), the officer defaults (tm_YakushokuSettei, tm_DefaultValue, tm_ZaininNensu) and the
-- premium guide (tm_ShoyoInitValue) are simple plausible figures made up for this stand-in database,
-- not published statistics or any insurer's tables.

-- 金額単位 (ConstDef.KinGakuTaniKbn; divisors in Common.ChgTaniKingaku)
INSERT INTO tm_KinGakuTaniKbn (ObjCd, ObjNml, ObjNmsl) VALUES
 ('1', '円', '円'), ('2', '千円', '千円'), ('3', '万円', '万円'),
 ('4', '百万円', '百万円'), ('5', '千万円', '千万円'), ('6', '億円', '億円');

-- 前提条件 (the default every new analysis copies; frmSettings02 edits it, the unit is fixed to "2")
INSERT INTO tm_ZenteiJoken (JikkouZeiRitu, KinGakuTaniCd) VALUES (30.00, '2');

-- 性別 (ConstDef.SeiBetuKbn)
INSERT INTO tm_SeiBetuKbn (ObjCd, ObjNml, ObjNmsl) VALUES ('1', '男性', '男'), ('2', '女性', '女');

-- 単位会 (税理士会)
INSERT INTO tm_TaniKai (ObjCd, ObjNmm) VALUES
 ('1', '東京税理士会'), ('2', '東京地方税理士会'), ('3', '千葉県税理士会'), ('4', '関東信越税理士会'),
 ('5', '近畿税理士会'), ('6', '北海道税理士会'), ('7', '東北税理士会'), ('8', '名古屋税理士会'),
 ('9', '東海税理士会'), ('10', '北陸税理士会'), ('11', '中国税理士会'), ('12', '四国税理士会'),
 ('13', '九州北部税理士会'), ('14', '南九州税理士会'), ('15', '沖縄税理士会');

-- 業種 (大分類); code "1" is the default a new analysis gets (basSystemMain.Save_tdRenkeiData)
INSERT INTO tm_Gyoushu (ObjCd, ObjNml) VALUES
 ('1', '建設業'), ('2', '製造業'), ('3', '情報通信業'), ('4', '運輸業'), ('5', '卸売業'),
 ('6', '小売業'), ('7', '不動産業'), ('8', '宿泊・飲食サービス業'), ('9', '医療・福祉'), ('10', 'サービス業');

-- 業種 (中分類), per 大分類
INSERT INTO tm_ChuBunrui (GyoushuCd, ObjCd, ObjNml) VALUES
 ('1', '101', '総合工事業'), ('1', '102', '職別工事業'), ('1', '103', '設備工事業'),
 ('2', '201', '食料品製造業'), ('2', '202', '金属製品製造業'), ('2', '203', '機械器具製造業'),
 ('3', '301', '情報サービス業'), ('3', '302', '映像・音声・文字情報制作業'),
 ('4', '401', '道路貨物運送業'), ('4', '402', '倉庫業'),
 ('5', '501', '飲食料品卸売業'), ('5', '502', '機械器具卸売業'),
 ('6', '601', '飲食料品小売業'), ('6', '602', '機械器具小売業'),
 ('7', '701', '不動産取引業'), ('7', '702', '不動産賃貸業・管理業'),
 ('8', '801', '宿泊業'), ('8', '802', '飲食店'),
 ('9', '901', '医療業'), ('9', '902', '社会保険・社会福祉・介護事業'),
 ('10', '1001', '専門サービス業'), ('10', '1002', '生活関連サービス業');

-- 従業員数 (ConstDef.Juugyouinsu: "1".."4" pick the Kibo1..4 standard values, "5" the overall one)
INSERT INTO tm_Juugyouinsu (ObjCd, ObjNml) VALUES
 ('1', '5人以下'), ('2', '6～20人'), ('3', '21～50人'), ('4', '51人以上'), ('5', '不明');

-- 財務指標区分: the twelve indicators of the analysis screen (frmZaiBunseki.IndicatorValues.vb, basOmakaseReport.vb)
INSERT INTO tm_ZaimuShihyoKbn (ObjCd, ObjNmsl, ObjNml, ObjNmm, ObjGrpNm) VALUES
 ('1', '純資産', '自己資本額', '自己資本額（百万円）', '１．資本の充実度　'),
 ('2', '自己資本÷総資本×100', '自己資本比率', '自己資本比率（％）', '２．財務の安全性　'),
 ('3', '負債÷自己資本×100', 'デット・エクイティ・レシオ', 'ＤＥＲ（％）', '２．財務の安全性　'),
 ('4', '流動資産÷流動負債×100', '流動比率', '流動比率（％）', '２．財務の安全性　'),
 ('5', '固定資産÷（自己資本＋固定負債）×100', '固定長期適合率', '固定長期適合率（％）', '２．財務の安全性　'),
 ('6', '経常利益÷売上高×100', '売上高経常利益率', '売上高経常利益率（％）', '３．収益性　'),
 ('7', '当期純利益÷自己資本×100', '株主資本当期純利益率（ＲＯＥ）', 'ＲＯＥ（％）', '３．収益性　'),
 ('8', '経常利益÷総資本×100', '総資本経常利益率', '総資本経常利益率（％）', '３．収益性　'),
 ('9', '当期純利益÷売上高×100', '売上高純利益率', '売上高純利益率（％）', '３．収益性　'),
 ('10', '有利子負債÷（営業利益＋減価償却費）', '何年で返せる？', '債務償還年数（年）', '４．返済能力と税負担　'),
 ('11', '税引後当期純利益＋減価償却費', 'キャッシュ・フロー', 'キャッシュ・フロー（百万円）', '４．返済能力と税負担　'),
 ('12', '（営業利益＋受取利息）÷支払利息', 'インタレスト・カバレッジ・レシオ', 'ＩＣＲ（倍）', '４．返済能力と税負担　');

-- 財務指標 (業種別標準値). ZaimuShihyoKbn is the master code that ChgZaimuShihyoKbn maps the twelve
-- screen indicators to (19, 11, 15, 9, 10, 6, 3, 1, 14, 16, 17, 18). One base figure per size class and
-- per indicator, scaled a little per industry; the same figures for every year from 2015 to 2030.
INSERT INTO tm_ZaimuShihyo (ZaimuShihyoKbn, Nendo, GyoushuCd, GyoushubetsuHyoujunchiKei,
            GyoushubetsuHyoujunchiKibo1, GyoushubetsuHyoujunchiKibo2, GyoushubetsuHyoujunchiKibo3, GyoushubetsuHyoujunchiKibo4)
SELECT k.column1, y.column1, g.column1,
       ROUND(k.column2 * g.column2, 2), ROUND(k.column3 * g.column2, 2), ROUND(k.column4 * g.column2, 2),
       ROUND(k.column5 * g.column2, 2), ROUND(k.column6 * g.column2, 2)
  FROM (VALUES ('19', 80, 10, 40, 120, 400),        -- 自己資本額 (百万円)
               ('11', 30, 22, 28, 32, 36),          -- 自己資本比率 (%)
               ('15', 140, 180, 150, 130, 110),     -- デット・エクイティ・レシオ (%)
               ('9', 145, 130, 140, 150, 160),      -- 流動比率 (%)
               ('10', 78, 85, 80, 75, 70),          -- 固定長期適合率 (%)
               ('6', 2.8, 2.0, 2.5, 3.0, 3.5),      -- 売上高経常利益率 (%)
               ('3', 6.5, 5.0, 6.0, 7.0, 8.0),      -- ROE (%)
               ('1', 3.2, 2.5, 3.0, 3.5, 4.0),      -- 総資本経常利益率 (%)
               ('14', 1.6, 1.2, 1.5, 1.8, 2.1),     -- 売上高純利益率 (%)
               ('16', 6.5, 8, 7, 6, 5),             -- 債務償還年数 (年)
               ('17', 30, 5, 15, 40, 120),          -- キャッシュ・フロー (百万円)
               ('18', 6, 3, 5, 7, 9)) AS k          -- インタレスト・カバレッジ・レシオ (倍)
 CROSS JOIN (VALUES ('1', 1.00), ('2', 1.05), ('3', 1.10), ('4', 0.95), ('5', 0.90),
                    ('6', 0.85), ('7', 1.15), ('8', 0.80), ('9', 1.00), ('10', 1.05)) AS g
 CROSS JOIN (VALUES ('2015'), ('2016'), ('2017'), ('2018'), ('2019'), ('2020'), ('2021'), ('2022'),
                    ('2023'), ('2024'), ('2025'), ('2026'), ('2027'), ('2028'), ('2029'), ('2030')) AS y;

-- 財務指標 (中分類別標準値): the overall figure of the industry, scaled a little per sub-category
INSERT INTO tm_ZaimuShihyoChuBunrui (ZaimuShihyoKbn, Nendo, GyoushuCd, ChuBunruiCd, GyoushubetsuHyoujunchi)
SELECT z.ZaimuShihyoKbn, z.Nendo, z.GyoushuCd, c.ObjCd,
       ROUND(z.GyoushubetsuHyoujunchiKei * (0.95 + 0.05 * (CAST(c.ObjCd AS INTEGER) % 3)), 2)
  FROM tm_ZaimuShihyo z
 INNER JOIN tm_ChuBunrui c ON c.GyoushuCd = z.GyoushuCd;

-- 法人選択区分 (ConstDef.HoujinSelKbn): 1-2 B/S layouts, 3-8 P/L layouts
INSERT INTO tm_HoujinSelKbn (ObjCd, ObjNml) VALUES
 ('1', 'B/S（法人）'), ('2', 'B/S（個人）'), ('3', 'P/L（法人）'), ('4', 'P/L（工事）'),
 ('5', 'P/L（医療）税務会計準則'), ('6', 'P/L（医療）病院会計準則'), ('7', 'P/L（個人）'), ('8', 'P/L（医療・個人）');

-- 法人決定: which B/S and P/L layout a client gets from its 法人区分 (ConstDef.HoujinKbn) and 公益法人区分
-- (ConstDef.KouekiHoujinKbn; ExternalDataLink sets it to "99" unless 法人区分 is "1")
INSERT INTO tm_HoujinKettei (BsPlKbnCd, HoujinKbnCd, KouekiHoujinKbnCd, HoujinSelKbnCd) VALUES
 ('1', '1', '0', '1'), ('1', '1', '1', '1'), ('1', '1', '2', '1'), ('1', '1', '3', '1'),
 ('1', '1', '4', '1'), ('1', '1', '5', '1'), ('1', '1', '8', '1'),
 ('1', '2', '99', '1'), ('1', '3', '99', '1'), ('1', '4', '99', '1'), ('1', '5', '99', '2'),
 ('1', '6', '99', '2'), ('1', '7', '99', '2'), ('1', '8', '99', '1'), ('1', '9', '99', '2'),
 ('2', '1', '0', '3'), ('2', '1', '1', '3'), ('2', '1', '2', '3'), ('2', '1', '3', '3'),
 ('2', '1', '4', '3'), ('2', '1', '5', '3'), ('2', '1', '8', '6'),
 ('2', '2', '99', '5'), ('2', '3', '99', '4'), ('2', '4', '99', '4'), ('2', '5', '99', '7'),
 ('2', '6', '99', '8'), ('2', '7', '99', '7'), ('2', '8', '99', '3'), ('2', '9', '99', '7');

-- 要約科目 (summary accounts) per layout. BsPlKbnCd "1" B/S, "2" P/L. YouyakuKasanKmkKbnCd "2" marks the
-- total rows the program computes (frmKomInfo.FinanceTotals/FinanceTotalsToolTips CalcZaimuSumKmk_*), "1" the others.
-- B/S, the same 25 rows for both B/S layouts (frmKomInfo.GridEnumsMouse GridRowZmBS, frmJigHoshou03 GridRowSisan/Fusai)
INSERT INTO tm_YouyakuKmk (HoujinSelKbnCd, BsPlKbnCd, YouyakuKmkCd, ObjNml, YouyakuKasanKmkKbnCd)
SELECT s.column1, '1', b.column1, CASE WHEN s.column1 = '2' AND b.column3 IS NOT NULL THEN b.column3 ELSE b.column2 END, b.column4
  FROM (VALUES ('1'), ('2')) AS s
 CROSS JOIN (VALUES ('1', '流動性預金', NULL, '1'), ('2', '固定性預金', NULL, '1'), ('3', '受取手形', NULL, '1'),
                    ('4', '売掛金', NULL, '1'), ('5', '棚卸資産', NULL, '1'), ('6', 'その他流動資産', NULL, '1'),
                    ('7', '流動資産計', NULL, '2'), ('8', '有形固定資産', NULL, '1'), ('9', '無形固定資産', NULL, '1'),
                    ('10', '投資等', NULL, '1'), ('11', '固定資産計', NULL, '2'), ('12', '繰延資産', NULL, '1'),
                    ('13', '資産合計', NULL, '2'), ('14', '支払手形', NULL, '1'), ('15', '買掛金', NULL, '1'),
                    ('16', '借入金', NULL, '1'), ('17', 'その他流動負債', NULL, '1'), ('18', '流動負債計', NULL, '2'),
                    ('19', '固定負債', NULL, '1'), ('20', '引当金', NULL, '1'), ('21', '負債計', NULL, '2'),
                    ('22', '資本金', '元入金', '1'), ('23', 'その他株主資本', '事業主勘定', '1'),
                    ('24', '評価・換算差額等', NULL, '1'), ('25', '負債・純資産合計', NULL, '2')) AS b;

-- P/L for layouts 3, 4, 5 (25 rows) and 7, 8 (rows 1-23; row 23 is the net profit there),
-- frmKomInfo.GridEnumsMouse GridRowZmPLHjn; basOmakaseReport reads 1, 10, 14, 15, 16, 17, 20, 23/25 from it
INSERT INTO tm_YouyakuKmk (HoujinSelKbnCd, BsPlKbnCd, YouyakuKmkCd, ObjNml, YouyakuKasanKmkKbnCd)
SELECT s.column1, '2', p.column1,
       CASE WHEN s.column1 = '4' AND p.column3 IS NOT NULL THEN p.column3
            WHEN s.column1 IN ('7', '8') AND p.column1 = '23' THEN '当期純利益'
            ELSE p.column2 END,
       p.column4
  FROM (VALUES ('3'), ('4'), ('5'), ('7'), ('8')) AS s
 CROSS JOIN (VALUES ('1', '純売上高', '完成工事高', '1'), ('2', '期首棚卸高', NULL, '1'), ('3', '商品仕入高', NULL, '1'),
                    ('4', '材料仕入高', NULL, '1'), ('5', '労務費', NULL, '1'), ('6', '外注費', NULL, '1'),
                    ('7', '製造経費', NULL, '1'), ('8', '期末棚卸高', NULL, '1'), ('9', '売上原価', '完成工事原価', '2'),
                    ('10', '売上総利益', '完成工事総利益', '2'), ('11', '販売費', NULL, '1'), ('12', '人件費', NULL, '1'),
                    ('13', '一般管理費', NULL, '1'), ('14', '販売費及び一般管理費計', NULL, '2'), ('15', '営業利益', NULL, '2'),
                    ('16', '営業外収益', NULL, '1'), ('17', '支払利息・割引料', NULL, '1'), ('18', 'その他営業外費用', NULL, '1'),
                    ('19', '営業外費用計', NULL, '2'), ('20', '経常利益', NULL, '2'), ('21', '特別利益', NULL, '1'),
                    ('22', '特別損失', NULL, '1'), ('23', '税引前当期純利益', NULL, '2'), ('24', '法人税等', NULL, '1'),
                    ('25', '当期純利益', NULL, '2')) AS p
 WHERE s.column1 IN ('3', '4', '5') OR CAST(p.column1 AS INTEGER) <= 23;

-- P/L for layout 6 (病院会計準則, 24 rows), frmKomInfo.GridEnumsMouse GridRowZmPLIryo2
INSERT INTO tm_YouyakuKmk (HoujinSelKbnCd, BsPlKbnCd, YouyakuKmkCd, ObjNml, YouyakuKasanKmkKbnCd) VALUES
 ('6', '2', '1', '入院診療収益', '1'), ('6', '2', '2', '室料差額収益', '1'), ('6', '2', '3', '外来診療収益', '1'),
 ('6', '2', '4', 'その他の医業収益', '1'), ('6', '2', '5', '医業収益計', '2'), ('6', '2', '6', '材料費', '1'),
 ('6', '2', '7', '給与費', '1'), ('6', '2', '8', '委託費', '1'), ('6', '2', '9', '設備関係費', '1'),
 ('6', '2', '10', '研究研修費', '1'), ('6', '2', '11', '経費', '1'), ('6', '2', '12', 'その他の医業費用', '1'),
 ('6', '2', '13', '医業費用計', '2'), ('6', '2', '14', '医業利益', '2'), ('6', '2', '15', '医業外収益', '1'),
 ('6', '2', '16', '支払利息・割引料', '1'), ('6', '2', '17', 'その他の医業外費用', '1'), ('6', '2', '18', '医業外費用計', '2'),
 ('6', '2', '19', '経常利益', '2'), ('6', '2', '20', '臨時収益', '1'), ('6', '2', '21', '臨時費用', '1'),
 ('6', '2', '22', '税引前当期純利益', '2'), ('6', '2', '23', '法人税等', '1'), ('6', '2', '24', '当期純利益', '2');

-- 使用年数 (ConstDef.SiyouNensu; CalcKmkKingaku reads the code as the number of years, 1 to 5)
INSERT INTO tm_SiyouNensu (ObjCd, ObjNml, ObjNmsl) VALUES
 ('1', '直近1年', '1年'), ('2', '直近2年', '2年'), ('3', '直近3年', '3年'), ('4', '直近4年', '4年'), ('5', '直近5年', '5年');

-- 使用値 (ConstDef.Siyouti; CalcKmkKingaku: 1 maximum, 2 average, 3 minimum, 4 the figure of the last year used;
-- names as the report constants in frmTeianReport/basOmakaseReport)
INSERT INTO tm_Siyouti (ObjCd, ObjNml, ObjNmsl) VALUES
 ('1', '最高値', '最高値'), ('2', '平均値', '平均値'), ('3', '最小値', '最小値'), ('4', '数値', '数値');

-- 役職設定 (功績倍率, 功労加算率 %); basOmakaseReport takes the second row (code "2") as the representative
INSERT INTO tm_YakushokuSettei (YakushokuCd, YakuSyokuNml, KousekiRate, KoroKasanRate) VALUES
 ('1', '会長', 3.00, 30), ('2', '社長', 3.00, 30), ('3', '副社長', 2.50, 30), ('4', '専務取締役', 2.40, 30),
 ('5', '常務取締役', 2.20, 30), ('6', '取締役', 1.80, 30), ('7', '監査役', 1.60, 30), ('8', '相談役', 1.50, 30);

-- デフォルト値 (おまかせ提案書: 最終報酬月額 in yen, 功績倍率)
INSERT INTO tm_DefaultValue (LastHoshuTsukigaku, KousekiRate) VALUES (1000000, 3.00);

-- 在任年数 by age (おまかせ提案書): taken as appointed at 35 and retiring at 64 or later, at least one year
INSERT INTO tm_ZaininNensu (Age, ZaininNensu)
SELECT a.n, MAX(1, MAX(64, a.n) - 35)
  FROM (SELECT d1.column1 * 100 + d2.column1 * 10 + d3.column1 AS n
          FROM (VALUES (0), (1)) AS d1
         CROSS JOIN (VALUES (0), (1), (2), (3), (4), (5), (6), (7), (8), (9)) AS d2
         CROSS JOIN (VALUES (0), (1), (2), (3), (4), (5), (6), (7), (8), (9)) AS d3) AS a
 WHERE a.n <= 120;

-- 賞与 initial value of the premium guide (% of profit, frmZaiKyouka01)
INSERT INTO tm_ShoyoInitValue (Shoyo) VALUES (15);

-- 返戻率タイプ (ConstDef.HenreiRituKbn) and 返戻率 per type: 損金算入割合 % and surrender-return % for years 1-10
INSERT INTO tm_HenreiType (ObjCd, ObjNml) VALUES ('1', 'Type1'), ('2', 'Type2'), ('3', 'Type3'), ('4', 'Type4');
INSERT INTO tm_HenreiRitu (HenreiRituCd, SonkinRitu, Ritu1, Ritu2, Ritu3, Ritu4, Ritu5, Ritu6, Ritu7, Ritu8, Ritu9, Ritu10) VALUES
 ('1', 100, 0, 20, 35, 45, 50, 50, 48, 45, 40, 35),
 ('2', 50, 30, 50, 62, 72, 80, 85, 88, 90, 90, 90),
 ('3', 40, 40, 60, 70, 78, 84, 88, 90, 92, 92, 92),
 ('4', 25, 50, 70, 80, 86, 90, 93, 95, 96, 97, 97);

-- 財務強化計算固有科目 (items of the insurance simulation that are not summary accounts; "999" = 科目なし)
INSERT INTO tm_ZaiKyoukaCalcUniqueKmk (ObjCd, ObjNml) VALUES
 ('1', '支払保険料'), ('2', '解約返戻損益'), ('3', '解約返戻金'), ('4', '収益減殺'), ('5', '税額'),
 ('6', '当期利益差額'), ('7', '税額差額'), ('999', '');

-- 税務機能: the functions whose results depend on the tax rate (basKomInfo flags only these when only the
-- rate changes); FunctionIDs as the forms spell them
INSERT INTO tm_ZeiUseFunction (FunctionID) VALUES
 ('KabuHyouka'), ('JigHoshou01'), ('JigHoshou03'), ('JigHoshou04'), ('ZaiKyouka02');
