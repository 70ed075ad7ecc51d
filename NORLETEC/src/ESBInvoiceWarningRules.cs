/*
 * Numbers three invoice warning rules: duplicates exist, the record is on hold, and a unique
 * user-defined ID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("269FD776-6DF5-44B2-8A15-B3B3259F9732")]
    public enum ESBInvoiceWarningRules : int
    {
        SBInvoice_Warning_HasDuplicates = 1,
        SBInvoice_Warning_RecordOnHold = 2,
        SBInvoice_Warning_UniqueUserDefinedID = 3
    }
}
