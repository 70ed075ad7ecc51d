/*
 * Declares a hidden dual COM interface for budget copy settings. Boolean and year values are
 * written through explicit set_ methods that take the value by reference, and read back through
 * get_ methods that share their DispId. A group of read-only properties returns year and period
 * values as BSTR strings; SourceStartPeriod is the exception and returns an int. Because the
 * interface is dual and imported, members must keep their declared order to line up with the COM
 * vtable.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("27713248-2771-4f56-BD6D-04F214F120DE")]
[InterfaceType(ComInterfaceType.InterfaceIsDual)]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBBudgetCopy
{
    /// <summary>
    /// The setter takes its value by reference, as the type library declares it, so callers must
    /// pass a variable rather than a literal. The shared DispId pairs it with the getter below as
    /// one COM property.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void set_IncludeUnbudgetedProjects([In] ref bool __MIDL_0818);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    bool get_IncludeUnbudgetedProjects();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    void set_UpdateDuringCopy([In] ref bool __MIDL_0820);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    bool get_UpdateDuringCopy();

    /// <summary>
    /// Same by-reference setter pattern. Here the value is an int year, paired with get_StartYear
    /// through DispId 1610809347.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void set_StartYear([In] ref int __MIDL_0822);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    int get_StartYear();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void set_EndYear([In] ref int __MIDL_0824);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    int get_EndYear();

    /// <summary>
    /// Read-only and returned as a BSTR string, unlike the int StartYear and EndYear, so callers
    /// that need a number must parse the text.
    /// </summary>
    [DispId(1610809349)]
    string CopyEndYear
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        get;
    }

    [DispId(1610809350)]
    string CopyStartYear
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        get;
    }

    [DispId(1610809351)]
    string DestEndYear
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        get;
    }

    [DispId(1610809352)]
    string DestEndPeriod
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        get;
    }

    [DispId(1610809353)]
    string DestStartPeriod
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        get;
    }

    [DispId(1610809360)]
    string SourceEndYear
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        get;
    }

    /// <summary>
    /// Unlike the neighbouring period properties, this one comes back as an int, not a string.
    /// </summary>
    [DispId(1610809361)]
    int SourceStartPeriod
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809361)]
        get;
    }

    [DispId(1610809362)]
    string SourceEndPeriod
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809362)]
        get;
    }
}
