/*
 * Specific rule codes 1 to 9 for default accounts under a fixed COM GUID. The warning rules enum
 * also starts at 1, so value 1 means AccountMustExist here but CreateAccount there; keep the enum
 * type together with the number.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("80521090-8F62-4D5B-8C16-41E725FC79FA")]
    public enum EDefaultAcctsSpecificRules2
    {
        EDefaultAccounts_SpecificRules2_AccountMustExist = 1,
        EDefaultAccounts_SpecificRules2_AccountMustBeActive = 2,
        EDefaultAccounts_SpecificRules2_ValidAccountSegment = 3,
        EDefaultAccounts_SpecificRules2_NoUnpostedTransactions = 4,
        EDefaultAccounts_SpecificRules2_FundCannotRequireProjectsOrTC = 5,
        EDefaultAccounts_SpecificRules2_ARReclassificationAllowed = 6,
        EDefaultAccounts_SpecificRules2_SimpleARSystemCompatible = 7,
        EDefaultAccounts_SpecificRules2_FundCannotRequireSegments = 8,
        EDefaultAccounts_SpecificRules2_DoNotAllowGLAccountNumber = 9
    }
}
