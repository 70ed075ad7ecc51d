/*
 * Numbers four payment and credit application preference keys 1 to 4, in the same order as the
 * charge application keys.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("89DFE060-1347-4315-936F-06EA626CB72A")]
    public enum SBPaymentCRAppPrefs
    {
        SBPaymentCRAppShowRowColor = 1,
        SBPaymentCRAppRowColor = 2,
        SBPaymentCRAppMenuOption = 3,
        SBPaymentCRAppColumnOrder = 4
    }
}
