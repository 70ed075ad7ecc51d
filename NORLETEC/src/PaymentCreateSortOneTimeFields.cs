/*
 * Numbers the four one-time payment fields 1 to 4 as sort keys, exposed to COM under a fixed GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C5BDE632-5DBC-4E30-8D29-FC716CF5D3A9")]
    public enum PaymentCreateSortOneTimeFields
    {
        epsgfieldOneTime_PayeeName = 1,
        epsgfieldOneTime_PaymentDate = 2,
        epsgfieldOneTime_Description = 3,
        epsgfieldOneTime_Amount = 4
    }
}
