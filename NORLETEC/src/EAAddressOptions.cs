/*
 * Supplies COM-exported enums that index address option fields, name one date validation rule and
 * list address types. Field numbers run 1 to 29 with no gaps and type numbers run 1 to 8, so none
 * of them uses 0.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("E2FECAB6-CDA5-4794-A0FD-DBD4CB7C2835")]
    public enum EAddressOptionsFields
    {
        /// <summary>
        /// Field indexes group by prefix: AR fields sit at 3 to 7, SB at 8, EA at 9 to 16 and again
        /// at 22 to 29, and PY at 17 to 21.
        /// </summary>
        ADDRESSOPTIONS_fld_ADDRESSOPTIONSID = 1,
        ADDRESSOPTIONS_fld_ADDRESSLINKSID = 2,
        ADDRESSOPTIONS_fld_AR_DESCRIPTION = 3,
        ADDRESSOPTIONS_fld_AR_ADDRESSTYPE = 4,
        ADDRESSOPTIONS_fld_AR_PRIMARYADDRESS = 5,
        ADDRESSOPTIONS_fld_AR_BILLTOADDRESS = 6,
        ADDRESSOPTIONS_fld_AR_SHIPTOADDRESS = 7,
        ADDRESSOPTIONS_fld_SB_PRIMARYADDRESS = 8,
        ADDRESSOPTIONS_fld_EA_DESCRIPTION = 9,
        ADDRESSOPTIONS_fld_EA_ADDRESSTYPE = 10,
        ADDRESSOPTIONS_fld_EA_PRIMARYADDRESS = 11,
        ADDRESSOPTIONS_fld_EA_VALIDFROM = 12,
        ADDRESSOPTIONS_fld_EA_VALIDTO = 13,
        ADDRESSOPTIONS_fld_EA_SEASONALADDRESS = 14,
        ADDRESSOPTIONS_fld_EA_FROMMONTHDAY = 15,
        ADDRESSOPTIONS_fld_EA_TOMONTHDAY = 16,
        ADDRESSOPTIONS_fld_PY_DESCRIPTION = 17,
        ADDRESSOPTIONS_fld_PY_ADDRESSTYPE = 18,
        ADDRESSOPTIONS_fld_PY_PRIMARYADDRESS = 19,
        ADDRESSOPTIONS_fld_PY_BILLTOADDRESS = 20,
        ADDRESSOPTIONS_fld_PY_SHIPTOADDRESS = 21,
        ADDRESSOPTIONS_fld_EA_SENDMAIL = 22,
        ADDRESSOPTIONS_fld_EA_PRIMARYBUSINESS = 23,
        ADDRESSOPTIONS_fld_EA_SECONDARYADDRESS = 24,
        ADDRESSOPTIONS_fld_EA_SECONDARYADDRESSOPTIONS = 25,
        ADDRESSOPTIONS_fld_EA_ADDEDBYID = 26,
        ADDRESSOPTIONS_fld_EA_DATEADDED = 27,
        ADDRESSOPTIONS_fld_EA_LASTCHANGEDBYID = 28,
        ADDRESSOPTIONS_fld_EA_DATECHANGED = 29
    }

    [Guid("0901D6E6-5927-4A0F-BE58-03B114301129")]
    public enum EAddressOptionsRules
    {
        /// <summary>
        /// There is a single rule, numbered 1, so any other rule number held in this type is
        /// outside the defined set.
        /// </summary>
        AddressOptions_rul_ToDateGreaterThanFromDate = 1
    }

    [Guid("78784737-06F8-48FE-8DAA-57BC76A063D4")]
    public enum EAddressOptions_AddressTypes
    {
        /// <summary>
        /// Type numbers 1 to 8 are separate values, not bits, so compare them for equality rather
        /// than masking them.
        /// </summary>
        AddressType_AR_Primary = 1,
        AddressType_AR_BillTo = 2,
        AddressType_AR_ShipTo = 3,
        AddressType_SB_Primary = 4,
        AddressType_EA_Primary = 5,
        AddressType_PY_Primary = 6,
        AddressType_PY_BillTo = 7,
        AddressType_PY_ShipTo = 8
    }
}
