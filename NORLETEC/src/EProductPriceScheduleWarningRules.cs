/*
 * One warning rule, code 1. The default value 0 names nothing.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("28BE3116-8534-40A0-BDA0-2F6619F90980")]
    public enum EProductPriceScheduleWarningRules
    {

        ProductPriceSchedule_Warning_CheckEffectiveDate = 1,
    }
}
