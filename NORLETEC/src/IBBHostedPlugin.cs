/*
 * Declares a dual COM interface for a plugin whose methods are named as notifications. OnInit
 * receives the hosted app, OnLoad an IDispatch document, OnQueryUnload an in/out cancel flag, and
 * OnClosedown no arguments. URL and ProgID are read-only BSTR properties.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[Guid("41079A32-791C-11D4-A6C1-00B0D0273C9F")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IBBHostedPlugin
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809344)]
    void OnInit([In, MarshalAs(UnmanagedType.Interface)] IBBHostedApp oApp);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void OnLoad([In, MarshalAs(UnmanagedType.IDispatch)] object oDoc);

    /// <summary>
    /// bCancel is passed by reference, so any change the plugin makes to it is visible to the
    /// caller when the call returns.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    void OnQueryUnload([In, Out] ref bool bCancel, [In] bool bHostIsUnloading);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void OnClosedown();

    [DispId(1745027076)]
    string URL
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [DispId(1745027077)]
    string ProgID
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027077)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
}
