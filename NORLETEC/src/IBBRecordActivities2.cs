/*
 * Declares a dual, dispatchable, non-extensible COM interface whose members have no managed
 * bodies. The runtime forwards each call to the COM object behind the interface identified by the
 * Guid attribute. Members must stay in their declared order, because that order fixes the vtable
 * slots that early-bound calls use.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("45C3B3B3-B4F0-4CBA-9B2C-E5C5EFDE02F1")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBRecordActivities2
    {
        [DispId(1610809344)]
        string TempTableName
        {
            [DispId(1610809344)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This property is write-only, so a value once set cannot be read back through this
        /// interface.
        /// </summary>
        [DispId(1610809345)]
        bool RefreshOnlyAssignedToOrOwner
        {
            [DispId(1610809345)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// Currency marshaling carries the result as a COM CY, an integer scaled by 10,000, so at
        /// most four decimal places survive. For example, a CY of 123400 arrives as 12.34m.
        /// SumRemainingByObjectType below returns its result the same way.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal SumAmountByObjectType([In] bbMetaObjects eType);

        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal SumRemainingByObjectType([In] bbMetaObjects eType);
    }
}
