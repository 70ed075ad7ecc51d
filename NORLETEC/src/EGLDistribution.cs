/*
 * Indexes account distribution fields and names four account types as COM-exported enums. Field
 * indexes run from 1 to 22 with no gaps.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("46755661-C0B0-11D4-9189-00C04F64899D")]
    public enum EBBACCTDistributionFields
    {
        /// <summary>
        /// Field 1 is the row's own ID. PERCENT (18) and ACCOUNTMASK (21) come after the ADDEDBYID
        /// to DATECHANGED fields (13 to 16) rather than sitting beside AMOUNT (6).
        /// </summary>
        BBACCTDISTRIBUTION_fld_BBDISTRIBUTIONSID = 1,
        BBACCTDISTRIBUTION_fld_PARENTID = 2,
        BBACCTDISTRIBUTION_fld_SYSTEMMASK = 3,
        BBACCTDISTRIBUTION_fld_PARENTOBJECTTYPE = 4,
        BBACCTDISTRIBUTION_fld_ROWNUMBER = 5,
        BBACCTDISTRIBUTION_fld_AMOUNT = 6,
        BBACCTDISTRIBUTION_fld_INTERFUND = 7,
        BBACCTDISTRIBUTION_fld_GL7TRANSACTIONSID = 8,
        BBACCTDISTRIBUTION_fld_GL7ACCOUNTSID = 9,
        BBACCTDISTRIBUTION_fld_LINKKEY = 10,
        BBACCTDISTRIBUTION_fld_TRANSACTIONTYPE = 11,
        BBACCTDISTRIBUTION_fld_DISTRIBUTIONTYPE = 12,
        BBACCTDISTRIBUTION_fld_ADDEDBYID = 13,
        BBACCTDISTRIBUTION_fld_DATEADDED = 14,
        BBACCTDISTRIBUTION_fld_LASTCHANGEDBYID = 15,
        BBACCTDISTRIBUTION_fld_DATECHANGED = 16,
        BBACCTDISTRIBUTION_fld_DUMMYFIELD = 17,
        BBACCTDISTRIBUTION_fld_PERCENT = 18,
        BBACCTDISTRIBUTION_fld_MISCENTRY = 19,
        BBACCTDISTRIBUTION_fld_TAXENTITYID = 20,
        BBACCTDISTRIBUTION_fld_ACCOUNTMASK = 21,
        BBACCTDISTRIBUTION_fld_PY7COMPTYPESID = 22
    }

    [Guid("8869D9E1-0F20-11D5-91BF-00C04F64899D")]
    public enum EBBAccountTypes
    {
        /// <summary>
        /// Types 1 and 2 are plain credit and debit, and 3 and 4 are their interfund forms, so odd
        /// values are credits and even values are debits.
        /// </summary>
        BBAccountType_Credit = 1,
        BBAccountType_Debit = 2,
        BBAccountType_InterfundCredit = 3,
        BBAccountType_InterfundDebit = 4
    }
}
