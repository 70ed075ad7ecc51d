/*
 * Numbers four choices 1 to 4 for an individual's display field: primary addressee, primary
 * salutation, a salutation type or a salutation.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("D6517675-AB8C-44E5-80CE-6789B1B49A3A")]
    public enum SBIndividualPrefsDisplayField
    {
        SBIndividualPrefsDisplayField_PrimaryAddressee = 1,
        SBIndividualPrefsDisplayField_PrimarySalutation = 2,
        SBIndividualPrefsDisplayField_UseSalutationType = 3,
        SBIndividualPrefsDisplayField_UseSalutation = 4
    }
}
