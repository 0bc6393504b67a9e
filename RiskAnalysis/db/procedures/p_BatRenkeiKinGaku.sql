-- p_BatRenkeiKinGaku: builds the imported amounts of a new analysis (basSystemMain.Make_tdRenkeiKingaku,
-- called in the import transaction after td_RenkeiKingakuProof is saved). Plain SQLite, run by the SQL Server
-- stand-in with the caller's parameters bound by name:
--   @vstrLicenseNo, @vnumBunsekiRenban, @vnumKiSuu (number of the current period),
--   @vdatKaikeiKikanSt, @vdatKaikeiKikanEd (first and last day of the current period).
-- 1. td_RenkeiKingakuMoto (rows "1"): per period, 実績/予算 (JissekiYosanKbnCd 1/2), B/S-P/L and summary account,
--    the sum of the closing amounts (opening balance + twelve months) of the accounts whose 科目分析コード
--    (KmkBunsekiCd) is that summary account code; an account with SeiZanKbnCd "2" (消滅) counts negative.
-- 2. td_RenkeiKingaku (rows "1"): one row for every summary account of the analysis' B/S and P/L layouts
--    (td_BunsekiH.HoujinBsSelKbnCd / HoujinPlSelKbnCd in tm_YouyakuKmk): RenKeiKinBf1..5 the actuals of the
--    five previous periods, RenKeiKinKityu the current period's actual so far, RenKeiKinYosan its budget.
-- 3. RenKeiKinYosanHireiHaibun: the current period pro-rated to the calculation base date of the analysis
--    (td_RenkeiZenteiJoken rows "1"): with n the months from the period start to the base date (1 to 12),
--    P/L = the first n months' amounts x 12 / n, B/S = the balance after n months.
-- 4. The total rows, as the program computes them (frmKomInfo CalcZaimuSumKmk_*).

DELETE FROM td_RenkeiKingakuMoto
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1';

INSERT INTO td_RenkeiKingakuMoto (LicenseNo, BunsekiRenban, RenkeiEditKbnCd, KiSuu, JissekiYosanKbnCd, BsPlKbnCd, YouyakuKmkCd, RenKeiKinGaku)
SELECT @vstrLicenseNo, CAST(@vnumBunsekiRenban AS INTEGER), '1', p.KiSuu,
       CAST(CAST(p.JissekiYosanKbnCd AS INTEGER) AS TEXT), CAST(CAST(p.FenraNorBsPlKbn AS INTEGER) AS TEXT),
       CAST(CAST(p.KmkBunsekiCd AS INTEGER) AS TEXT),
       SUM(CASE WHEN p.SeiZanKbnCd = '2' THEN -1 ELSE 1 END * IFNULL(p.ProofKimatuZanDaka, 0))
  FROM td_RenkeiKingakuProof p
 WHERE p.LicenseNo = @vstrLicenseNo AND p.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER)
   AND CAST(p.KmkBunsekiCd AS INTEGER) > 0
 GROUP BY p.KiSuu, CAST(p.JissekiYosanKbnCd AS INTEGER), CAST(p.FenraNorBsPlKbn AS INTEGER), CAST(p.KmkBunsekiCd AS INTEGER);

DELETE FROM td_RenkeiKingaku
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1';

INSERT INTO td_RenkeiKingaku (LicenseNo, BunsekiRenban, YouyakuKmkCd, RenkeiEditKbnCd, BsPlKbnCd,
            RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun)
SELECT h.LicenseNo, h.BunsekiRenban, y.YouyakuKmkCd, '1', y.BsPlKbnCd,
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '1' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) - 5 THEN m.RenKeiKinGaku END), 0),
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '1' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) - 4 THEN m.RenKeiKinGaku END), 0),
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '1' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) - 3 THEN m.RenKeiKinGaku END), 0),
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '1' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) - 2 THEN m.RenKeiKinGaku END), 0),
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '1' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) - 1 THEN m.RenKeiKinGaku END), 0),
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '1' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) THEN m.RenKeiKinGaku END), 0),
       IFNULL(SUM(CASE WHEN m.JissekiYosanKbnCd = '2' AND m.KiSuu = CAST(@vnumKiSuu AS INTEGER) THEN m.RenKeiKinGaku END), 0),
       0
  FROM td_BunsekiH h
 INNER JOIN tm_YouyakuKmk y
    ON (y.BsPlKbnCd = '1' AND y.HoujinSelKbnCd = h.HoujinBsSelKbnCd)
    OR (y.BsPlKbnCd = '2' AND y.HoujinSelKbnCd = h.HoujinPlSelKbnCd)
  LEFT JOIN td_RenkeiKingakuMoto m
    ON m.LicenseNo = h.LicenseNo AND m.BunsekiRenban = h.BunsekiRenban AND m.RenkeiEditKbnCd = '1'
   AND m.BsPlKbnCd = y.BsPlKbnCd AND m.YouyakuKmkCd = y.YouyakuKmkCd
 WHERE h.LicenseNo = @vstrLicenseNo AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER)
 GROUP BY h.LicenseNo, h.BunsekiRenban, y.BsPlKbnCd, y.YouyakuKmkCd;

