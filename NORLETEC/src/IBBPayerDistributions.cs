/*
 * Declares a dual COM collection interface that holds IBBDataObject items. It offers distribution,
 * totals, transaction calls and enumeration, with every call forwarded to the component behind the
 * Guid. It inherits IEnumerable, so foreach works through the DispId -4 enumerator below. Money
 * values cross as COM CURRENCY, so decimals are limited to four places, and the Optional
 * parameters may be omitted by C# callers. Members must stay in declaration order because that
 * order defines the vtable slots.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [Guid("DAAA43A5-B81C-48FC-BFD1-6AEDB71CEDC4")]
    [TypeLibType((short)4288)]
    public interface IBBPayerDistributions : System.Collections.IEnumerable
    {
        [DispId(1610809344)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadDefaultPayers();

        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeEvenly();

        /// <summary>
        /// The Currency return arrives as a scaled 64-bit integer converted to decimal, so a value
        /// such as 150.0001 is the finest step available.
        /// </summary>
        [DispId(1610809346)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal AmountDistributed();

        [DispId(1610809347)]
        bool PercentMode
        {
            [DispId(1610809347)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610809347)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// Both parameters are Optional, so a bare call passes lPayerID as 0 and
        /// bInactivePayersOnly as false.
        /// </summary>
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeRemainingToOwner(
            [In, Optional] int lPayerID,
            [In, Optional] bool bInactivePayersOnly);

        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal TotalAmountApplied();

        [DispId(1610809350)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject GetDistributionForPayer([In] int lPayerID);

        [DispId(1610809351)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject Add();

        /// <summary>
        /// vIndex travels as a VARIANT, so any value that fits in a VARIANT can be passed. The
        /// result is an interface pointer wrapped for .NET.
        /// </summary>
        [DispId(1610809352)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);

        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vIndex);

        /// <summary>
        /// TypeLibFunc flag 64 marks both accessors hidden in the type library. They stay callable
        /// from .NET but do not show in type-library browsers.
        /// </summary>
        [DispId(1610809354)]
        bool SavingFromApplication
        {
            [DispId(1610809354)]
            [TypeLibFunc((short)64)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610809354)]
            [TypeLibFunc((short)64)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// sDirtyApps is an in/out BSTR that is both Optional and ref, so the component may write
        /// text back into the caller's string variable.
        /// </summary>
        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool HasSavedApplications(
            [In, Optional] int lSkipAppID,
            [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDirtyApps);

        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal PercentDistributed();

        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Count();

        [DispId(1610809358)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal AmountToDistribute();

        /// <summary>
        /// DispId -4 is the standard new-enumerator slot. The custom marshaler turns the COM
        /// enumerator into a .NET IEnumerator, and the new keyword replaces the inherited
        /// IEnumerable member so the interop attributes apply.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc((short)64)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler,
            MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [MethodImpl(MethodImplOptions.InternalCall)]
        new System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// Begin, commit and rollback are three independent calls here, and nothing on the .NET
        /// side enforces their pairing or order.
        /// </summary>
        [DispId(1610809359)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();

        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();

        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RollbackCollectionTransaction();

        [DispId(1610809362)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject GetDistributionForTransactionsFor([In] int lTransactionsForID);

        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();

        /// <summary>
        /// This is HasSavedApplications with a third Optional flag. Omitting bIncludeDeleted passes
        /// false, so the call then differs from the older one only by whatever the component does
        /// with that argument.
        /// </summary>
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool HasSavedApplications2(
            [In, Optional] int lSkipAppID,
            [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDirtyApps,
            [In, Optional] bool bIncludeDeleted);
    }
}
