/*
 * Numbers the fields of an import year map, a type hidden from COM browsers. Each row ties its
 * parent import, code 2, to an award year and POE, and to an academic year and session.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("471EF623-AB2D-460D-8182-623565E1D2B2")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum ESBFinAidImpYearMapsFields : int
    {
        SBFINAIDIMPYEARMAPS_fld_SB7FINAIDIMPORTYEARMAPSID = 1,
        SBFINAIDIMPYEARMAPS_fld_SB7FINAIDIMPORTSID = 2,
        SBFINAIDIMPYEARMAPS_fld_AWARDYEAR = 3,
        SBFINAIDIMPYEARMAPS_fld_POE = 4,
        SBFINAIDIMPYEARMAPS_fld_ACADEMICYEAR = 5,
        SBFINAIDIMPYEARMAPS_fld_SESSION = 6
    }
}
