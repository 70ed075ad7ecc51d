/*
 * Numbers four choices 1 to 4 for a student's display field, with the same values as the
 * individual display field enum.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("691B0A6F-0EB1-43D3-BD92-50E315166FF3")]
    public enum SBStudentPrefsDisplayField
    {
        SBStudentPrefsDisplayField_PrimaryAddressee = 1,
        SBStudentPrefsDisplayField_PrimarySalutation = 2,
        SBStudentPrefsDisplayField_UseSalutationType = 3,
        SBStudentPrefsDisplayField_UseSalutation = 4
    }
}
