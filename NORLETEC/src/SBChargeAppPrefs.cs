/*
 * Numbers four charge application preference keys 1 to 4: row color on or off, row color, menu
 * option and column order.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7435CADA-46C6-47BC-A9B4-FF698BDF32EC")]
    public enum SBChargeAppPrefs
    {
        SBChargeAppShowRowColor = 1,
        SBChargeAppRowColor = 2,
        SBChargeAppMenuOption = 3,
        SBChargeAppColumnOrder = 4
    }
}
