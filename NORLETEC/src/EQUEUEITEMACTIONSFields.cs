/*
 * Numbers the 28 fields of a QUEUEITEMACTIONS row from 1 to 28 with no gaps, so the highest value
 * equals the field count. A fixed GUID gives the enum one identity when exported to COM. The mail,
 * export and output-query settings mostly sit in runs, but their SMTP, overwrite and type-name
 * variants are appended at 24–28 rather than beside them.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("BB1604D8-9A8B-4B85-958B-D9B2FE63722C")]
    public enum EQUEUEITEMACTIONSFields
    {
        QUEUEITEMACTIONS_fld_QUEUEITEMACTIONS7ID = 1,
        QUEUEITEMACTIONS_fld_QUEUEITEMS7ID = 2,
        QUEUEITEMACTIONS_fld_SEQUENCE = 3,
        QUEUEITEMACTIONS_fld_ACTION = 4,
        QUEUEITEMACTIONS_fld_PRINTER = 5,
        QUEUEITEMACTIONS_fld_NUMCOPIES = 6,
        QUEUEITEMACTIONS_fld_MAILTO = 7,
        QUEUEITEMACTIONS_fld_MAILCC = 8,
        QUEUEITEMACTIONS_fld_MAILSUBJECT = 9,
        QUEUEITEMACTIONS_fld_EXPORTOPTION = 10,
        QUEUEITEMACTIONS_fld_EXPORTOUTPUTFILE = 11,
        QUEUEITEMACTIONS_fld_INCLUDEHEADER = 12,
        QUEUEITEMACTIONS_fld_OUTQUERYTYPE = 13,
        QUEUEITEMACTIONS_fld_OUTQUERYNAME = 14,
        QUEUEITEMACTIONS_fld_OUTQUERYDESC = 15,
        QUEUEITEMACTIONS_fld_OUTQUERYEXE = 16,
        QUEUEITEMACTIONS_fld_OUTQUERYMOD = 17,
        QUEUEITEMACTIONS_fld_ACTIONNAME = 18,
        QUEUEITEMACTIONS_fld_EXPORTOPTIONNAME = 19,
        QUEUEITEMACTIONS_fld_UPDATEACCOUNTS = 20,
        QUEUEITEMACTIONS_fld_UPDATEPROJECTS = 21,
        QUEUEITEMACTIONS_fld_EXTRAVALUE1 = 22,
        QUEUEITEMACTIONS_fld_EXTRAVALUE2 = 23,
        /// <summary>
        /// Every value is written out explicitly, so a new member must take the next free number,
        /// 29; reusing a number would make two field names compare equal.
        /// </summary>
        QUEUEITEMACTIONS_fld_MAILTOSMTP = 24,
        QUEUEITEMACTIONS_fld_MAILCCSMTP = 25,
        QUEUEITEMACTIONS_fld_OVERWRITEEXISTINGFILE = 26,
        QUEUEITEMACTIONS_fld_OVERWRITEEXISTINGQUERY = 27,
        QUEUEITEMACTIONS_fld_OUTQUERYTYPENAME = 28,
    }
}
