/*
 * Numbers four organization preference keys 1 to 4, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("8D3BBCBD-85BF-417F-9313-6E65242E2537")]
    public enum SBOrganizationPrefs
    {
        SBOrganizationPref_DefaultTab = 1,
        SBOrganizationPref_TabsToCheck = 2,
        SBOrganizationPref_FieldDefaultSet = 3,
        SBOrganizationPref_AutoLoadFieldDefaults = 4
    }
}
