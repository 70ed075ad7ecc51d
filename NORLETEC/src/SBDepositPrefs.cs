/*
 * Numbers five deposit preference keys 1 to 5: default bank, transaction and entry dates, post
 * status and post date.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("BD9DC4C0-28A7-4F05-9496-A2BCEAD8DEDF")]
    public enum SBDepositPrefs
    {
        SBDepositDefaultBank = 1,
        SBDepositTransactionDate = 2,
        SBDepositEntryDate = 3,
        SBDepositPostStatus = 4,
        SBDepositPostDate = 5
    }
}
