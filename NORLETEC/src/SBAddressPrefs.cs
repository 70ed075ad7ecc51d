/*
 * Defines one address preference key, the default address type, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F2B2C531-A48E-4C29-8665-7BD674EB09B1")]
    public enum SBAddressPrefs
    {
        SBAddressPref_DefaultAddressType = 1
    }
}
