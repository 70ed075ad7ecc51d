/*
 * Declares a dual COM interface that FHidden keeps out of type-library browsers. It maps an
 * integer type code to an EEltelixSystems value and answers, for a given code, whether a product
 * is installed.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("1EB6B8F9-C162-4800-9FBE-EE54A09DA573")]
public interface IBBGlobalChangeHelper
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    EEltelixSystems SystemfromGCType([In] int lGCType);

    /// <summary>
    /// oSC is passed by reference in both directions, so the component may replace the caller's
    /// session-context reference.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void CloseDown();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    bool ProductInstalled([In] int lGCType);
}
