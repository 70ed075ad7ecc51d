/*
 * Declares two COM-imported classes, one returning CPYLocalTax items and one returning
 * CPYLocalTaxRate items, so .NET code can create the underlying COM objects with new and call them
 * like ordinary collections. Neither class has fields or method bodies: every member is an extern
 * call that the runtime forwards to the wrapped COM object, which holds all of the state. Each
 * class offers its members directly and again through explicit implementations of shared
 * collection and permission interfaces, so one COM object answers whichever interface a caller
 * holds. Enumerators are converted from COM enumeration to IEnumerator, so foreach can walk either
 * collection.
 */
namespace NORLETEC
{
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// The Guid is the COM class id that new activates, and FCanCreate marks the class as creatable; if
/// that id is not registered on the machine, construction fails with a COMException before any
/// member runs. ClassInterfaceType.None means no class interface is generated, so callers reach the
/// object only through the interfaces listed on the class.
/// </summary>
[ComImport, Guid("5DDF1024-79E4-4818-8524-25B943A080F2"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
public class CPYLocalTaxesClass : _CPYLocalTaxes, CPYLocalTaxes, IBBUICollection, IBBPermissionInfo, IEnumerable
{
    /// <summary>
    /// DispId -4 is the standard new-enum slot, so late-bound callers find the enumerator there;
    /// the custom marshaler wraps the returned COM enumeration as IEnumerator, so foreach works
    /// over this collection.
    /// </summary>
    [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    public virtual extern IEnumerator GetEnumerator();
    /// <summary>
    /// These restricted, hidden-from-browsing members exist so the class lines up with every member
    /// its imported interfaces declare; PreserveSig means any HRESULT the call returns is not
    /// turned into an exception.
    /// </summary>
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000)]
    public virtual extern void Missing7();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)]
    public virtual extern void Missing8();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020002), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing9();
    [DispId(0x60020003), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    public virtual extern void Missing10();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020004)]
    public virtual extern void Missing11();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020005), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing12();
    /// <summary>
    /// Returns a new item as an interface pointer from the COM object; the class itself keeps
    /// nothing, so the item lives wherever the COM side puts it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030008)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern CPYLocalTax Add();
    /// <summary>
    /// Count is a method rather than a property here, so it must be called with parentheses.
    /// </summary>
    [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int Count();
    /// <summary>
    /// Both object arguments are passed by reference in and out, so the COM side may replace the
    /// references the caller passed. The three trailing parameters are optional; bShowAllLocalTaxes
    /// defaults to false and the two strings travel as BSTRs.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000b)]
    public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sState, [Optional, In, DefaultParameterValue(false)] bool bShowAllLocalTaxes, [Optional, In, MarshalAs(UnmanagedType.BStr)] string sCriteriaForEffectiveLocals);
    /// <summary>
    /// DispId 0 makes Item the default member for late-bound callers. The index is marshaled as a
    /// VARIANT, so whatever value types the COM side accepts can be passed through object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern CPYLocalTax Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
    /// <summary>
    /// The keys come back as a VARIANT, so callers receive an object and must cast it to the shape
    /// the COM side returns.
    /// </summary>
    [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Struct)]
    public virtual extern object Keys();
    /// <summary>
    /// The argument is a VARIANT, so the same call can carry whichever kinds of value the COM side
    /// accepts for choosing the entry to remove.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)]
    public virtual extern void Remove([In, MarshalAs(UnmanagedType.Struct)] object vStatusOrKey);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030011)]
    public virtual extern void CloseDown();
    /// <summary>
    /// Begin, Commit and Rollback are three separate COM calls; any pairing between them is
    /// enforced by the COM object, not by this wrapper.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030014)]
    public virtual extern void BeginCollectionTransaction();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030015)]
    public virtual extern void CommitCollectionTransaction();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030016)]
    public virtual extern void RollbackCollectionTransaction();
    /// <summary>
    /// The answer comes back as the bool result; the reason code and the BSTR message are passed by
    /// reference so the COM side can write back why the action is denied. Both are optional, so
    /// callers that only need the yes or no can omit them.
    /// </summary>
    [DispId(0x6003001b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanAdd([Out, In, Optional] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// Unlike the other permission checks this one also takes a parent id, passed in only,
    /// identifying the record to be loaded.
    /// </summary>
    [DispId(0x6003001c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanLoad([In] int lParentID, [Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001d)]
    public virtual extern bool CanBeDeleted([Out, In, Optional] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001e)]
    public virtual extern bool CanBeSaved([Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// Takes a local tax id and returns an int id computed entirely by the COM object.
    /// </summary>
    [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int GetStateTaxIDForLocalTax([In] int lLocalTaxId);
    /// <summary>
    /// Explicit implementation so code holding the collection through IBBUICollection gets the same
    /// marshaled enumerator as the public GetEnumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    extern IEnumerator IBBUICollection.GetEnumerator();
    /// <summary>
    /// These four explicit implementations let code typed as IBBPermissionInfo ask the same
    /// permission questions as the public Can methods, with identical by-reference reason and
    /// message parameters.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
}
/// <summary>
/// Like the tax collection, this class id is activated by new, but the class also implements
/// IBBDataCollection and IBBUIConfirmed, so it can be handed to code that works with generic data
/// collections. No creatable flag appears on this declaration.
/// </summary>
[ComImport, ClassInterface(ClassInterfaceType.None), Guid("39CED8FB-6B50-4F0A-9291-11759D279045")]
public class CPYLocalTaxRatesClass : _CPYLocalTaxRates, CPYLocalTaxRates, IBBDataCollection, IBBUICollection, IBBUIConfirmed, IBBPermissionInfo, IEnumerable
{
    /// <summary>
    /// This class carries twelve restricted slots, Missing7 through Missing18, matching the members
    /// its imported interfaces declare; PreserveSig again leaves any returned HRESULT unconverted.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    public virtual extern void Missing7();
    [DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing8();
    [DispId(0x60020002), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    public virtual extern void Missing9();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020003), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing10();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020004), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing11();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020005), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
    public virtual extern void Missing12();
    [DispId(0x60020006), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing13();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020007)]
    public virtual extern void Missing14();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020008)]
    public virtual extern void Missing15();
    [DispId(0x60020009), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing16();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000a)]
    public virtual extern void Missing17();
    [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing18();
    /// <summary>
    /// The typed Add returns a CPYLocalTaxRate, while the IBBDataCollection.Add further down
    /// returns the same kind of call typed as IBBDataObject.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern CPYLocalTaxRate Add();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000d)]
    public virtual extern int Count();
    /// <summary>
    /// Answers whether an int id is in the collection; the lookup is done by the COM object, not by
    /// this wrapper.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)]
    public virtual extern bool IsMember([In] int lID);
    /// <summary>
    /// DispId 0 again makes Item the default member, with the index passed as a VARIANT.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)]
    [return: MarshalAs(UnmanagedType.Interface)]
    public virtual extern CPYLocalTaxRate Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
    [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Struct)]
    public virtual extern object Keys();
    /// <summary>
    /// Uses the new-enum DispId and the same custom marshaler as the tax collection, so foreach
    /// works here as well.
    /// </summary>
    [DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    public virtual extern IEnumerator GetEnumerator();
    /// <summary>
    /// The argument travels as a VARIANT, so either an object reference or a key value can be
    /// passed through object.
    /// </summary>
    [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), In] object vObjectOrKey);
    /// <summary>
    /// These transaction calls use their own dispatch ids for this class; the ids must match the
    /// COM type library, not the ids used by the tax collection.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001a)]
    public virtual extern void BeginCollectionTransaction();
    [DispId(0x6003001b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void CommitCollectionTransaction();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001c)]
    public virtual extern void RollbackCollectionTransaction();
    /// <summary>
    /// Same contract as the tax collection checks: a bool answer plus an optional reason and BSTR
    /// message written back by reference.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030026)]
    public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [DispId(0x60030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanLoad([In] int lParentID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030028)]
    public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [DispId(0x60030029), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// IBBDataCollection members are explicit, so they are reachable only through a reference of
    /// that interface type; through it Add yields the base IBBDataObject instead of the typed rate.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Interface)]
    extern IBBDataObject IBBDataCollection.Add();
    /// <summary>
    /// Here the id parameter is named lRecordID, but the call is still answered by the COM object
    /// through the interface slot.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBDataCollection.IsMember([In] int lRecordID);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    extern IEnumerator IBBDataCollection.GetEnumerator();
    /// <summary>
    /// The index is a VARIANT, matching the typed Remove above.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern void IBBDataCollection.Remove([MarshalAs(UnmanagedType.Struct), In] object Index);
    /// <summary>
    /// A read-only extern property: only a getter is declared, and it returns the field metadata as
    /// an interface pointer supplied by the COM object.
    /// </summary>
    extern IBBMetaField IBBDataCollection.MetaField
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
    /// <summary>
    /// Gives IBBUICollection callers the same marshaled IEnumerator as the public GetEnumerator and
    /// the IBBDataCollection enumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    extern IEnumerator IBBUICollection.GetEnumerator();
    /// <summary>
    /// The explicit IBBPermissionInfo checks mirror the public Can methods, so permission code
    /// typed against that interface works with this collection unchanged.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
}
}
