/*
 * Numbers the three sources of a student's displayed name: the record, the addressee table or the
 * key name.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("1053B3A1-88EA-42B5-A185-6873E89C87B3")]
    public enum SBStudentPrefNames
    {
        SBStudentPrefNames_FromRecord = 1,
        SBStudentPrefNames_FromAddresseeTable = 2,
        SBStudentPrefNames_KeyName = 3
    }
}
