/*
 * Declares a dual COM interface for a document hosted inside an IBBHostedApp. Init takes the app
 * and optional arguments, and Load takes an IDispatch document object. It exposes read-only
 * Application, URL, ProgID and ObjectModel properties, a QueryUnload with an in/out cancel flag,
 * and CloseDown.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[Guid("41079A30-791C-11D4-A6C1-00B0D0273C9F")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IBBHostedDoc
{
    /// <summary>
    /// vArgs is an optional in/out VARIANT, so the component can return data through it as well as
    /// read it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    int Init([In, MarshalAs(UnmanagedType.Interface)] IBBHostedApp oApp, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object vArgs);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void Load([In, MarshalAs(UnmanagedType.IDispatch)] object oDoc);

    [DispId(1745027073)]
    IBBHostedApp Application
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    [DispId(1745027072)]
    string URL
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void QueryUnload([In, Out] ref bool bCancel, [In] bool bHostIsUnloading);

    [DispId(1745027079)]
    string ProgID
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    void CloseDown();

    /// <summary>
    /// ObjectModel comes back as IDispatch, so callers reach its members late-bound.
    /// </summary>
    [DispId(1745027078)]
    object ObjectModel
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        get;
    }
}
