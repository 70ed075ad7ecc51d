/*
 * Numbers eight action reminder source types in a COM-exported enum.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("59D9ECC0-173B-11d5-9362-00C04F231689")]
    public enum EBBActionReminderSourceTypes
    {
        /// <summary>
        /// Although written as 0x0001 and up, the values run from 1 to 8 in steps of one, so they
        /// are not bit flags; for example, 3 equals 1 | 2.
        /// </summary>
        BBActionReminderSourceType_GLProject    = 0x0001,
        BBActionReminderSourceType_APVendor     = 0x0002,
        BBActionReminderSourceType_FAAsset      = 0x0003,
        BBActionReminderSourceType_ARClient     = 0x0004,
        BBActionReminderSourceType_EAAction     = 0x0005,
        BBActionReminderSourceType_PYEmployee   = 0x0006,
        BBActionReminderSourceType_SBAction     = 0x0007,
        BBActionReminderSourceType_GLGrant      = 0x0008
    }
}
