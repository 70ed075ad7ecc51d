/*
 * Defines a single primary-address setting with value 1 and a fixed GUID.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("3CC5B3B6-BD60-451D-A81E-FF3B3DB5FD04")]
    public enum ESBAASettingsPrimary
    {
        SBAASettingPrimary_Primary_Address = 1,
    }
}
