/*
 * Numbers twelve general preference keys 1 to 12: three transaction client IDs, four receipt field
 * IDs, default category and item, trade discount mode, default application post date and schedule
 * balance display.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E4CA645F-8C12-4E16-A00D-661E5436E0B9")]
    public enum SBGeneralPrefs
    {
        SBGeneralTransClientID1 = 1,
        SBGeneralTransClientID2 = 2,
        SBGeneralTransClientID3 = 3,
        SBGeneralReceiptFldID1 = 4,
        SBGeneralReceiptFldID2 = 5,
        SBGeneralReceiptFldID3 = 6,
        SBGeneralReceiptFldID4 = 7,
        SBGeneralTransDefaultCategory = 8,
        SBGeneralTransDefaultItem = 9,
        SBGeneralTradeDiscountMode = 10,
        SBDefaultApplicationPostDate = 11,
        SBGeneralShowSchedBalance = 12
    }
}
