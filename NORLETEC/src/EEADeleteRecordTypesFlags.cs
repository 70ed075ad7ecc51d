/*
 * Four delete-record states numbered 1 to 4 in sequence rather than as bits. OR-combining them
 * collides, for example NotChecked | Delete gives 3, which is DontDelete.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4F1B9413-5A5D-403E-9EEF-43104E6701C8")]
    public enum EEADeleteRecordTypesFlags
    {
        EARecord_DeleteRecordTypes_NotChecked = 1,
        EARecord_DeleteRecordTypes_Delete = 2,
        EARecord_DeleteRecordTypes_DontDelete = 3,
        EARecord_DeleteRecordTypes_ValidateOnly = 4
    }
}
