/*
 * Declares a dual COM interface for the user-interface side of a component. It is initialised with
 * a session context and a system value, returns two description strings marshaled as BSTRs, shows
 * its UI, exposes a boolean UIHasData and returns a data object.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[Guid("3D4519C3-18B0-4B5F-966F-74A8B1DBAA6D")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IBBGlobalAddProcessUI
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809344)]
    void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In] EEltelixSystems lSystem);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void CloseDown();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string Description();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string DescriptionInformation();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void ShowUI();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    bool UIHasData();

    /// <summary>
    /// The data object is returned as an IDispatch reference, so the caller can use it late-bound
    /// without knowing its concrete interface.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809350)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object DataObject();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809351)]
    void SetObjectType([In] bbDataObjConstants lObjectMetaID);
}
