/*
 * Gives each of the seventeen individual tabs a distinct power of two from 1 to 65536, so any set
 * of tabs fits in one integer mask. Example: Addresses | Notes = 4 + 8192 = 8196, and a tab is
 * present when (mask & (int)tab) != 0.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("80E40A60-2768-4801-BF04-812854BA1274")]
    public enum SBIndividualTabBits
    {
        SBIndividualTab_Individual1 = 1,
        SBIndividualTab_Individual2 = 2,
        SBIndividualTab_Addresses = 4,
        SBIndividualTab_Salutations = 8,
        SBIndividualTab_Relationships = 16,
        SBIndividualTab_Activity = 32,
        SBIndividualTab_Payers = 64,
        SBIndividualTab_Statements = 128,
        SBIndividualTab_EFTBankInformation = 256,
        SBIndividualTab_AutomaticPayments = 512,
        SBIndividualTab_DefaultSchedule = 1024,
        SBIndividualTab_Actions = 2048,
        SBIndividualTab_Attributes = 4096,
        SBIndividualTab_Notes = 8192,
        SBIndividualTab_Media = 16384,
        SBIndividualTab_History = 32768,
        /// <summary>
        /// 65536 is bit 16, so a mask holding BillCodes needs more than 16 bits.
        /// </summary>
        SBIndividualTab_BillCodes = 65536
    }
}
