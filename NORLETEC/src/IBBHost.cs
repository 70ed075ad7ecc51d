/*
 * Declares a hidden dual COM interface for the host side. It exposes a named property store with
 * defaults, the session context, a data object, a status reporter and a settable active document.
 * Property is an indexed COM property, so it appears as paired get_Property and set_Property
 * methods that share one DispId rather than as a C# property.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("EAC7A171-FF3F-11D3-90E3-00C04F37AA48")]
public interface IBBHost
{
    /// <summary>
    /// The result and the default both travel as VARIANTs. vDefault is in/out, so the component can
    /// change the caller's variable.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(1745027074)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object get_Property([In, MarshalAs(UnmanagedType.BStr)] string sPropName, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vDefault);

    /// <summary>
    /// The value to store comes last, after the name and the default, because COM places a
    /// property-put value after the index arguments.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(1745027074)]
    void set_Property([In, MarshalAs(UnmanagedType.BStr)] string sPropName, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vDefault, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0780);

    [DispId(1745027073)]
    IBBSessionContext SessionContext
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }

    [DispId(1745027072)]
    object DataObject
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        get;
    }

    /// <summary>
    /// Each argument is optional, so a caller may pass only the text. Omitted ints arrive as zero.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void Status([In, Optional, MarshalAs(UnmanagedType.BStr)] string sText, [In, Optional] int lProgress, [In, Optional] int lProgessMax);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void Activate([In] bool bAdvance);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    void DocumentShown([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDocument oDoc);

    [DispId(1745027081)]
    IBBDocument ActiveDocument
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027081)]
        [param: In]
        [param: MarshalAs(UnmanagedType.Interface)]
        set;
    }
}
