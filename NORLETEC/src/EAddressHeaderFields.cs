/*
 * Indexes the twelve fields of an address header record, numbered 1 to 12, in a COM-exported enum.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("644CA671-AB6A-46D5-B19B-CF01FA319201")]
    public enum EAddressHeaderFields
    {
        /// <summary>
        /// Field 1 is the link ID, and fields 2 and 3 pair the parent record's ID with its type.
        /// </summary>
        ADDRESSHEADER_fld_ADDRESSLINKSID = 1,
        ADDRESSHEADER_fld_PARENTRECORDID = 2,
        ADDRESSHEADER_fld_PARENTRECORDTYPE = 3,
        ADDRESSHEADER_fld_ADDRESSID = 4,
        ADDRESSHEADER_fld_NAMEID = 5,
        ADDRESSHEADER_fld_IMPORTID = 6,
        ADDRESSHEADER_fld_ACADEMYID = 7,
        ADDRESSHEADER_fld_INTEGRATIONID = 8,
        ADDRESSHEADER_fld_ADDEDBYID = 9,
        ADDRESSHEADER_fld_DATEADDED = 10,
        ADDRESSHEADER_fld_LASTCHANGEDBYID = 11,
        ADDRESSHEADER_fld_DATECHANGED = 12
    }
}
