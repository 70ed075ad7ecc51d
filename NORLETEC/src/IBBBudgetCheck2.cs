/*
 * Declares a dual COM interface, bound by its GUID, through which managed code reads budget-check
 * amounts and asks whether a budget exists for an account, a project or a code within a
 * distribution. The COM interop layer supplies each member, so every call goes straight to the COM
 * object. Members must keep their declared order, because that order fixes the vtable slots the
 * COM object is reached through.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("02B80FA9-AE1B-447a-9A19-12240C536A74")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBBudgetCheck2
{
    /// <summary>
    /// Indexed by a distribution-field enum constant. The Currency marshalling turns the COM
    /// CURRENCY value (a 64-bit integer scaled by 10,000) into a decimal, so results carry at most
    /// four decimal places.
    /// </summary>
    [IndexerName("DistributionFields")]
    [DispId(1745027075)]
    decimal this[[In] EBudgetCheckDistributionFields lFieldConstant]
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Currency)]
        get;
    }

    /// <summary>
    /// The distribution is passed by reference in both directions, so the COM side may replace the
    /// caller's reference.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027074)]
    [return: MarshalAs(UnmanagedType.Currency)]
    decimal get_TransactionDistributionFields([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBTranDistribution oTranDist, [In] EBudgetCheckTransDistributionFields lFieldConstant);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027073)]
    bool get_BudgetExistsForAccount([In][Optional][DefaultParameterValue(false)] bool bCreditAccountNumber);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027072)]
    bool get_BudgetExistsForProjectinDistribution([In] int lProjectID, [In][Optional][DefaultParameterValue(false)] bool bCreditAccountNumber);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027076)]
    bool get_BudgetExistsForTCodeinDistribution([In] int lTCodeID, [In][Optional][DefaultParameterValue(false)] bool bCreditAccountNumber);

    /// <summary>
    /// Same signature as the non-grant variant but a different DispId, so late-bound callers reach
    /// a separate method.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027077)]
    [return: MarshalAs(UnmanagedType.Currency)]
    decimal get_TransactionDistributionFieldsForGrants([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBTranDistribution oTranDist, [In] EBudgetCheckTransDistributionFields lFieldConstant);
}
