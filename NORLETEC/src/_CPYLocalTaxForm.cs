/*
 * Declares the managed view of a dual COM form object tied to a local tax record. It holds the
 * record as an IBBDataObject, receives a session context through Init, and shows or copies the
 * form. The three restricted members first fix the vtable slots of the members that follow.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC;

[ComConversionLoss]
[ComImport]
[Guid("e3eb314d-f0ca-45c1-bd7c-3b759c3c7d8a")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface _CPYLocalTaxForm
{
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743808)]
    void Missing7();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743809)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing8();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743810)]
    void Missing9();

    /// <summary>
    /// The interface declares no C# property, so callers call these accessors directly. Both share
    /// one DispId and form one property for late-bound callers.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1745027078)]
    [SpecialName]
    [return: MarshalAs(UnmanagedType.Interface)]
    IBBDataObject get_LocalTaxObject();

    /// <summary>
    /// The setter needs a ref variable, and since the reference is In and Out, the server may
    /// replace the caller's reference.
    /// </summary>
    [DispId(1745027078)]
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void set_LocalTaxObject(
        [In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject pbLocalTaxObject);

    [DispId(1610809355)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void CloseDown();

    [DispId(1610809356)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);

    /// <summary>
    /// bModal is false when omitted. The other three parameters are optional references in both
    /// directions. bOKClicked is written back through its reference, so pass a variable to read the
    /// result.
    /// </summary>
    [DispId(1610809358)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void ShowForm(
        [In][Optional][DefaultParameterValue(false)] bool bModal,
        [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn,
        [In][Out][Optional][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer,
        [In][Out][Optional] ref bool bOKClicked);

    /// <summary>
    /// Has the same parameters and default as ShowForm but its own DispId, so it reaches a separate
    /// server method.
    /// </summary>
    [DispId(1610809359)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void CopyForm(
        [In][Optional][DefaultParameterValue(false)] bool bModal, 
        [In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, 
        [In][Out][Optional][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, 
        [In][Out][Optional] ref bool bOKClicked);

    /// <summary>
    /// Returns its bool directly instead of through a reference, and takes only the optional object
    /// to center on.
    /// </summary>
    [DispId(1610809360)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool ShowFormOKCancel([In][Out][Optional][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
}
