/*
 * Declares managed views of three COM dual interfaces: a form for an employee pay type, a single
 * employee local tax record, and a collection of those records. Each interface is marked ComImport
 * with a fixed Guid, so the runtime binds it to the native type by that identifier and calls its
 * methods through vtable slots in declaration order. The collection hands out CPYEmpLocalTax
 * records through Add, Item and enumeration. Both the record and the collection expose Can* checks
 * that return a reason code and a message through ref arguments.
 */
namespace NORLETEC
{
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Collections;

    /// <summary>
    /// Hidden, dual, non-extensible dispatch interface. The Guid must match the native interface or
    /// the cast on the wrapped object fails. Member order must match the native vtable.
    /// </summary>
    [Guid("D6FAA657-4C00-40e5-AF32-135605BF04F3"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), ComImport]
    public interface _CPYEmpPayTypeForm
    {
        /// <summary>
        /// The six restricted members fill the first vtable slots after IDispatch. Removing or
        /// reordering them would shift every later method onto the wrong native entry. PreserveSig
        /// stops the runtime from turning their HRESULT into an exception.
        /// </summary>
        [PreserveSig, DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [PreserveSig, DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing8();
        [PreserveSig, DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        [PreserveSig, DispId(0x60020003), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing10();
        [PreserveSig, DispId(0x60020004), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing11();
        [PreserveSig, DispId(0x60020005), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing12();
        /// <summary>
        /// A COM property is declared as a get_/set_ method pair sharing one DispId. The setter
        /// takes its value by ref, so a caller must pass a variable rather than a literal.
        /// </summary>
        [DispId(0x68030008)]
        bool get_DeleteOnly();
        [DispId(0x68030008)]
        void set_DeleteOnly([In, Out] ref bool bDeleteOnly);
        /// <summary>
        /// The data object crosses as a plain COM interface pointer, not IDispatch, in both the
        /// getter and the by-ref setter.
        /// </summary>
        [DispId(0x68030006)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_EmployeePayTypeObject();
        [DispId(0x68030006)]
        void set_EmployeePayTypeObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oEmployeePayTypeObject);
        [DispId(0x60030009)]
        void CloseDown();
        [DispId(0x6003000a)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// bModal defaults to false. Because the interface is ComImport, C# lets callers omit the
        /// optional ref arguments. oFormToCenterOn is marshaled as IDispatch, so any automation
        /// object can be passed.
        /// </summary>
        [DispId(0x6003000c)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// Only the form to center on is passed, by ref as IDispatch; the result comes back as a
        /// bool.
        /// </summary>
        [DispId(0x6003000d)]
        bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }

    /// <summary>
    /// Same hidden dual layout as the form interface, but with a longer run of restricted slots
    /// ahead of its callable members.
    /// </summary>
    [Guid("2342DC3D-D803-4a24-9C55-5EDF5A56540E"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), ComImport]
    public interface _CPYEmpLocalTax
    {
        /// <summary>
        /// Twenty-seven restricted members, DispIds 0x60020000 through 0x6002001a, hold the leading
        /// vtable slots. They must stay in this order so StaticEntryField and the methods after it
        /// land on the right native entries.
        /// </summary>
        [PreserveSig, DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [PreserveSig, DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing8();
        [PreserveSig, DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        [PreserveSig, DispId(0x60020003), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing10();
        [PreserveSig, DispId(0x60020004), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing11();
        [PreserveSig, DispId(0x60020005), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing12();
        [PreserveSig, DispId(0x60020006), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing13();
        [PreserveSig, DispId(0x60020007), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing14();
        [PreserveSig, DispId(0x60020008), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing15();
        [PreserveSig, DispId(0x60020009), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing16();
        [PreserveSig, DispId(0x6002000a), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing17();
        [PreserveSig, DispId(0x6002000b), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing18();
        [PreserveSig, DispId(0x6002000c), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing19();
        [PreserveSig, DispId(0x6002000d), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing20();
        [PreserveSig, DispId(0x6002000e), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing21();
        [PreserveSig, DispId(0x6002000f), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing22();
        [PreserveSig, DispId(0x60020010), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing23();
        [PreserveSig, DispId(0x60020011), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing24();
        [PreserveSig, DispId(0x60020012), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing25();
        [PreserveSig, DispId(0x60020013), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing26();
        [PreserveSig, DispId(0x60020014), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing27();
        [PreserveSig, DispId(0x60020015), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing28();
        [PreserveSig, DispId(0x60020016), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing29();
        [PreserveSig, DispId(0x60020017), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing30();
        [PreserveSig, DispId(0x60020018), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing31();
        [PreserveSig, DispId(0x60020019), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing32();
        [PreserveSig, DispId(0x6002001a), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing33();
        /// <summary>
        /// Indexed property: the field constant selects which entry is read or written, and the
        /// value is a 32-bit int. Getter and setter share one DispId.
        /// </summary>
        [DispId(0x6803003d)]
        int get_StaticEntryField([In] EPYEMPLOYEELOCALTAXFields lFieldConstant);
        [DispId(0x6803003d)]
        void set_StaticEntryField([In] EPYEMPLOYEELOCALTAXFields lFieldConstant, [In] int lValue);
        /// <summary>
        /// Each Can* check returns a bool. The optional ref arguments carry a bbCantSaveReasons
        /// code and a BSTR message back to the caller. C# may omit them on this ComImport
        /// interface.
        /// </summary>
        [DispId(0x6003003f)]
        bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60030040)]
        bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60030041)]
        bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Unlike the other checks, CanLoad also takes the record id to be loaded.
        /// </summary>
        [DispId(0x60030042)]
        bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// The BSTR result is converted to a managed string by the interop layer.
        /// </summary>
        [DispId(0x60030062)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLocalDescription([In] int lTaxid);
        [DispId(0x60030063)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetLocalTax([In] int lTaxid);
        /// <summary>
        /// The state is passed in as a BSTR and an int id comes back.
        /// </summary>
        [DispId(0x60030067)]
        int GetStateID([In, MarshalAs(UnmanagedType.BStr)] string sState);
    }

    
    /// <summary>
    /// DefaultMember("Item"), together with DispId 0 on Item, makes Item the default member for
    /// late-bound callers. Inheriting IEnumerable lets foreach walk the collection through
    /// GetEnumerator below.
    /// </summary>
    [Guid("4E447FE0-A3B8-448B-840C-979E43DCC1C9"), DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), ComImport]
    public interface _CPYEmpLocalTaxes : IEnumerable
    {
        /// <summary>
        /// Twelve restricted members hold the leading vtable slots and must keep their order ahead
        /// of Add.
        /// </summary>
        [PreserveSig, DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        [PreserveSig, DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing8();
        [PreserveSig, DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing9();
        [PreserveSig, DispId(0x60020003), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing10();
        [PreserveSig, DispId(0x60020004), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing11();
        [PreserveSig, DispId(0x60020005), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing12();
        [PreserveSig, DispId(0x60020006), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing13();
        [PreserveSig, DispId(0x60020007), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing14();
        [PreserveSig, DispId(0x60020008), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing15();
        [PreserveSig, DispId(0x60020009), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing16();
        [PreserveSig, DispId(0x6002000a), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing17();
        [PreserveSig, DispId(0x6002000b), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing18();
        /// <summary>
        /// Returns the new element typed as CPYEmpLocalTax, marshaled as an interface pointer.
        /// </summary>
        [DispId(0x6003000c)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYEmpLocalTax Add();
        /// <summary>
        /// Count is declared as a method here, not a property, so callers must invoke it with
        /// parentheses.
        /// </summary>
        [DispId(0x6003000d)]
        int Count();
        [DispId(0x60030010)]
        bool IsMember([In] int lID);
        /// <summary>
        /// vIndex is marshaled as a VARIANT, so any value the interop layer can put into a VARIANT
        /// is passed through unchanged to the native lookup.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYEmpLocalTax Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// The keys come back as a single VARIANT, surfaced as object; its shape is decided by the
        /// native side.
        /// </summary>
        [DispId(0x60030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        /// <summary>
        /// DispId -4 is the standard COM new-enum id. The custom marshaler wraps the native
        /// IEnumVARIANT as a managed IEnumerator, and its assembly name must resolve at run time or
        /// enumeration fails.
        /// </summary>
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
        /// <summary>
        /// The argument is marshaled as a VARIANT, so either an element object or a key value fits
        /// the one parameter.
        /// </summary>
        [DispId(0x60030017)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);
        /// <summary>
        /// Begin, commit and rollback are three separate calls with no arguments; the interface
        /// itself does not pair them.
        /// </summary>
        [DispId(0x6003001a)]
        void BeginCollectionTransaction();
        [DispId(0x6003001b)]
        void CommitCollectionTransaction();
        [DispId(0x6003001c)]
        void RollbackCollectionTransaction();
        [DispId(0x60030026)]
        bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// The collection's CanLoad takes a parent id, where the record's version takes the
        /// record's own id.
        /// </summary>
        [DispId(0x60030027)]
        bool CanLoad([In] int lParentID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60030028)]
        bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60030029)]
        bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
    }
}
