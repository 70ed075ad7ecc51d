/*
 * Declares a dual COM interface with a mix of calls and properties: a query call, an auto-apply
 * call, a payment-system default call, read/write boolean flags, an owner ID, and a late-bound
 * component handle. Every member forwards to the component identified by the Guid, and the
 * interface keeps no state of its own. Get and set accessors of each property share one DispId, so
 * each pair forms a single COM property. Keep the declaration order, because it fixes the vtable
 * slots for early-bound calls.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [Guid("14293FCC-7810-4400-9616-1CC72E4EB137")]
    [TypeLibType((short)4288)]
    public interface IBBPaymentHeaderEx
    {
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool HasAdvanceDepositWithGeneratedCredits();

        /// <summary>
        /// TranType is an Optional enum; when omitted it arrives as the enum's zero value.
        /// </summary>
        [DispId(1611137025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AutoApplyTransaction([In] int TransactionID, [In, Optional] bbMetaObjects TranType);

        [DispId(1611137026)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DefaultPaymentSystem([In] int System);

        /// <summary>
        /// VoidIsActive, SkipAutoApply and DeferAutoApply are independent read/write booleans. The
        /// interface itself imposes no relation between them.
        /// </summary>
        [DispId(1745027073)]
        bool VoidIsActive
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027074)]
        bool SkipAutoApply
        {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027075)]
        bool DeferAutoApply
        {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027076)]
        int FormOwnerID
        {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// The getter returns an IDispatch pointer typed as object, so its members can be reached
        /// only by late binding, for example through dynamic.
        /// </summary>
        [DispId(1745027077)]
        object BaseComponent
        {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Both accessors are hidden in the type library but remain callable from .NET.
        /// </summary>
        [DispId(1745027078)]
        bool AutoApplyDeferred
        {
            [DispId(1745027078)]
            [TypeLibFunc((short)64)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027078)]
            [TypeLibFunc((short)64)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
