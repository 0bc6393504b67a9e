/* Stand-in for MASDataExchange.dll, the export interface of the NX-Pro and NAVI accounting
 * systems (a host we lack), for Mono on Linux. CallExgExpDLL3 plays that system: it checks the
 * staff login against the books in ServerPath (the NX/NAVI folder set in frmSettings04, e.g.
 * stubs/Win32/books) and writes the export file TrgFileName that ExternalDataLink then reads,
 * as Shift-JIS CSV:
 *   DataClass 1   client list: 2 header rows, then one row per company and fiscal year
 *                 (KaisyaCd,KessanStartDate,DataNml,DataNmm,RensouSymbolNm,DriveInfoNo,
 *                 PassWordSetteiKbn,KessanYmdSt,KessanYmdEd,KoyomiKbn,OffLineInpUseKbn)
 *   DataClass 91  the company of CorpCode and StartDate: one row of its 21 fields
 *   DataClass 21/22/23  accounts of one fiscal year (21 and 23: StartDate; 22: KanendoKbn years
 *                 before): 2 header rows, then Kino (that year's period number),KamokuCd,KamokuNm,
 *                 SeiZanKbn,BsPlKbn,KamokuBunsekiCd,KisyuZandaka, the 12 monthly amounts and
 *                 YosanKbn (1 actual figures for 21/22, 2 the estimate of the year for 23)
 * The books (UTF-8 text): tanto.csv (TantoCode,PassWord), kaisya.csv (one row per company and
 * fiscal year), <KaisyaCd>_<StartDate>.csv (actual accounts of that year) and
 * <KaisyaCd>_<StartDate>_yosan.csv (its estimate). KamokuBunsekiCd is the summary account code
 * (tm_YouyakuKmk) the account adds to; SeiZanKbn 2 marks an account that counts negative there
 * (e.g. accumulated depreciation). Both records, TParamRec and TParamRecNAVI, begin with the
 * fields below; no later field is read.
 * Return codes as the callers check them: 0 done, -23 unknown staff, -24 wrong password,
 * -13 no such company, -503 company password needed or wrong, -304 no data, -105 bad request,
 * -2 no books in ServerPath, -309 export file not writable. CallExgImpDLL3 (import) is declared
 * by the program but never called: it answers -104 (master class not supported). */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <iconv.h>
#include "win32path.h"

typedef struct {
    int TantoCode; char *PassWord; int SystemCode; int OptionCode; int CorpCode; int StartDate;
    char *CorpPass; char *TrgFileName; int MasterKbn;
    int DataClass; int PatternNo; char *ServerPath; int TimeOut;
    int TorihikiKbn; int KyotuHojKbn; int StMonth; int EdMonth; int KamokuType; int StKamoku;
    int StKamokuHojo; int BumonType; char *StBumon; int KyotuType; char *StKyotu; int StTekiyo;
    int StDenpyo; int StNMonth; int StKensaku; int EdKamoku; int EdkamokuHojo; char *EdBumon;
    char *EdKyotu; int EdTekiyo; int EdDenpyo; int EdNMonth; int EdKensaku; int KanendoKbn;
    int YosanNendo; int YosanKbn;
} TParamRec;

#define MAXF 24
#define LINE 4096

/* Splits a CSV line (no quoting in the books) into at most MAXF fields; returns the count. */
static int split(char *line, char **f)
{
    int n = 0;
    line[strcspn(line, "\r\n")] = 0;
    f[n++] = line;
    for (char *p = line; *p && n < MAXF; p++)
        if (*p == ',') { *p = 0; f[n++] = p + 1; }
    return n;
}

static FILE *open_book(const char *dir, const char *name)
{
    char raw[LINE], path[LINE];
    snprintf(raw, sizeof raw, "%s/%s", dir, name);
    win32_path(raw, path, sizeof path);
    return fopen(path, "r");
}

/* Writes one UTF-8 line to the export file in Shift-JIS (code page 932), ending in CR LF. */
static void put(FILE *out, const char *utf8)
{
    char buf[LINE * 2], *in = (char *)utf8, *o = buf;
    size_t il = strlen(utf8), ol = sizeof buf - 3;
    iconv_t cd = iconv_open("CP932", "UTF-8");
    iconv(cd, &in, &il, &o, &ol);
    iconv_close(cd);
    *o = 0;
    fprintf(out, "%s\r\n", buf);
}

static void ymd(const char *d, char *out)  /* yyyymmdd -> yyyy/mm/dd */
{
    snprintf(out, 11, "%.4s/%.2s/%.2s", d, d + 4, d + 6);
}

