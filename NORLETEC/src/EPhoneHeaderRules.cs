/*
 * Two uniqueness rules get the codes 1 and 2 under a fixed COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("1F5A1F2E-A72B-44EF-9EBC-3177AA96A8F4")]
    public enum EPhoneHeaderRules
    {

        PhoneHeader_rul_UniquePhoneType = 1,

        PhoneHeader_rul_UniqueSharedPhoneType = 2,
    }
}
