/*
 * Declares a dual COM collection interface for payment distributions. It is initialised with a
 * session context and a parent object, and exposes save, validate, close-down, transaction and
 * distribution calls, all forwarded to the component. Members are listed out of DispId order, and
 * that is harmless because late-bound calls use DispIds. Early-bound calls, however, use the
 * declaration order as vtable slots, so members must not be reordered. Money arguments cross as
 * COM CURRENCY with four decimal places.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [TypeLibType((short)4288)]
    [Guid("279D7049-2542-473F-A9B6-35723C885E88")]
    public interface IBBPaymentDistributions : System.Collections.IEnumerable
    {
        /// <summary>
        /// The DispIds jump around from here on, so look members up by DispId, not by position.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Save();

        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Validate();

        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();

        /// <summary>
        /// Both arguments are ref interface pointers, so the component can replace the caller's
        /// references during Init.
        /// </summary>
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init(
            [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext,
            [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent);

        [DispId(1745027073)]
        bool Dirty
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool HasSavedApplications();

        [DispId(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();

        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();

        [DispId(1610809358)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RollbackCollectionTransaction();

        /// <summary>
        /// Read-only from .NET: only a getter is declared, so transaction state cannot be forced
        /// from managed code.
        /// </summary>
        [DispId(1610809359)]
        bool InTransaction
        {
            [DispId(1610809359)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateOwnerIDs([In] int lID);

        [DispId(1610809371)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal AmountDistributed();

        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.Currency)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        decimal TotalAmountApplied();

        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadDefaultPayees();

        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Count();

        /// <summary>
        /// The Optional bFromDB is passed as false when omitted.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveAll(
            [In, Optional] bool bFromDB);

        /// <summary>
        /// cTotal is rounded into CURRENCY scale before the call, so 100.00005 is rounded to four
        /// places (100.0000 or 100.0001) before the component ever sees it.
        /// </summary>
        [DispId(1610809435)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeEvenlyInternal([In, MarshalAs(UnmanagedType.Currency)] decimal cTotal);

        [DispId(1610809434)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeTotalByPercentage([In, MarshalAs(UnmanagedType.Currency)] decimal cTotal);

        [DispId(1610809436)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject Add();

        /// <summary>
        /// This is the standard DispId -4 enumerator, adapted by the custom marshaler so foreach
        /// over this collection yields the component's items.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc((short)64)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler,
            MarshalTypeRef = typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [MethodImpl(MethodImplOptions.InternalCall)]
        new System.Collections.IEnumerator GetEnumerator();

        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);

        [DispId(1610809437)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeTotalAndKeepAppliedAmount([In, MarshalAs(UnmanagedType.Currency)] decimal cTotal);

        /// <summary>
        /// This member is hidden in the type library. lExcludeAdvanceDepositID is Optional and
        /// defaults to 0 when omitted.
        /// </summary>
        [DispId(1610809438)]
        [TypeLibFunc((short)64)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeTotalForCreatingAdvanceDeposit(
            [In, MarshalAs(UnmanagedType.Currency)] decimal cTotal,
            [In, Optional] int lExcludeAdvanceDepositID);

        /// <summary>
        /// The property is write-only: only a hidden setter is declared, so .NET callers cannot
        /// read the value back.
        /// </summary>
        [DispId(1610809439)]
        bool DistributionAlreadyAdjusted
        {
            [DispId(1610809439)]
            [TypeLibFunc((short)64)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
