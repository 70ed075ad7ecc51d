/*
 * Assigns each project tab its own power of two, so a set of tabs fits in one integer, e.g.
 * Budgets | Notes = 4 + 128 = 132.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("BF047709-8BBB-4F27-BC56-CCC54E05A4B1")]
    public enum ProjectTabBits
    {
        ProjectTab_Projects = 1,
        ProjectTab_Attributes = 2,
        ProjectTab_Budgets = 4,
        ProjectTab_Activity = 8,
        /// <summary>
        /// No member uses 16; the values jump from 8 to 32 here.
        /// </summary>
        ProjectTab_Media = 32,
        ProjectTab_Actions = 64,
        ProjectTab_Notes = 128,
        ProjectTab_History = 256,
        ProjectTab_AcctRestrict = 512,
        ProjectTab_IndirectCosts = 1024
    }
}
