/*
 * Declares a hidden, dual COM interface with three read-only values: a sorted collection of custom
 * tabs, a ValueSet string and a Text string. The interface declares no setters or methods, so
 * values can only be read through it.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("AB60F731-6A00-11D4-9080-00C04F6501E7")]
    [TypeLibType(4304)]
    [ComImport]
    public interface IBBReportCustomForm
    {
        /// <summary>
        /// The tabs come back as an IBBSortedCollection interface, and the interface gives no way
        /// to replace the collection.
        /// </summary>
        [DispId(1745027073)]
        IBBSortedCollection CustomTabs
        {
            [DispId(1745027073)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027072)]
        string ValueSet
        {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027074)]
        string Text
        {
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
