/*
 * Declares the managed view of a dual COM collection of CPYLocalExemption objects. It supports
 * adding, counting, membership tests by ID, lookup, key listing, removal, enumeration and three
 * transaction calls. Item has DispId 0 and is named by DefaultMember, so late-bound callers can
 * index the collection directly. The nine restricted members come first and fix the vtable slot of
 * every member after them.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Reflection;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Collections;

namespace NORLETEC;

[ComImport]
[DefaultMember("Item")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("5bebcb74-8bea-4300-b80f-efebc16de73b")]
public interface _CPYLocalExemptions : IEnumerable
{
    /// <summary>
    /// These are kept only for their vtable position. Moving or dropping any of Missing7 through
    /// Missing15 shifts Add and all later members onto the wrong server methods.
    /// </summary>
    [DispId(1610743808)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing7();

    [DispId(1610743809)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing8();

    [DispId(1610743810)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing9();

    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [DispId(1610743811)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Missing10();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743812)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing11();

    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743813)]
    void Missing12();

    [DispId(1610743814)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing13();

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(1610743815)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing14();

    [DispId(1610743816)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    void Missing15();

    /// <summary>
    /// Takes no arguments, so the returned element starts with whatever state the server gives it.
    /// </summary>
    [DispId(1610809356)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    CPYLocalExemption Add();

    [DispId(1610809357)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    int Count();

    [DispId(1610809360)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    bool IsMember([In] int lID);

    /// <summary>
    /// vIndex is marshaled as a VARIANT, so it can carry an int, a string or another variant type.
    /// Which kinds are accepted is decided by the server. Being DispId 0, this is the collection's
    /// value member.
    /// </summary>
    [DispId(0)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    CPYLocalExemption Item(
        [In][MarshalAs(UnmanagedType.Struct)] object vIndex);

    /// <summary>
    /// The result is a VARIANT unwrapped into object, so callers must check its runtime type before
    /// use.
    /// </summary>
    [DispId(1610809362)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object Keys();

    /// <summary>
    /// DispId -4 is the standard new-enumerator member. The custom marshaler wraps the returned
    /// IEnumVARIANT as an IEnumerator so foreach works. The new modifier hides
    /// IEnumerable.GetEnumerator with this marshaled version.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [DispId(-4)]
    [TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof (EnumeratorToEnumVariantMarshaler), MarshalCookie = "")]
    new IEnumerator GetEnumerator();

    /// <summary>
    /// Takes a VARIANT, so callers may pass an object or a scalar value. A failing HRESULT is
    /// thrown as an exception.
    /// </summary>
    [DispId(1610809367)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Remove([In][MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);

    /// <summary>
    /// None of the three transaction calls takes or returns a token, so any open transaction is
    /// held on the collection object between calls.
    /// </summary>
    [DispId(1610809370)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void BeginCollectionTransaction();

    [DispId(1610809371)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void CommitCollectionTransaction();

    [DispId(1610809372)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void RollbackCollectionTransaction();
}
