/*
 * Defines a single ship-to address setting whose one member has value 1.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("35E5CF2B-E74C-4726-AE20-32E967E74BA0")]
    public enum ESBAASettingsShip_to
    {
        SBAASettingSeasonal_Seasonal_Address = 1,
    }
}
