/*
 * Numbers eight individual preference keys 1 to 8, from default tab to auto-loading field
 * defaults, exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("AB408043-41E7-4C37-B5A2-AE5C231266A4")]
    public enum SBIndividualPrefs
    {
        SBIndividualPref_DefaultTab = 1,
        SBIndividualPref_Name = 2,
        SBIndividualPref_DisplayField = 3,
        SBIndividualPref_SalutationType = 4,
        SBIndividualPref_Salutation = 5,
        SBIndividualPref_TabsToCheck = 6,
        SBIndividualPref_FieldDefaultSet = 7,
        SBIndividualPref_AutoLoadFieldDefaults = 8
    }
}
