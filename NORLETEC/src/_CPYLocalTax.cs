/*
 * Declares the managed view of a dual COM object for a local tax record. It covers validation,
 * distribution access per EPYTaxDistributions value, copying from another record, and checks
 * before add, delete, save and load. Fifteen restricted members ahead of Validate fix the vtable
 * slot of every callable member. The checks return a bool and report a reason through optional
 * by-reference parameters. A member without PreserveSig turns a failing HRESULT into a thrown
 * exception.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("26e39e7f-4c5a-47fc-9549-9a5912df46d6")]
public interface _CPYLocalTax
{

    /// <summary>
    /// Missing7 through Missing21 exist for their slot positions. Removing or reordering any of
    /// them misaligns Validate and every member after it.
    /// </summary>
    [DispId(1610743808)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing7();

    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743809)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing8();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743810)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing9();

    [DispId(1610743811)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing10();

    [DispId(1610743812)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing11();

    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743813)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing12();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743814)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing13();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743815)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing14();

    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743816)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing15();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743817)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing16();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743818)]
    void Missing17();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743819)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing18();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743820)]
    void Missing19();

    [DispId(1610743821)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing20();

    [DispId(1610743822)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing21();

    /// <summary>
    /// Returns nothing, so the only failure signal this call gives the caller is an exception
    /// raised from a failing HRESULT.
    /// </summary>
    [DispId(1610809411)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Validate();

    /// <summary>
    /// Returns a typed IBBDistributions that can be called early-bound. DistributionHelper, by
    /// contrast, returns a bare IDispatch that must be called late-bound, through dynamic or
    /// reflection. The two have separate DispIds.
    /// </summary>
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1745027111)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IBBDistributions get_Distribution(
        [In] EPYTaxDistributions lDistType);

    [SpecialName]
    [DispId(1745027110)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.IDispatch)]
    object get_DistributionHelper(
        [In] EPYTaxDistributions lDistType);

    /// <summary>
    /// The reference is marked both In and Out, so the server may replace it. The variable passed
    /// in can point to another object after the call.
    /// </summary>
    [DispId(1610809421)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void CopyFromLocalTax(
        [In][MarshalAs(UnmanagedType.Interface)][Out] ref CPYLocalTax oCopyFrom);

    /// <summary>
    /// Takes no arguments and reports only through its bool result.
    /// </summary>
    [DispId(1610809430)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool CheckForDistributions();

    /// <summary>
    /// CanAdd, CanBeDeleted, CanBeSaved and CanLoad follow one pattern. The bool answers the check,
    /// and lDeniedReason and sDeniedMsg come back by reference. Both are Optional, and because the
    /// interface is ComImport, C# lets callers omit them or pass them without ref. sDeniedMsg is
    /// marshaled as a BSTR in both directions.
    /// </summary>
    [DispId(1610809434)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool CanAdd(
        [In][Out][Optional] ref bbCantSaveReasons lDeniedReason,
        [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string sDeniedMsg);

    [DispId(1610809435)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool CanBeDeleted(
        [In][Out][Optional] ref bbCantSaveReasons lDeniedReason,
        [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string sDeniedMsg);

    [DispId(1610809436)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool CanBeSaved(
        [In][Out][Optional] ref bbCantSaveReasons lDeniedReason,
        [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string sDeniedMsg);

    /// <summary>
    /// Takes the ID by value ahead of the two optional by-reference values.
    /// </summary>
    [DispId(1610809437)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool CanLoad(
        [In] int lID,
        [In][Out][Optional] ref bbCantSaveReasons lDeniedReason,
        [In][Out][MarshalAs(UnmanagedType.BStr)][Optional] ref string sDeniedMsg);

    /// <summary>
    /// The int travels by reference in both directions, so the server may change it. Read it again
    /// after the call instead of relying on the value passed in.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610809438)]
    bool Isemplinked([In][Out] ref int lrecordtobedelted);
}
