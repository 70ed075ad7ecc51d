/*
 * Numbers the 31 fields of an SBADVANCEDEPOSIT row from 1 to 31 without gaps, under a fixed GUID
 * for COM export. The audit fields sit at 14–17. The 1098T tax fields, including the tax-year ID
 * and reported amount, sit at 28–31.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("EBF9D603-B9C7-4C94-A7B4-ED49ABB685D6")]
    public enum ESBAdvanceDepositFields
    {
        SBADVANCEDEPOSIT_fld_SB7ADVANCEDDEPOSITSID = 1,
        SBADVANCEDEPOSIT_fld_EA7RECORDSID = 2,
        SBADVANCEDEPOSIT_fld_DOCUMENTNUMBER = 3,
        SBADVANCEDEPOSIT_fld_TRANDATE = 4,
        SBADVANCEDEPOSIT_fld_DUEDATE = 5,
        SBADVANCEDEPOSIT_fld_SBBILLINGITEMSID = 6,
        SBADVANCEDEPOSIT_fld_ITEMDESCRIPTION = 7,
        SBADVANCEDEPOSIT_fld_AMOUNT = 8,
        SBADVANCEDEPOSIT_fld_COMMENT = 9,
        SBADVANCEDEPOSIT_fld_NOTES = 10,
        /// <summary>
        /// TypeLibVar(64) hides DELETED from type-library browsers. The value 11 stays defined and
        /// usable from code, so members 12 onward keep their numbers.
        /// </summary>
        [TypeLibVar(64)] SBADVANCEDEPOSIT_fld_DELETED = 11,
        SBADVANCEDEPOSIT_fld_HIDEONSTATEMENTS = 12,
        SBADVANCEDEPOSIT_fld_INTERFUNDSETS7ID = 13,
        SBADVANCEDEPOSIT_fld_ADDEDBYID = 14,
        SBADVANCEDEPOSIT_fld_DATEADDED = 15,
        SBADVANCEDEPOSIT_fld_LASTCHANGEDBYID = 16,
        SBADVANCEDEPOSIT_fld_DATECHANGED = 17,
        SBADVANCEDEPOSIT_fld_IMPORTID = 18,
        SBADVANCEDEPOSIT_fld_RECORDNAME = 19,
        SBADVANCEDEPOSIT_fld_RECORDID = 20,
        SBADVANCEDEPOSIT_fld_RECORDSSN = 21,
        /// <summary>
        /// Hidden the same way as DELETED; value 22 is still taken and must not be reused.
        /// </summary>
        [TypeLibVar(64)] SBADVANCEDEPOSIT_fld_SCHEDULEDEFINED = 22,
        SBADVANCEDEPOSIT_Fld_UNFUNDEDBALANCE = 23,
        SBADVANCEDEPOSIT_fld_BILLINGITEM = 24,
        SBADVANCEDEPOSIT_fld_AMOUNTSCHEDULED = 25,
        SBADVANCEDEPOSIT_fld_GENERATEDBALANCE = 26,
        SBADVANCEDEPOSIT_fld_FROMPAYMENTHEADERID = 27,
        SBADVANCEDEPOSIT_fld_INCLUDEIN1098T=28,
        SBADVANCEDEPOSIT_fld_TYPEOF1098T = 29,
        SBADVANCEDEPOSIT_fld_SB7RECORDTAXYEARSID = 30,
        SBADVANCEDEPOSIT_fld_REPORTEDTAXAMOUNT = 31,
    }
}
