/*
 * Declares managed views of four COM dual interfaces so .NET code can call objects implemented
 * outside the runtime. The first is a schedule-detail entry whose integer fields are read and
 * written through one property indexed by a field constant. The second is an enumerable collection
 * that returns cPYCompScheduleDetail objects from Add and Item and offers membership tests,
 * removal, transaction calls and permission checks. The last two are forms with the same pattern
 * of members: they hold a data object, take a session context in Init, are shown modally or with
 * OK/Cancel, and expose a DeleteOnly flag. Each interface lists its members in native slot order,
 * starting with a run of restricted entries.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Dual and dispatchable, so the object can be called through its vtable or late-bound through
    /// IDispatch using the DispId values below. FHidden keeps the interface out of type browsers,
    /// and FNonExtensible limits late binding to the members described here.
    /// </summary>
    [Guid("A53EF646-B681-4EE8-B6CE-FF9A74CA4583")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    public interface _cPYCompScheduleDetail
    {
        /// <summary>
        /// The restricted Missing7 to Missing21 entries fill the slots ahead of StaticEntryField. A
        /// ComImport interface maps methods to vtable slots by declaration order, so deleting or
        /// reordering any of them moves every later call onto the wrong native function.
        /// FRestricted hides them from script callers, and PreserveSig stops the runtime from
        /// turning their HRESULT into an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020000)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020001)]
        void Missing8();
        [DispId(0x60020002)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing9();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing10();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing11();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020005)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing12();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020006)]
        void Missing13();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020007)]
        void Missing14();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing15();
        [DispId(0x60020009)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing16();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x6002000A)]
        void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x6002000B)]
        void Missing18();
        [DispId(0x6002000C)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing19();
        [DispId(0x6002000D)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing20();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x6002000E)]
        void Missing21();
        /// <summary>
        /// Getter of an indexed property: the enum constant chooses which integer field of the
        /// entry is read. Without PreserveSig, a failing HRESULT is thrown as an exception, and the
        /// native out value becomes the int return.
        /// </summary>
        [DispId(0x68030035)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        int get_StaticEntryField([In] EPYCOMPTYPESCHEDULEDETAILSFields lFieldConstant);
        /// <summary>
        /// The setter shares DispId 0x68030035 with the getter, and that shared id is how IDispatch
        /// pairs them into one property. The first argument selects the field and the second is the
        /// value written to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(0x68030035)]
        void set_StaticEntryField([In] EPYCOMPTYPESCHEDULEDETAILSFields lFieldConstant, [In] int __MIDL_4504);
    }

    /// <summary>
    /// DefaultMember("Item"), together with DispId 0 on Item, makes Item the default member, so
    /// late-bound callers can index the collection directly, as in coll(5) meaning coll.Item(5).
    /// </summary>
    [ComImport]
    [DefaultMember("Item")]
    [Guid("6AE4A628-2040-44AA-BDCD-CCC98E4175D7")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _cPYCompScheduleDetails : IEnumerable
    {
        /// <summary>
        /// Missing7 to Missing18 hold the native slots ahead of Add, in the same order as the
        /// vtable. As in the single-entry interface, they must not be moved or removed.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [DispId(0x60020001)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020002)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020003)]
        void Missing10();
        [DispId(0x60020004)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing11();
        [DispId(0x60020005)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020006)]
        void Missing13();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020007)]
        void Missing14();
        [DispId(0x60020008)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing15();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020009)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing16();
        [DispId(0x6002000A)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing17();
        [DispId(0x6002000B)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing18();
        /// <summary>
        /// Returns the new entry as an interface pointer, which the runtime wraps for managed use.
        /// Any failure reported by the object arrives as an exception, not as a null return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x6003000C)]
        [return: MarshalAs(UnmanagedType.Interface)]
        cPYCompScheduleDetail Add();
        /// <summary>
        /// Count is a method here rather than a property, so C# callers have to write Count().
        /// </summary>
        [DispId(0x6003000D)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int Count();
        /// <summary>
        /// With no MarshalAs on the return, the runtime marshals this bool as a COM VARIANT_BOOL,
        /// as it does for every bool in these interfaces.
        /// </summary>
        [DispId(0x60030010)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool IsMember([In] int lID);
        /// <summary>
        /// UnmanagedType.Struct on an object parameter passes it as a VARIANT, so the index can be
        /// an int, a string or any other value. Which kinds are accepted is decided by the object,
        /// not by this declaration.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        cPYCompScheduleDetail Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// The result comes back as a VARIANT unwrapped into an object. Its shape is not fixed
        /// here, so callers must check the runtime type before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60030012)]
        object Keys();
        /// <summary>
        /// DispId -4 is the standard id for _NewEnum. The custom marshaler converts the native
        /// IEnumVARIANT into a managed IEnumerator, which is what makes foreach work over the
        /// collection. The new modifier hides IEnumerable.GetEnumerator with this COM-backed
        /// version. The marshaler assembly is named by full identity, so it must be loadable at run
        /// time.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// Like Item, the argument crosses as a VARIANT, so the object alone decides which values
        /// it accepts. A rejected argument comes back as an exception.
        /// </summary>
        [DispId(0x60030018)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Remove([In][MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);
        [DispId(0x60030019)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RemoveAll();
        /// <summary>
        /// Begin, Commit and Rollback are three separate late-bound members with consecutive ids.
        /// Nothing in these declarations ties a Commit or Rollback to an earlier Begin.
        /// </summary>
        [DispId(0x6003001C)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginCollectionTransaction();
        [DispId(0x6003001D)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CommitCollectionTransaction();
        [DispId(0x6003001E)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RollbackCollectionTransaction();
        /// <summary>
        /// Each Can check returns a bool and takes two optional in/out arguments: a
        /// bbCantSaveReasons value and a string marshaled as a BSTR. Because both are passed by
        /// reference, a caller that supplies variables can read whatever the object wrote into them
        /// after the call.
        /// </summary>
        [DispId(0x60030028)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool CanAdd([Optional][In][Out] ref bbCantSaveReasons lDeniedReason, [Optional][In][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad is the only check with a required argument, a parent id that comes before the
        /// optional reason and message pair.
        /// </summary>
        [DispId(0x60030029)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool CanLoad([In] int lParentID, [Optional][In][Out] ref bbCantSaveReasons lDeniedReason, [Optional][In][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
        /// <summary>
        /// Uses the same optional reason and message pair as CanAdd, with its own DispId
        /// 0x6003002A.
        /// </summary>
        [DispId(0x6003002A)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool CanBeDeleted([Optional][In][Out] ref bbCantSaveReasons lDeniedReason, [Optional][In][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
        /// <summary>
        /// From C#, the ref arguments can be left out only because they are marked Optional on a
        /// COM interface; when supplied, they must be variables.
        /// </summary>
        [DispId(0x6003002B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool CanBeSaved([Optional][In][Out] ref bbCantSaveReasons lDeniedReason, [Optional][In][MarshalAs(UnmanagedType.BStr)][Out] ref string sDeniedMsg);
    }

    /// <summary>
    /// ComConversionLoss records that some type information from the type library could not be
    /// carried into this managed declaration. Only the members listed here can be called from
    /// managed code.
    /// </summary>
    [Guid("9412E50A-BA0C-4C7C-8E78-5217183EC1D2")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComConversionLoss]
    [ComImport]
    public interface _cPYDeductionForm
    {
        /// <summary>
        /// Missing7 to Missing12 keep the native slot order ahead of the DeductionObject accessors,
        /// so they must stay in place and in order.
        /// </summary>
        [DispId(0x60020000)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing7();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020001)]
        void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020002)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60020004)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing11();
        [DispId(0x60020005)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing12();
        /// <summary>
        /// Returns the bound data object as an interface pointer. It shares DispId 0x68030004 with
        /// the setter below, which makes the two one property.
        /// </summary>
        [DispId(0x68030004)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DeductionObject();
        /// <summary>
        /// The data object is passed by reference and marked both in and out, so the callee can
        /// replace the caller's variable during the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x68030004)]
        [SpecialName]
        void set_DeductionObject([Out][MarshalAs(UnmanagedType.Interface)][In] ref IBBDataObject __MIDL_3848);
        [DispId(0x6003000A)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CloseDown();
        /// <summary>
        /// Init takes a session context interface pointer. The declaration itself puts no order on
        /// Init, ShowForm and CloseDown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x6003000B)]
        void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// bModal defaults to false through DefaultParameterValue, while bDoNotCloseDataObject is
        /// marked Optional with no DefaultParameterValue. oFormToCenterOn crosses as an IDispatch
        /// pointer and oMoveServer as an interface pointer, both by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x6003000D)]
        void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [In][Optional][MarshalAs(UnmanagedType.IDispatch)][Out] ref object oFormToCenterOn, [In][Optional] bool bDoNotCloseDataObject, [In][Optional][MarshalAs(UnmanagedType.Interface)][Out] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// The form's bool result is the return value. The only argument is the optional centering
        /// object, passed by reference as IDispatch.
        /// </summary>
        [DispId(0x6003000E)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ShowFormOKCancel([In][Optional][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        /// <summary>
        /// Getter of the DeleteOnly flag, paired with the setter below through the shared DispId
        /// 0x68030000.
        /// </summary>
        [DispId(0x68030000)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        bool get_DeleteOnly();
        /// <summary>
        /// The new flag value is taken by reference, so a C# caller must pass a bool variable with
        /// ref.
        /// </summary>
        [DispId(0x68030000)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        void set_DeleteOnly([Out][In] ref bool __MIDL_3851);
    }

    /// <summary>
    /// Same member pattern as the deduction form, but with a different GUID, fewer restricted slots
    /// and different DispIds. Its vtable layout therefore differs, and neither interface can stand
    /// in for the other.
    /// </summary>
    [ComImport]
    [Guid("038327E5-8D15-44B5-9620-B4127284FCB3")]
    [ComConversionLoss]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _cPYDepartmentForm
    {
        /// <summary>
        /// Missing7 to Missing9 keep the native slot order ahead of the DepartmentObject accessors.
        /// </summary>
        [DispId(0x60020000)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020001)]
        void Missing8();
        [DispId(0x60020002)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing9();
        /// <summary>
        /// Returns the bound data object, sharing DispId 0x68030002 with the setter.
        /// </summary>
        [SpecialName]
        [DispId(0x68030002)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DepartmentObject();
        /// <summary>
        /// As with DeductionObject, the argument is passed by reference and marked in and out, so
        /// the callee may change the caller's reference.
        /// </summary>
        [DispId(0x68030002)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void set_DepartmentObject([Out][MarshalAs(UnmanagedType.Interface)][In] ref IBBDataObject __MIDL_3906);
        /// <summary>
        /// CloseDown takes no arguments; a failing HRESULT is thrown as an exception.
        /// </summary>
        [DispId(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CloseDown();
        /// <summary>
        /// Init takes a session context interface pointer, like the deduction form's Init but at
        /// DispId 0x60030009.
        /// </summary>
        [DispId(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Init([In][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// The argument list matches the deduction form's ShowForm: bModal defaults to false, and
        /// the centering object and move server are passed by reference.
        /// </summary>
        [DispId(0x6003000B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [Optional][In] bool bDoNotCloseDataObject, [In][Optional][MarshalAs(UnmanagedType.Interface)][Out] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// Returns the form's bool result; the centering object is passed by reference as
        /// IDispatch.
        /// </summary>
        [DispId(0x6003000C)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ShowFormOKCancel([In][Optional][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        /// <summary>
        /// Getter of DeleteOnly, sharing DispId 0x68030000 with the setter below.
        /// </summary>
        [DispId(0x68030000)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        bool get_DeleteOnly();
        /// <summary>
        /// As on the deduction form, the flag is taken by reference, so callers pass a variable.
        /// </summary>
        [SpecialName]
        [DispId(0x68030000)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void set_DeleteOnly([Out][In] ref bool __MIDL_3909);
    }
}
