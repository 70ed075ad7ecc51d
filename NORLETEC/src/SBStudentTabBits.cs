/*
 * Gives each of the eighteen student tabs a distinct power of two from 1 to 131072, so any set
 * fits one integer mask, e.g. Addresses | FinancialAid = 4 + 128 = 132.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C795309A-43B4-4B02-887A-44BAD0C0C839")]
    public enum SBStudentTabBits
    {
        SBStudentTab_Student1 = 1,
        SBStudentTab_Student2 = 2,
        SBStudentTab_Addresses = 4,
        SBStudentTab_Salutations = 8,
        SBStudentTab_Relationships = 16,
        SBStudentTab_Activity = 32,
        /// <summary>
        /// BillCodes and FinancialAid sit here, so later bits differ from SBIndividualTabBits;
        /// Payers is 256 here but 64 there.
        /// </summary>
        SBStudentTab_BillCodes = 64,
        SBStudentTab_FinancialAid = 128,
        SBStudentTab_Payers = 256,
        SBStudentTab_Statements = 512,
        SBStudentTab_EFTBankInformation = 1024,
        SBStudentTab_AutomaticPayments = 2048,
        SBStudentTab_DefaultSchedule = 4096,
        SBStudentTab_Actions = 8192,
        SBStudentTab_Attributes = 16384,
        SBStudentTab_Notes = 32768,
        SBStudentTab_Media = 65536,
        SBStudentTab_History = 131072
    }
}
