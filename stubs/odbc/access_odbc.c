/* Stand-in for the Microsoft Access ODBC driver (*.mdb): every call goes to the SQLite ODBC driver;
   dbq= becomes Database=, Jet's SELECT TOP n becomes LIMIT n and Now() becomes local date and time. */
#include <ctype.h>
#include <dlfcn.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sql.h>
#include <sqlext.h>

#ifndef SQLITE_ODBC
#define SQLITE_ODBC "libsqlite3odbc.so"
#endif

static void *sym(const char *name)
{
    static void *lib;
    if (!lib) lib = dlopen(SQLITE_ODBC, RTLD_NOW | RTLD_LOCAL);
    return lib ? dlsym(lib, name) : NULL;
}

/* Jet SQL to SQLite: "SELECT [DISTINCT] TOP n ..." gets "LIMIT n" at the end, Now() the local time. */
static char *jet(const SQLCHAR *sql, SQLINTEGER len)
{
    size_t n = len == SQL_NTS ? strlen((const char *)sql) : (size_t)len;
    const char *s = (const char *)sql, *e = s + n, *p;
    char *out = malloc(n * 6 + 32), *o = out, quote = 0, limit[24] = "";
    while (out && s < e) {
        int word = s == (const char *)sql || !(isalnum((unsigned char)s[-1]) || s[-1] == '_');
        if (quote) { if (*s == quote) quote = 0; *o++ = *s++; continue; }
        if (*s == '\'' || *s == '"' || *s == '[') { quote = *s == '[' ? ']' : *s; *o++ = *s++; continue; }
        if (word && !*limit && e - s > 4 && !strncasecmp(s, "top", 3) && isspace((unsigned char)s[3])) {
            char *b = o; while (b > out && isspace((unsigned char)b[-1])) b--;
            for (p = s + 3; p < e && isspace((unsigned char)*p); p++) ;
            size_t d = 0;
            while (p + d < e && isdigit((unsigned char)p[d])) d++;
            if (d && d < sizeof limit && p + d < e && isspace((unsigned char)p[d]) &&
                ((b - out >= 6 && !strncasecmp(b - 6, "select", 6)) || (b - out >= 8 && !strncasecmp(b - 8, "distinct", 8)))) {
                memcpy(limit, p, d);
                for (s = p + d; s < e && isspace((unsigned char)*s); s++) ;
                continue;
            }
        }
        if (word && e - s >= 5 && !strncasecmp(s, "now", 3)) {
            for (p = s + 3; p < e && isspace((unsigned char)*p); p++) ;
            if (p < e && *p == '(') {
                for (p++; p < e && isspace((unsigned char)*p); p++) ;
                if (p < e && *p == ')') { o += sprintf(o, "datetime('now','localtime')"); s = p + 1; continue; }
            }
        }
        *o++ = *s++;
    }
    if (!out) return NULL;
    while (o > out && (isspace((unsigned char)o[-1]) || o[-1] == ';')) o--;
    if (*limit) o += sprintf(o, " LIMIT %s", limit);
    *o = 0;
    return out;
}

static SQLRETURN run(const char *name, SQLHSTMT h, SQLCHAR *sql, SQLINTEGER len)
{
    SQLRETURN (*f)(SQLHSTMT, SQLCHAR *, SQLINTEGER) = (SQLRETURN (*)(SQLHSTMT, SQLCHAR *, SQLINTEGER))sym(name);
    char *s = sql ? jet(sql, len) : NULL;
    SQLRETURN r = !f ? SQL_ERROR : s ? f(h, (SQLCHAR *)s, SQL_NTS) : f(h, sql, len);
    free(s);
    return r;
}
SQLRETURN SQL_API SQLExecDirect(SQLHSTMT h, SQLCHAR *sql, SQLINTEGER len) { return run("SQLExecDirect", h, sql, len); }
SQLRETURN SQL_API SQLPrepare(SQLHSTMT h, SQLCHAR *sql, SQLINTEGER len) { return run("SQLPrepare", h, sql, len); }

/* Access keys to SQLite keys: dbq=folder\file.mdb -> Database=folder/file.mdb; Driver and Pwd dropped.
   NoCreat=1 makes a missing database file an error, as it is for Access, instead of a new empty file. */
