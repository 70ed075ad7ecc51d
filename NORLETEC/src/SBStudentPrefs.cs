/*
 * Numbers student preference keys; after Name (2) the values jump to 9, so 3 to 8 name no key and
 * must not be assumed in a range.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("54397C84-372F-45E9-864F-FEBA1D262360")]
    public enum SBStudentPrefs
    {
        SBStudentPref_DefaultTab = 1,
        SBStudentPref_Name = 2,
        SBStudentPref_DisplayField = 9,
        SBStudentPref_SalutationType = 10,
        SBStudentPref_Salutation = 11,
        SBStudentPref_TabsToCheck = 12,
        SBStudentPref_FieldDefaultSet = 13,
        SBStudentPref_AutoLoadFieldDefaults = 14
    }
}
