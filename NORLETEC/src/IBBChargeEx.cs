/*
 * Declares a dual COM interface for charge objects. It covers applying and unapplying credits,
 * reading the distribution and payer distribution, copying GL distributions, and several flags.
 * InitFast takes a session context and a helper object, both by reference. Properties and methods
 * share one DispId space, so each DispId must stay unique, and members must keep their declared
 * order to match the vtable.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

/// <summary>
/// ComConversionLoss marks that some type-library information could not be expressed in these
/// managed signatures.
/// </summary>
[Guid("0C93CCA4-8EFE-430d-A964-4572EC96E0E0")]
[InterfaceType(ComInterfaceType.InterfaceIsDual)]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComConversionLoss]
[ComImport]
public interface IBBChargeEx
{
    /// <summary>
    /// Returned as a late-bound IDispatch object rather than a typed interface, so callers reach
    /// its members through dynamic or reflection calls.
    /// </summary>
    [DispId(1745027073)]
    object PayerDistribution
    {
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        get;
    }

    /// <summary>
    /// lPayerID is optional with no default-value attribute, so a C# caller that omits it passes 0.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    void AutoApply([In][Optional] int lPayerID);

    /// <summary>
    /// Indexer keyed by a plain int field constant and returning an int. It has only a getter, so
    /// the values are read-only from here.
    /// </summary>
    [IndexerName("StaticEntryField")]
    [DispId(1745027072)]
    int this[[In] int lFieldConstant]
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void UnapplyAllCredit();

    [DispId(1745027076)]
    bool SavingFromApplication
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        get;
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        set;
    }

    /// <summary>
    /// The two trailing flags default to false. The session context and the helper are both passed
    /// by reference, and the helper is marshalled as IDispatch, so a late-bound automation object
    /// is expected.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    void InitFast([In][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In][MarshalAs(UnmanagedType.IDispatch)] ref object oHelper, [In][Optional][DefaultParameterValue(false)] bool bInitFields, [In][Optional][DefaultParameterValue(false)] bool bLinkedSalesTax);

    [DispId(1610809350)]
    IBBDistributions Distribution
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809351)]
    void LoadedFromPayment([In][Optional][DefaultParameterValue(false)] bool bLoaded);

    [DispId(1745027080)]
    EST_BillingItemOverlimitAction OverLimitAction
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027080)]
        get;
    }

    [DispId(1745027081)]
    bool ChargeAdjusted
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        get;
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        set;
    }

    /// <summary>
    /// A setter declared as a method, taking the parent schedule object by reference. It has no
    /// matching getter, so the value can be set but not read back.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809360)]
    void set_ParentScheduleObject([In][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject value);

    /// <summary>
    /// bForceRefresh is optional without a default attribute, so omitting it passes false.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027089)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IBBUICollection UnappliedCreditsPayments([In][Optional] bool bForceRefresh);

    /// <summary>
    /// Only the source distributions and the default account are required. The eight flags all
    /// default to false, so a caller who passes none gets the behaviour with every option off.
    /// Passing flags by position depends on this exact order.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027090)]
    void CopyGLDistribution([In][MarshalAs(UnmanagedType.Interface)] ref IBBDistributions oSourceDists, [In][MarshalAs(UnmanagedType.BStr)] string sDefaultAcct, [In][Optional][DefaultParameterValue(false)] bool bCopyDBKeys, [In][Optional][DefaultParameterValue(false)] bool bSkipSecondary, [In][Optional][DefaultParameterValue(false)] bool bCopyAmount, [In][Optional][DefaultParameterValue(false)] bool bStoreDBKeys, [In][Optional][DefaultParameterValue(false)] bool bMarkAsExisting, [In][Optional][DefaultParameterValue(false)] bool bHandleRounding, [In][Optional][DefaultParameterValue(false)] bool bCopySecondaryTranDist, [In][Optional][DefaultParameterValue(false)] bool bPrimaryIsDebit);

    /// <summary>
    /// TypeLibFunc(64) is the hidden flag, so this write-only property is left out of type browsers
    /// but can still be called.
    /// </summary>
    [DispId(1745027091)]
    bool DoNotAdjustDistributionAmount
    {
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027091)]
        [TypeLibFunc(64)]
        set;
    }

    /// <summary>
    /// Also hidden. It takes an sLicKey string, a transaction ID and a credit type.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027092)]
    [TypeLibFunc(64)]
    void ApplySpecificTransaction([In][MarshalAs(UnmanagedType.BStr)] string sLicKey, [In] int lTransactionID, [In] EST_SBCreditTypes lTranType);
}
