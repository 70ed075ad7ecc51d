/*
 * Declares a read-only dual COM interface with five string properties. Interop converts each
 * getter's BSTR to a managed string, and because no setters exist, callers can only read the
 * values.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("41079A2C-791C-11D4-A6C1-00B0D0273C9F")]
public interface IBBHeaderInfo
{
    /// <summary>
    /// The property and its getter carry the same DispId, so a late-bound caller that reads Caption
    /// by dispatch id reaches this getter.
    /// </summary>
    [DispId(1745027076)]
    string Caption
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [DispId(1745027075)]
    string Name
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [DispId(1745027074)]
    string Description
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [DispId(1745027073)]
    string Image
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [DispId(1745027072)]
    string Group
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
}