SQLRETURN SQL_API SQLDriverConnect(SQLHDBC dbc, SQLHWND wnd, SQLCHAR *in, SQLSMALLINT inlen, SQLCHAR *out,
                                   SQLSMALLINT outmax, SQLSMALLINT *outlen, SQLUSMALLINT completion)
{
    SQLRETURN (*f)(SQLHDBC, SQLHWND, SQLCHAR *, SQLSMALLINT, SQLCHAR *, SQLSMALLINT, SQLSMALLINT *, SQLUSMALLINT) =
        (SQLRETURN (*)(SQLHDBC, SQLHWND, SQLCHAR *, SQLSMALLINT, SQLCHAR *, SQLSMALLINT, SQLSMALLINT *, SQLUSMALLINT))sym("SQLDriverConnect");
    size_t n = !in ? 0 : inlen == SQL_NTS ? strlen((const char *)in) : (size_t)inlen;
    const char *s = (const char *)in, *e = s + n;
    char *cs = malloc(2 * n + 32), *o = cs;
    if (!f || !cs) { free(cs); return SQL_ERROR; }
    while (s < e) {
        const char *k = s, *eq = memchr(s, '=', e - s), *v, *ve;
        if (!eq) break;
        v = eq + 1;
        ve = v < e && *v == '{' && memchr(v, '}', e - v) ? (const char *)memchr(v, '}', e - v) + 1 : v;
        ve = memchr(ve, ';', e - ve) ? memchr(ve, ';', e - ve) : e;
        while (k < eq && isspace((unsigned char)*k)) k++;
        size_t kl = eq - k;
        while (kl && isspace((unsigned char)k[kl - 1])) kl--;
        if (kl == 3 && !strncasecmp(k, "dbq", 3)) {
            o += sprintf(o, "Database=");
            for (; v < ve; v++) *o++ = *v == '\\' ? '/' : *v;
            *o++ = ';';
        } else if (!((kl == 6 && !strncasecmp(k, "driver", 6)) || (kl == 3 && !strncasecmp(k, "pwd", 3)))) {
            memcpy(o, k, ve - k); o += ve - k; *o++ = ';';
        }
        s = ve < e ? ve + 1 : e;
    }
    o += sprintf(o, "NoCreat=1;");
    SQLRETURN r = f(dbc, wnd, (SQLCHAR *)cs, SQL_NTS, out, outmax, outlen, completion);
    free(cs);
    return r;
}

/* Everything else is handed on unchanged to the function of the same name. */
#define FWD(name, params, args) SQLRETURN SQL_API name params { \
    static SQLRETURN (*f) params; \
    if (!f) f = (SQLRETURN (*) params)sym(#name); \
    return f ? f args : SQL_ERROR; }
typedef SQLCHAR *STR;
typedef SQLSMALLINT SH;
typedef SQLUSMALLINT US;
FWD(SQLAllocHandle, (SH t, SQLHANDLE in, SQLHANDLE *out), (t, in, out))
FWD(SQLFreeHandle, (SH t, SQLHANDLE h), (t, h))
FWD(SQLSetEnvAttr, (SQLHENV h, SQLINTEGER a, SQLPOINTER v, SQLINTEGER l), (h, a, v, l))
FWD(SQLGetEnvAttr, (SQLHENV h, SQLINTEGER a, SQLPOINTER v, SQLINTEGER m, SQLINTEGER *l), (h, a, v, m, l))
FWD(SQLSetConnectAttr, (SQLHDBC h, SQLINTEGER a, SQLPOINTER v, SQLINTEGER l), (h, a, v, l))
FWD(SQLGetConnectAttr, (SQLHDBC h, SQLINTEGER a, SQLPOINTER v, SQLINTEGER m, SQLINTEGER *l), (h, a, v, m, l))
FWD(SQLSetStmtAttr, (SQLHSTMT h, SQLINTEGER a, SQLPOINTER v, SQLINTEGER l), (h, a, v, l))
FWD(SQLGetStmtAttr, (SQLHSTMT h, SQLINTEGER a, SQLPOINTER v, SQLINTEGER m, SQLINTEGER *l), (h, a, v, m, l))
FWD(SQLDisconnect, (SQLHDBC h), (h))
FWD(SQLGetInfo, (SQLHDBC h, US t, SQLPOINTER v, SH m, SH *l), (h, t, v, m, l))
FWD(SQLGetFunctions, (SQLHDBC h, US id, US *ok), (h, id, ok))
FWD(SQLEndTran, (SH t, SQLHANDLE h, SH c), (t, h, c))
FWD(SQLGetDiagRec, (SH t, SQLHANDLE h, SH r, STR st, SQLINTEGER *nat, STR msg, SH m, SH *l), (t, h, r, st, nat, msg, m, l))
FWD(SQLGetDiagField, (SH t, SQLHANDLE h, SH r, SH id, SQLPOINTER v, SH m, SH *l), (t, h, r, id, v, m, l))
FWD(SQLError, (SQLHENV e, SQLHDBC c, SQLHSTMT s, STR st, SQLINTEGER *nat, STR msg, SH m, SH *l), (e, c, s, st, nat, msg, m, l))
FWD(SQLExecute, (SQLHSTMT h), (h))
FWD(SQLBindParameter, (SQLHSTMT h, US n, SH io, SH ct, SH st, SQLULEN sz, SH dd, SQLPOINTER v, SQLLEN m, SQLLEN *l), (h, n, io, ct, st, sz, dd, v, m, l))
FWD(SQLNumResultCols, (SQLHSTMT h, SH *n), (h, n))
FWD(SQLDescribeCol, (SQLHSTMT h, US n, STR nm, SH m, SH *l, SH *t, SQLULEN *sz, SH *dd, SH *nul), (h, n, nm, m, l, t, sz, dd, nul))
FWD(SQLColAttribute, (SQLHSTMT h, US n, US id, SQLPOINTER v, SH m, SH *l, SQLLEN *num), (h, n, id, v, m, l, num))
FWD(SQLFetch, (SQLHSTMT h), (h))
FWD(SQLGetData, (SQLHSTMT h, US n, SH t, SQLPOINTER v, SQLLEN m, SQLLEN *l), (h, n, t, v, m, l))
FWD(SQLRowCount, (SQLHSTMT h, SQLLEN *n), (h, n))
FWD(SQLMoreResults, (SQLHSTMT h), (h))
FWD(SQLCloseCursor, (SQLHSTMT h), (h))
FWD(SQLFreeStmt, (SQLHSTMT h, US o), (h, o))
FWD(SQLCancel, (SQLHSTMT h), (h))
