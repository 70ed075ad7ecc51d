/*
 * Declares a dual COM interface for a single check record. It exposes the address, phones and
 * distributions as typed child interfaces, plus a field indexer and read-only CheckType and
 * SystemMask values. IBBChecks.Item returns objects of this type.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("1345A081-2556-11D5-92DF-00C04F648983")]
[InterfaceType(ComInterfaceType.InterfaceIsDual)]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBCheck
{
    [DispId(1745027078)]
    IBBAddress Address
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        get;
    }

    [DispId(1745027076)]
    IBBPhonesAPI Phones
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        get;
    }

    [DispId(1745027077)]
    IBBDistributions Distributions
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027077)]
        get;
    }

    /// <summary>
    /// Field values are read and written as VARIANTs (UnmanagedType.Struct), so the boxed type of a
    /// value depends on the field constant and callers must cast accordingly.
    /// </summary>
    [IndexerName("Fields")]
    [DispId(1745027074)]
    object this[[In] ECHECKSFields lFieldConstant]
    {
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        set;
    }

    /// <summary>
    /// Read-only here. IBBChecks.Init takes the same EST_CheckTypes enum when loading a collection.
    /// </summary>
    [DispId(1745027073)]
    EST_CheckTypes CheckType
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        get;
    }

    /// <summary>
    /// A system mask exposed as the EEltelixSystems enum.
    /// </summary>
    [DispId(1745027075)]
    EEltelixSystems SystemMask
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        get;
    }
}
