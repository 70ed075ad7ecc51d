/*
 * Numbers five payment and credit application menu options 0 to 4, matching the charge application
 * menu option values one for one; add all is 0, the default.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("91D9E5A4-666C-4585-B655-2B990275BBBE")]
    public enum SBPaymentCreditAppMenuOptions
    {
        SBPaymentCreditAppMenuOption_AddAll = 0,
        SBPaymentCreditAppMenuOption_SelectAdditional = 1,
        SBPaymentCreditAppMenuOption_SelectOther = 2,
        SBPaymentCreditAppMenuOption_AssignUnapplied = 3,
        SBPaymentCreditAppMenuOption_UnapplyandHide = 4
    }
}
