/*
 * Defines one automatic payment preference key, the default EFT transaction, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("8E8AA3E5-CA99-4BC4-9835-8C85474745AC")]
    public enum SBAutoPaymentsPrefs
    {
        SBAutoPaymentsDefaultEFTTran = 1
    }
}
