/*
 * Gives each financial aid tab a distinct bit from 1 to 32 so tabs combine by OR; all six make 63.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("A8CBDBD5-E647-4C02-9436-05835F97FDAB")]
    public enum SBFinancialAidTabBits
    {
        SBFinancialAidTab_FinancialAid = 1,
        SBFinancialAidTab_GLDistribution = 2,
        SBFinancialAidTab_DistributeTo = 4,
        SBFinancialAidTab_Schedule = 8,
        SBFinancialAidTab_AttributesNotes = 16,
        SBFinancialAidTab_ApplyTo = 32
    }
}
