/*
 * Numbers the fields of a financial aid transaction with int codes 1 to 25. These include its
 * keys, linked record and billing item, document number, date, amount, comment and notes, and
 * audit stamps. They also include display fields: the record name, ID and SSN, scheduled amount
 * and generated balance, 1098T settings, award year, and session.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("1202D741-E01C-49D2-BC2D-6EE2CDED41B4")]
    public enum ESBFinancialAidsFields : int
    {
        SBFINANCIALAIDS_fld_SB7FINANCIALAIDSID = 1,
        SBFINANCIALAIDS_fld_EA7RECORDSID = 2,
        SBFINANCIALAIDS_fld_DOCUMENTNUMBER = 3,
        SBFINANCIALAIDS_fld_TRANDATE = 4,
        SBFINANCIALAIDS_fld_SB7BILLINGITEMSID = 5,
        SBFINANCIALAIDS_fld_ITEMDESCRIPTION = 6,
        SBFINANCIALAIDS_fld_AMOUNT = 7,
        SBFINANCIALAIDS_fld_COMMENT = 8,
        SBFINANCIALAIDS_fld_NOTES = 9,
        SBFINANCIALAIDS_fld_INTERFUNDSETS7ID = 10,
        SBFINANCIALAIDS_fld_ADDEDBYID = 11,
        SBFINANCIALAIDS_fld_DATEADDED = 12,
        SBFINANCIALAIDS_fld_LASTCHANGEDBYID = 13,
        SBFINANCIALAIDS_fld_DATECHANGED = 14,
        SBFINANCIALAIDS_fld_IMPORTID = 15,
        SBFINANCIALAIDS_fld_RECORDNAME = 16,
        SBFINANCIALAIDS_fld_RECORDID = 17,
        SBFINANCIALAIDS_fld_RECORDSSN = 18,
        SBFINANCIALAIDS_fld_BILLINGITEM = 19,
        SBFINANCIALAIDS_fld_AMOUNTSCHEDULED = 20,
        SBFINANCIALAIDS_fld_GENERATEDBALANCE = 21,
        /// <summary>
        /// Codes 22 and 23 hold the 1098T inclusion flag and its type as a pair.
        /// </summary>
        SBFINANCIALAIDS_fld_INCLUDEIN1098T = 22,
        SBFINANCIALAIDS_fld_TYPEOF1098T = 23,
        SBFINANCIALAIDS_fld_AWARDYEAR = 24,
        SBFINANCIALAIDS_fld_SESSION = 25
    }
}
