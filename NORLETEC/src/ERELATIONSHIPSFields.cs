/*
 * Numbers the ten fields of a RELATIONSHIPS row from 1 to 10. The record ID, code and sequence
 * each appear as a pair of adjacent fields, one for each side: 2–3, 4–5 and 6–7.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("45BBE34D-70DB-4E66-909D-F916B33C7A6F")]
    public enum ERELATIONSHIPSFields
    {
        RELATIONSHIPS_fld_RELATIONSHIPID = 1,
        RELATIONSHIPS_fld_PARENTRECORDID = 2,
        RELATIONSHIPS_fld_RELATIONRECORDID = 3,
        RELATIONSHIPS_fld_RELATIONSHIPCODE = 4,
        RELATIONSHIPS_fld_RECIPROCALCODE = 5,
        RELATIONSHIPS_fld_OWNERSEQUENCE = 6,
        RELATIONSHIPS_fld_RECIPROCALSEQUENCE = 7,
        RELATIONSHIPS_fld_NOTES = 8,
        RELATIONSHIPS_fld_IMPORTID = 9,
        RELATIONSHIPS_fld_SMARTSEQUENCE = 10,
    }
}
