/*
 * Numbers the columns of an import preview row, codes 1 to 20. A row ties a student and record to
 * a fund, amount, award year and dates, and carries sort keys and an include flag.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7FD748DA-FBED-49C0-8523-0B12B4FD6135")]
    public enum ESBFinAidImpPreviewsFields : int
    {
        SBFINAIDIMPPREVIEWS_fld_ID = 1,
        SBFINAIDIMPPREVIEWS_fld_INCLUDE = 2,
        SBFINAIDIMPPREVIEWS_fld_STATUS = 3,
        SBFINAIDIMPPREVIEWS_fld_EA7STUDENTSID = 4,
        SBFINAIDIMPPREVIEWS_fld_EA7RECORDSID = 5,
        SBFINAIDIMPPREVIEWS_fld_EERECORDNAME = 6,
        SBFINAIDIMPPREVIEWS_fld_FARECORDNAME = 7,
        SBFINAIDIMPPREVIEWS_fld_SORTKEY = 8,
        SBFINAIDIMPPREVIEWS_fld_RECORDUSERDEFINEDID = 9,
        SBFINAIDIMPPREVIEWS_fld_SSN = 10,
        SBFINAIDIMPPREVIEWS_fld_FUNDNAME = 11,
        SBFINAIDIMPPREVIEWS_fld_AMOUNT = 12,
        SBFINAIDIMPPREVIEWS_fld_POE = 13,
        SBFINAIDIMPPREVIEWS_fld_AWARDYEAR = 14,
        SBFINAIDIMPPREVIEWS_fld_ASOFDATE = 15,
        SBFINAIDIMPPREVIEWS_fld_CREATEDATE = 16,
        /// <summary>
        /// FUNDNAME and POE are kept separately from their TOKEN fields, codes 17 and 19.
        /// </summary>
        SBFINAIDIMPPREVIEWS_fld_FUNDTOKEN = 17,
        SBFINAIDIMPPREVIEWS_fld_FASORTKEY = 18,
        SBFINAIDIMPPREVIEWS_fld_POETOKEN = 19,
        /// <summary>
        /// FILELINENUMBER is kept with the row so a preview entry can be traced back to its line in
        /// the import file.
        /// </summary>
        SBFINAIDIMPPREVIEWS_fld_FILELINENUMBER = 20
    }
}
