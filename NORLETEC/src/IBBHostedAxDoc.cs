/*
 * Declares a dual COM interface for a document loaded into an IBBHostedApp. Load takes the app and
 * optional in/out arguments and returns an integer, QueryUnload can change the caller's bCancel
 * flag, and Unload takes no arguments.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[Guid("41079A33-791C-11D4-A6C1-00B0D0273C9F")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IBBHostedAxDoc
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809344)]
    int Load([In, MarshalAs(UnmanagedType.Interface)] IBBHostedApp oApp, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object vArgs);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void QueryUnload([In, Out] ref bool bCancel, [In] bool bHostIsUnloading);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    void Unload();
}
