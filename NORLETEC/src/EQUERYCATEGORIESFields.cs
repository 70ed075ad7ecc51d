/*
 * Numbers the eight fields of a QUERYCATEGORIES7 record from 1 to 8, under a fixed GUID that keeps
 * the enum's identity stable in a COM type library.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("3F6E91D2-D09C-4BEC-9CF6-93FB0CB39A94")]
    public enum EQUERYCATEGORIESFields
    {
        QUERYCATEGORIES7_fld_QUERYCATEGORIES7ID = 1,
        QUERYCATEGORIES7_fld_SYSTEMMASK = 2,
        QUERYCATEGORIES7_fld_NAME = 3,
        QUERYCATEGORIES7_fld_SEQUENCE = 4,
        QUERYCATEGORIES7_fld_DATEADDED = 5,
        QUERYCATEGORIES7_fld_ADDEDBYID = 6,
        QUERYCATEGORIES7_fld_DATECHANGED = 7,
        QUERYCATEGORIES7_fld_LASTCHANGEDBYID = 8,
    }
}
