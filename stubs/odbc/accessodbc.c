/*
 * Stand-in for the Microsoft Access ODBC driver, which cannot be had on this machine.
 * It hands every call on to Debian's SQLite ODBC driver (libsqlite3odbc.so, linked as a needed
 * library so that the driver manager finds every other function there) and changes only:
 *  - SQLDriverConnect: "Dbq=C:\Models\x.accdb" becomes "Database=C:/Models/x.accdb", a path
 *    relative to the working folder, as MONO_IOMAP=all maps the program's own paths;
 *  - SQLPrepare, SQLExecDirect: the Access form "DELETE <column> FROM <table> ..." becomes
 *    "DELETE FROM <table> ...".
 */
#define _GNU_SOURCE
#include <ctype.h>
#include <dlfcn.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <sql.h>
#include <sqlext.h>

typedef SQLRETURN (*driverconnect_fn)(SQLHDBC, SQLHWND, SQLCHAR *, SQLSMALLINT, SQLCHAR *,
                                      SQLSMALLINT, SQLSMALLINT *, SQLUSMALLINT);
typedef SQLRETURN (*statement_fn)(SQLHSTMT, SQLCHAR *, SQLINTEGER);

static void *next(const char *name)
{
    return dlsym(RTLD_NEXT, name);
}

static char *copy_text(SQLCHAR *text, SQLINTEGER length)
{
    size_t n = (length == SQL_NTS) ? strlen((char *) text) : (size_t) length;
    char *out = malloc(n + 1);
    memcpy(out, text, n);
    out[n] = '\0';
    return out;
}

SQLRETURN SQL_API SQLDriverConnect(SQLHDBC hdbc, SQLHWND hwnd, SQLCHAR *in, SQLSMALLINT in_length,
                                   SQLCHAR *out, SQLSMALLINT out_max, SQLSMALLINT *out_length,
                                   SQLUSMALLINT completion)
{
    char *text = copy_text(in, in_length);
    char *converted = malloc(strlen(text) + 16);
    char *dbq = NULL, *p;
    SQLRETURN ret;

    for (p = text; *p; p++) {
        if ((p == text || p[-1] == ';') && strncasecmp(p, "Dbq=", 4) == 0) {
            dbq = p + 4;
            break;
        }
    }
    if (dbq) {
        size_t n = strcspn(dbq, ";");
        strcpy(converted, "Database=");
        strncat(converted, dbq, n);
        for (p = converted; *p; p++) {
            if (*p == '\\')
                *p = '/';
        }
    } else {
        strcpy(converted, text);
    }
    ret = ((driverconnect_fn) next("SQLDriverConnect"))(hdbc, hwnd, (SQLCHAR *) converted, SQL_NTS,
                                                        out, out_max, out_length, completion);
    free(converted);
    free(text);
    return ret;
}

/* "DELETE <column> FROM <table> ..." becomes "DELETE FROM <table> ..."; other text is kept. */
static char *access_delete(SQLCHAR *sql, SQLINTEGER length)
{
    char *text = copy_text(sql, length);
    char *p = text, *column, *from;

    while (isspace((unsigned char) *p))
        p++;
    if (strncasecmp(p, "DELETE", 6) != 0 || !isspace((unsigned char) p[6]))
        return text;
    column = p + 6;
    while (isspace((unsigned char) *column))
        column++;
    if (strncasecmp(column, "FROM", 4) == 0 && isspace((unsigned char) column[4]))
        return text;
    from = column;
    while (*from && !isspace((unsigned char) *from))
        from++;
    while (isspace((unsigned char) *from))
        from++;
    if (strncasecmp(from, "FROM", 4) != 0 || !isspace((unsigned char) from[4]))
        return text;
    memmove(column, from, strlen(from) + 1);
    return text;
}

static SQLRETURN hand_on(const char *name, SQLHSTMT hstmt, SQLCHAR *sql, SQLINTEGER length)
{
    char *text = access_delete(sql, length);
    SQLRETURN ret = ((statement_fn) next(name))(hstmt, (SQLCHAR *) text, SQL_NTS);
    free(text);
    return ret;
}

SQLRETURN SQL_API SQLPrepare(SQLHSTMT hstmt, SQLCHAR *sql, SQLINTEGER length)
{
    return hand_on("SQLPrepare", hstmt, sql, length);
}

SQLRETURN SQL_API SQLExecDirect(SQLHSTMT hstmt, SQLCHAR *sql, SQLINTEGER length)
{
    return hand_on("SQLExecDirect", hstmt, sql, length);
}
