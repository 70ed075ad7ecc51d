/*
 * Numbers the fields of a financial aid import definition with int codes 1 to 26. The fields cover
 * identity, name and description, the import source and file, name matching options, transaction
 * date and comment, output query and printing choices, audit stamps, run history, and sharing
 * permissions.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("460EB4DC-6BA6-4519-818A-46B1B727865E")]
    public enum ESBFinAidImpFields : int
    {
        SBFINAIDIMP_fld_SB7FINAIDIMPORTSID = 1,
        SBFINAIDIMP_fld_NAME = 2,
        SBFINAIDIMP_fld_DESCRIPTION = 3,
        SBFINAIDIMP_fld_IMPORTFROM = 4,
        SBFINAIDIMP_fld_IMPORTWHAT = 5,
        SBFINAIDIMP_fld_IMPORTFILE = 6,
        /// <summary>
        /// MATCHUSING, code 7, comes first, and codes 8 to 11 each name one part of the name taken
        /// into the match.
        /// </summary>
        SBFINAIDIMP_fld_MATCHUSING = 7,
        SBFINAIDIMP_fld_MATCHLASTNAME = 8,
        SBFINAIDIMP_fld_MATCHFIRSTNAME = 9,
        SBFINAIDIMP_fld_MATCHMIDDLEINITIAL = 10,
        SBFINAIDIMP_fld_MATCHFIRSTAGAINSTNICKNAME = 11,
        SBFINAIDIMP_fld_TRANSACTIONDATESETTING = 12,
        SBFINAIDIMP_fld_TRANSACTIONDATE = 13,
        SBFINAIDIMP_fld_COMMENT = 14,
        SBFINAIDIMP_fld_CREATEOUTPUTQUERY = 15,
        SBFINAIDIMP_fld_PRINTCONTROLREPORT = 16,
        SBFINAIDIMP_fld_PRINTER = 17,
        /// <summary>
        /// Codes 18 to 23 record who added, changed and last ran the import, and when.
        /// </summary>
        SBFINAIDIMP_fld_ADDEDBYID = 18,
        SBFINAIDIMP_fld_DATEADDED = 19,
        SBFINAIDIMP_fld_LASTCHANGEDBYID = 20,
        SBFINAIDIMP_fld_DATECHANGED = 21,
        SBFINAIDIMP_fld_LASTRUNBYID = 22,
        SBFINAIDIMP_fld_LASTRUNON = 23,
        SBFINAIDIMP_fld_OTHERSCANEXECUTE = 24,
        SBFINAIDIMP_fld_OTHERSCANMODIFY = 25,
        SBFINAIDIMP_fld_SB7GENERALINFOID = 26
    }
}
