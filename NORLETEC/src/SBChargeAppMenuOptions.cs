/*
 * Numbers the five charge application menu options 0 to 4, with add all as 0, the enum's default
 * value.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4254777C-C014-499E-B61E-03F93DD1E16B")]
    public enum SBChargeAppMenuOptions
    {
        SBChargeAppMenuOption_AddAll = 0,
        SBChargeAppMenuOption_SelectAdditional = 1,
        SBChargeAppMenuOption_SelectOther = 2,
        SBChargeAppMenuOption_AssignUnapplied = 3,
        SBChargeAppMenuOption_UnapplyandHide = 4
    }
}
