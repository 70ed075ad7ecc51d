/*
 * Declares a dual COM interface for an application hosted by an IBBAppHost. Init hands it the host
 * and optional arguments, Activate and Deactivate switch it, QueryUnload takes an in/out cancel
 * flag, and System returns an IBBAppHost. Init, Activate and HandleCommandLine return integers
 * whose meaning the component defines.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[Guid("41079A2F-791C-11D4-A6C1-00B0D0273C9F")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IBBHostedApp
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    int Init([In, MarshalAs(UnmanagedType.Interface)] IBBAppHost oHost, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object vArgs);

    /// <summary>
    /// A C# caller that omits bDoDefaultProcessing passes true.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    int Activate([In] bool bDoDefaultProcessing = true);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void Deactivate();

    [DispId(1745027072)]
    IBBAppHost System
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    /// <summary>
    /// bCancel is in/out: the component can overwrite it, and the caller reads the new value after
    /// the call. bHostIsUnloading is input only.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void QueryUnload([In, Out] ref bool bCancel, [In] bool bHostIsUnloading);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    void CloseDown();

    [DispId(1745027078)]
    string ProgID
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809351)]
    int HandleCommandLine([In, Out, MarshalAs(UnmanagedType.Struct)] ref object vArgs);
}
