/*
 * Default account kinds numbered 1 to 25 under a fixed COM GUID, each name carrying a prefix such
 * as AP, FA or GL. The numbers do not group by prefix. AP runs 1 to 4 and again at 15, AR sits at
 * 12 to 14 and 19, PY at 20 to 21 and SB at 22 to 25. So a prefix cannot be found from a numeric
 * range.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("517ABE85-9F6F-436A-912A-D990CD789AF6")]
    public enum EDefaultAccountTypes
    {
        EDefaultAccountType_AP_POEncumbrance = 1,
        EDefaultAccountType_AP_Summary = 2,
        EDefaultAccountType_AP_Discount = 3,
        EDefaultAccountType_AP_Suspense = 4,
        EDefaultAccountType_FA_AccumDepr = 5,
        EDefaultAccountType_FA_DeprExpense = 6,
        EDefaultAccountType_FA_Disposal_Gain = 7,
        EDefaultAccountType_FA_Disposal_Loss = 8,
        EDefaultAccountType_FA_Credit = 9,
        EDefaultAccountType_FA_Reclassification = 10,
        EDefaultAccountType_FA_Disposal_Proceeds_Account = 11,
        EDefaultAccountType_AR_Summary = 12,
        EDefaultAccountType_AR_Discount = 13,
        EDefaultAccountType_AR_Reclassification = 14,
        EDefaultAccountType_AP_GSTRebate = 15,
        EDefaultAccountType_GL_UnrealizedCurrencyGain = 16,
        EDefaultAccountType_GL_UnrealizedCurrencyLoss = 17,
        EDefaultAccountType_GL_CurrencyTranslationRounding = 18,
        EDefaultAccountType_AR_UnappliedPayment = 19,
        EDefaultAccountType_PY_Summary = 20,
        EDefaultAccountType_PY_Reclassification = 21,
        EDefaultAccountType_SB_Summary = 22,
        /// <summary>
        /// FHidden hides SB_Discount from type-library browsing, but 23 remains a valid value
        /// between SB_Summary and SB_Reclassification.
        /// </summary>
        [TypeLibVar((short)TypeLibVarFlags.FHidden)] EDefaultAccountType_SB_Discount = 23,
        EDefaultAccountType_SB_Reclassification = 24,
        EDefaultAccountType_SB_UnappliedPayment = 25
    }
}
