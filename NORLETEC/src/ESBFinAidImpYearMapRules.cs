/*
 * Numbers the two uniqueness rules for import year maps. TypeLibType hides the whole enum from COM
 * type library browsers.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("99993EC0-5D9D-4110-B4AD-E66DF34416FC")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum ESBFinAidImpYearMapRules : int
    {
        SBFinAidImpYearMap_rul_Unique = 1,
        SBFinAidImpYearMap_rul_SessionUnique = 2
    }
}