/* Finds the kaisya.csv row of the company and fiscal year; start 0 takes any year. */
static int find_company(const char *dir, int corp, int start, char *line, char **f)
{
    FILE *in = open_book(dir, "kaisya.csv");
    int found = 0;
    if (!in) return 0;
    fgets(line, LINE, in);
    while (!found && fgets(line, LINE, in))
        found = split(line, f) >= 15 && atoi(f[0]) == corp && (start == 0 || atoi(f[8]) == start);
    fclose(in);
    return found;
}

static int export_list(const char *dir, FILE *out)
{
    char line[LINE], row[LINE], *f[MAXF];
    FILE *in = open_book(dir, "kaisya.csv");
    if (!in) return -2;
    put(out, "顧問先一覧");
    put(out, "会社コード,期首年月日,正式名称,簡略名称,連想シンボル,ドライブ情報,パスワード設定区分,決算期首,決算期末,暦区分,オフライン入力利用区分");
    fgets(line, LINE, in);
    while (fgets(line, LINE, in)) {
        if (split(line, f) < 15) continue;
        snprintf(row, sizeof row, "%s,%s,%s,%s,%s,1,%d,%s,%s,0,0",
                 f[0], f[8], f[1], f[2], f[3], *f[14] ? 1 : 0, f[8], f[9]);
        put(out, row);
    }
    fclose(in);
    return 0;
}

static int export_company(char **f, FILE *out)
{
    char row[LINE], st[11], ed[11], se[11];
    ymd(f[8], st); ymd(f[9], ed); ymd(f[11], se);
    snprintf(row, sizeof row, "%s,%s,%s,%s,%s,%s,%s,%s,%s,%d,0,0,0,%s,%s,0,%s,%s,0,0,0",
             f[0], f[1], f[2], f[4], f[5], f[6], f[7], st, ed, atoi(f[8] + 6), se, f[10], f[12], f[13]);
    put(out, row);
    return 0;
}

static int export_accounts(const char *dir, const char *name, const char *kino, int yosan, FILE *out)
{
    char line[LINE], row[LINE], *f[MAXF];
    FILE *in = open_book(dir, name);
    int k, len;
    if (!in) return -304;
    put(out, "会計データ");
    put(out, "期,科目コード,科目名称,正残区分,BSPL区分,科目分析コード,期首残高,1月目,2月目,3月目,4月目,5月目,6月目,7月目,8月目,9月目,10月目,11月目,12月目,実績予算区分");
    fgets(line, LINE, in);
    while (fgets(line, LINE, in)) {
        if (split(line, f) < 18) continue;
        len = snprintf(row, sizeof row, "%s", kino);
        for (k = 0; k < 18; k++) len += snprintf(row + len, sizeof row - len, ",%s", f[k]);
        snprintf(row + len, sizeof row - len, ",%d", yosan);
        put(out, row);
    }
    fclose(in);
    return 0;
}

int CallExgExpDLL3(TParamRec *p)
{
    char dir[LINE], line[LINE], comp[LINE], name[64], path[LINE], *f[MAXF], *cf[MAXF];
    int rc = -23, year = p->StartDate;
    FILE *in, *out;
    win32_path(p->ServerPath, dir, sizeof dir);
    if (!(in = open_book(dir, "tanto.csv"))) return -2;
    fgets(line, LINE, in);
    while (rc == -23 && fgets(line, LINE, in))
        if (split(line, f) >= 2 && atoi(f[0]) == p->TantoCode)
            rc = strcmp(f[1], p->PassWord ? p->PassWord : "") == 0 ? 0 : -24;
    fclose(in);
    if (rc) return rc;

    if (p->DataClass != 1) {
        if (!find_company(dir, p->CorpCode, 0, comp, cf)) return -13;
        if (*cf[14] && (!p->CorpPass || strcmp(cf[14], p->CorpPass) != 0)) return -503;
    }
    switch (p->DataClass) {
    case 1: break;
    case 91: if (!find_company(dir, p->CorpCode, year, comp, cf)) return -13; break;
    case 22: year -= p->KanendoKbn * 10000; /* fall through */
    case 21: case 23:
        /* the year must be in the books, else there is no data and no file */
        if (!find_company(dir, p->CorpCode, year, comp, cf)) return -304;
        snprintf(name, sizeof name, "%d_%d%s.csv", p->CorpCode, year, p->DataClass == 23 ? "_yosan" : "");
        if (!(in = open_book(dir, name))) return -304;
        fclose(in);
        break;
    default: return -105;
    }
    win32_path(p->TrgFileName, path, sizeof path);
    if (!(out = fopen(path, "wb"))) return -309;
    if (p->DataClass == 1) rc = export_list(dir, out);
    else if (p->DataClass == 91) rc = export_company(cf, out);
    else rc = export_accounts(dir, name, cf[10], p->DataClass == 23 ? 2 : 1, out);
    fclose(out);
    return rc;
}

int CallExgImpDLL3(TParamRec *p)
{
    (void)p;
    return -104;
}
