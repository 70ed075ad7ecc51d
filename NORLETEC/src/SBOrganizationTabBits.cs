/*
 * Gives each of the sixteen organization tabs a distinct power of two from 1 to 32768, so any set
 * fits one integer mask, e.g. Addresses | Activity = 4 + 16 = 20.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F72FF34E-9F97-41E4-B5B4-B6ECE3B689AA")]
    public enum SBOrganizationTabBits
    {
        SBOrganizationTab_Organization1 = 1,
        SBOrganizationTab_Organization2 = 2,
        SBOrganizationTab_Addresses = 4,
        /// <summary>
        /// With no Salutations tab, Relationships and every later bit sit one position lower than
        /// in SBIndividualTabBits, so the two masks cannot be exchanged.
        /// </summary>
        SBOrganizationTab_Relationships = 8,
        SBOrganizationTab_Activity = 16,
        SBOrganizationTab_Payers = 32,
        SBOrganizationTab_Statements = 64,
        SBOrganizationTab_EFTBankInformation = 128,
        SBOrganizationTab_AutomaticPayments = 256,
        SBOrganizationTab_DefaultSchedule = 512,
        SBOrganizationTab_Actions = 1024,
        SBOrganizationTab_Attributes = 2048,
        SBOrganizationTab_Notes = 4096,
        SBOrganizationTab_Media = 8192,
        SBOrganizationTab_History = 16384,
        SBOrganizationTab_BillCodes = 32768
    }
}
