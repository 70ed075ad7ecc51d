/*
 * Numbers the six fields of an SB7FAEXPFIELDDETAILS row from 1 to 6. The row ends with a field ID
 * at 5 and its value at 6.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("DE43AD26-49E4-4BFF-B8ED-4C3826E4385F")]
    public enum ESB7FAEXPFIELDDETAILSFields
    {
        SBFAEXPFIELDDETAILS_fld_SB7FAEXPFIELDDETAILSID = 1,
        SBFAEXPFIELDDETAILS_fld_SB7FAEXPFIELDSID = 2,
        SBFAEXPFIELDDETAILS_fld_CODETABLESID = 3,
        SBFAEXPFIELDDETAILS_fld_TABLEENTRIESID = 4,
        SBFAEXPFIELDDETAILS_fld_FIELDID = 5,
        SBFAEXPFIELDDETAILS_fld_FIELDVALUE = 6,
    }
}
