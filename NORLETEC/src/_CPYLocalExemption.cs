/*
 * Declares the managed view of a dual COM interface whose only callable member is an integer
 * property, read and written per field constant from EPYLOCALEXEMPTIONSFields. Calls go through
 * the COM object's vtable in declaration order. The nine restricted members ahead of the accessors
 * therefore fix where the accessors sit.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC;

[ComImport]
[Guid("36025de4-01a2-40ca-b122-73c63a9f2f08")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface _CPYLocalExemption
{
    /// <summary>
    /// Missing7 through Missing15 are restricted, PreserveSig, void and take no arguments.
    /// PreserveSig stops a failing HRESULT from becoming an exception, and with a void return any
    /// result is dropped. Their position is what matters: removing or reordering any of them shifts
    /// every later vtable slot, and calls to the accessors would reach the wrong server methods.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743808)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing7();

    [DispId(1610743809)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing8();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743810)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing9();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743811)]
    void Missing10();

    [DispId(1610743812)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing11();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743813)]
    void Missing12();

    [DispId(1610743814)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing13();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743815)]
    void Missing14();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743816)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing15();

    /// <summary>
    /// These are plain methods, not a C# property, because the property takes an argument, the
    /// field constant. Getter and setter share one DispId, so late-bound callers see a single
    /// property with get and put. Without PreserveSig, a failing HRESULT here is thrown as an
    /// exception.
    /// </summary>
    [SpecialName]
    [DispId(1745027120)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    int get_StaticEntryField(
        [In] EPYLOCALEXEMPTIONSFields lFieldConstant);

    /// <summary>
    /// Writes the int for the given field constant. It must stay directly after the getter so the
    /// vtable order keeps matching the server.
    /// </summary>
    [SpecialName]
    [DispId(1745027120)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void set_StaticEntryField(
        [In] EPYLOCALEXEMPTIONSFields lFieldConstant, 
        [In] int pbsEntryField2);
}