WITH prm (k, n) AS (
  SELECT CAST(@vnumKiSuu AS INTEGER),
         IFNULL(MAX(1, MIN(12, (CAST(strftime('%Y', z.d) AS INTEGER) * 12 + CAST(strftime('%m', z.d) AS INTEGER))
                              - (CAST(strftime('%Y', ms_datetime(@vdatKaikeiKikanSt)) AS INTEGER) * 12 + CAST(strftime('%m', ms_datetime(@vdatKaikeiKikanSt)) AS INTEGER)) + 1)), 12)
    FROM (SELECT MAX(CalcKijyunYmd) AS d FROM td_RenkeiZenteiJoken WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1') z)
UPDATE td_RenkeiKingaku
   SET RenKeiKinYosanHireiHaibun =
       (SELECT CASE WHEN td_RenkeiKingaku.BsPlKbnCd = '1'
                    THEN IFNULL(SUM(CASE WHEN p.SeiZanKbnCd = '2' THEN -1 ELSE 1 END * (IFNULL(p.ProofKiSyuZandaka, 0) + CASE WHEN prm.n >= 1 THEN IFNULL(p.Proof01NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 2 THEN IFNULL(p.Proof02NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 3 THEN IFNULL(p.Proof03NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 4 THEN IFNULL(p.Proof04NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 5 THEN IFNULL(p.Proof05NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 6 THEN IFNULL(p.Proof06NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 7 THEN IFNULL(p.Proof07NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 8 THEN IFNULL(p.Proof08NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 9 THEN IFNULL(p.Proof09NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 10 THEN IFNULL(p.Proof10NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 11 THEN IFNULL(p.Proof11NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 12 THEN IFNULL(p.Proof12NaibuGetudoKinGaku, 0) ELSE 0 END)), 0)
                    ELSE CAST(IFNULL(SUM(CASE WHEN p.SeiZanKbnCd = '2' THEN -1 ELSE 1 END * (CASE WHEN prm.n >= 1 THEN IFNULL(p.Proof01NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 2 THEN IFNULL(p.Proof02NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 3 THEN IFNULL(p.Proof03NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 4 THEN IFNULL(p.Proof04NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 5 THEN IFNULL(p.Proof05NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 6 THEN IFNULL(p.Proof06NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 7 THEN IFNULL(p.Proof07NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 8 THEN IFNULL(p.Proof08NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 9 THEN IFNULL(p.Proof09NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 10 THEN IFNULL(p.Proof10NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 11 THEN IFNULL(p.Proof11NaibuGetudoKinGaku, 0) ELSE 0 END
                      + CASE WHEN prm.n >= 12 THEN IFNULL(p.Proof12NaibuGetudoKinGaku, 0) ELSE 0 END)), 0) * 12 / MAX(prm.n) AS INTEGER)
               END
          FROM prm
          LEFT JOIN td_RenkeiKingakuProof p
            ON p.LicenseNo = td_RenkeiKingaku.LicenseNo AND p.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND p.KiSuu = prm.k AND CAST(p.JissekiYosanKbnCd AS INTEGER) = 1
           AND CAST(p.FenraNorBsPlKbn AS INTEGER) = CAST(td_RenkeiKingaku.BsPlKbnCd AS INTEGER)
           AND CAST(p.KmkBunsekiCd AS INTEGER) = CAST(td_RenkeiKingaku.YouyakuKmkCd AS INTEGER))
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND EXISTS (SELECT 1 FROM td_RenkeiKingakuProof x, prm
                WHERE x.LicenseNo = @vstrLicenseNo AND x.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND x.KiSuu = prm.k);

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('7', '1', 1), ('7', '2', 1), ('7', '3', 1), ('7', '4', 1), ('7', '5', 1), ('7', '6', 1), ('11', '8', 1), ('11', '9', 1), ('11', '10', 1), ('18', '14', 1), ('18', '15', 1), ('18', '16', 1), ('18', '17', 1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '1' AND YouyakuKmkCd IN ('7', '11', '18')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinBsSelKbnCd IN ('1', '2'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('13', '7', 1), ('13', '11', 1), ('13', '12', 1), ('21', '18', 1), ('21', '19', 1), ('21', '20', 1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '1' AND YouyakuKmkCd IN ('13', '21')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinBsSelKbnCd IN ('1', '2'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('23', '13', 1), ('23', '21', -1), ('23', '22', -1), ('23', '24', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '1' AND YouyakuKmkCd IN ('23')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinBsSelKbnCd IN ('1', '2'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('25', '21', 1), ('25', '22', 1), ('25', '23', 1), ('25', '24', 1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '1' AND YouyakuKmkCd IN ('25')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinBsSelKbnCd IN ('1', '2'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('9', '2', 1), ('9', '3', 1), ('9', '4', 1), ('9', '5', 1), ('9', '6', 1), ('9', '7', 1), ('9', '8', -1), ('14', '11', 1), ('14', '12', 1), ('14', '13', 1), ('19', '17', 1), ('19', '18', 1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('9', '14', '19')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd IN ('3', '4', '5', '7', '8'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('10', '1', 1), ('10', '9', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('10')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd IN ('3', '4', '5', '7', '8'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('15', '10', 1), ('15', '14', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('15')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd IN ('3', '4', '5', '7', '8'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('20', '15', 1), ('20', '16', 1), ('20', '19', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('20')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd IN ('3', '4', '5', '7', '8'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('23', '20', 1), ('23', '21', 1), ('23', '22', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('23')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd IN ('3', '4', '5', '7', '8'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('25', '23', 1), ('25', '24', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('25')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd IN ('3', '4', '5', '7', '8'));

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('5', '1', 1), ('5', '2', 1), ('5', '3', 1), ('5', '4', 1), ('13', '6', 1), ('13', '7', 1), ('13', '8', 1), ('13', '9', 1), ('13', '10', 1), ('13', '11', 1), ('13', '12', 1), ('18', '16', 1), ('18', '17', 1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('5', '13', '18')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd = '6');

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('14', '5', 1), ('14', '13', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('14')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd = '6');

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('19', '14', 1), ('19', '15', 1), ('19', '18', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('19')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd = '6');

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('22', '19', 1), ('22', '20', 1), ('22', '21', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('22')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd = '6');

UPDATE td_RenkeiKingaku
   SET (RenKeiKinBf5, RenKeiKinBf4, RenKeiKinBf3, RenKeiKinBf2, RenKeiKinBf1, RenKeiKinKityu, RenKeiKinYosan, RenKeiKinYosanHireiHaibun) =
       (SELECT IFNULL(SUM(f.column3 * c.RenKeiKinBf5), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf4), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf3), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf2), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinBf1), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinKityu), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosan), 0),
       IFNULL(SUM(f.column3 * c.RenKeiKinYosanHireiHaibun), 0)
          FROM td_RenkeiKingaku c
         INNER JOIN (VALUES ('24', '22', 1), ('24', '23', -1)) AS f ON f.column2 = c.YouyakuKmkCd
         WHERE c.LicenseNo = td_RenkeiKingaku.LicenseNo AND c.BunsekiRenban = td_RenkeiKingaku.BunsekiRenban
           AND c.RenkeiEditKbnCd = td_RenkeiKingaku.RenkeiEditKbnCd AND c.BsPlKbnCd = td_RenkeiKingaku.BsPlKbnCd
           AND f.column1 = td_RenkeiKingaku.YouyakuKmkCd)
 WHERE LicenseNo = @vstrLicenseNo AND BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND RenkeiEditKbnCd = '1'
   AND BsPlKbnCd = '2' AND YouyakuKmkCd IN ('24')
   AND EXISTS (SELECT 1 FROM td_BunsekiH h WHERE h.LicenseNo = @vstrLicenseNo
                  AND h.BunsekiRenban = CAST(@vnumBunsekiRenban AS INTEGER) AND h.HoujinPlSelKbnCd = '6');

