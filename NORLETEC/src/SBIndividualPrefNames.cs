/*
 * Numbers the three sources of an individual's displayed name: the record, the addressee table or
 * the key name.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("89318995-EA86-4919-857C-5295CFE724CF")]
    public enum SBIndividualPrefNames
    {
        SBIndividualPrefNames_FromRecord = 1,
        SBIndividualPrefNames_FromAddresseeTable = 2,
        SBIndividualPrefNames_KeyName = 3
    }
}
