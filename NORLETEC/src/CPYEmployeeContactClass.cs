/*
 * Declares a managed wrapper for a COM class identified by the given GUID, so managed code can
 * create it and call it through the listed interfaces. Every member is extern with InternalCall
 * and has no managed body; the runtime forwards each call to the underlying COM object. Most
 * members are keyed by an integer field constant, covering field values, field metadata, per-user
 * field settings, validation, permission checks, saving, import properties and field transactions.
 * The class declares no fields, so all state lives in the COM object behind the wrapper.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport together with this Guid makes `new CPYEmployeeContactClass()` create the COM
    /// object registered under that class ID. ClassInterfaceType.None means no class interface is
    /// generated, so callers reach members through the implemented interfaces.
    /// </summary>
    [Guid("08C6314B-2F2B-4204-B273-D63BFEDE523C"), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class CPYEmployeeContactClass : _CPYEmployeeContact, CPYEmployeeContact, IBBPermissionInfo, IBBMetaField, IBBImport, IBBDataObject, IBBUIConfirmed, IBBPropBag, IBBGACD
    {
        /// <summary>
        /// This explicitly implements the IBBDataObject indexer, so it can only be reached through
        /// an IBBDataObject reference. DispId(0) makes it the default member, so late-bound callers
        /// can index the object directly with an int field constant. Values cross as object, so
        /// each field's value arrives boxed as whatever type the COM side supplies.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// The 24 Missing members from here through Missing30 take consecutive dispatch IDs in name
        /// order, from 0x60020000 for Missing7 up to 0x60020017 for Missing30. TypeLibFunc value 1
        /// marks them restricted. With PreserveSig on a void method, the runtime does not turn a
        /// failing HRESULT into an exception, so any failure from these calls is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc((short) 1)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020001)]
        public virtual extern void Missing8();
        [DispId(0x60020002), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();
        [DispId(0x60020003), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1)]
        public virtual extern void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020004)]
        public virtual extern void Missing11();
        [DispId(0x60020005), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing12();
        [DispId(0x60020006), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing13();
        [DispId(0x60020007), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x60020008)]
        public virtual extern void Missing15();
        [DispId(0x60020009), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1)]
        public virtual extern void Missing16();
        [DispId(0x6002000a), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing17();
        [DispId(0x6002000b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1)]
        public virtual extern void Missing18();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1), DispId(0x6002000c)]
        public virtual extern void Missing19();
        [DispId(0x6002000d), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing20();
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000e)]
        public virtual extern void Missing21();
        [DispId(0x6002000f), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing22();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020010), TypeLibFunc((short) 1)]
        public virtual extern void Missing23();
        [DispId(0x60020011), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1)]
        public virtual extern void Missing24();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020012), TypeLibFunc((short) 1)]
        public virtual extern void Missing25();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020013), TypeLibFunc((short) 1)]
        public virtual extern void Missing26();
        [DispId(0x60020014), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing27();
        [DispId(0x60020015), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing28();
        [DispId(0x60020016), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc((short) 1)]
        public virtual extern void Missing29();
        [DispId(0x60020017), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing30();
        /// <summary>
        /// The getter and setter share dispatch ID 0x6803003f because they are the two halves of
        /// one indexed property. Its key is an EPYEMPEMERGENCYCONTACTSFields value rather than the
        /// plain int taken by the other field members, and the stored value is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003f)]
        public virtual extern int get_StaticEntryField([In] EPYEMPEMERGENCYCONTACTSFields lFieldConstant);
        [DispId(0x6803003f), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_StaticEntryField([In] EPYEMPEMERGENCYCONTACTSFields lFieldConstant, [In] int __MIDL_4088);
        /// <summary>
        /// Both by-ref arguments are marshaled in and out, the reason as a 4-byte int (I4) and the
        /// message as a BSTR. This lets the COM side write a reason code and text back into the
        /// caller's variables alongside the bool result. CanBeDeleted, CanLoad and CanAdd use the
        /// same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeSaved([In, MarshalAs(UnmanagedType.I4), Optional, Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, Out, In] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([In, Optional, Out, MarshalAs(UnmanagedType.I4)] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, Out, In] ref string sDeniedMsg);
        /// <summary>
        /// Unlike the other Can checks, CanLoad also takes lID, the identifier of the record to be
        /// checked before it is loaded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In] int lID, [MarshalAs(UnmanagedType.I4), In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([MarshalAs(UnmanagedType.I4), Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr), Out, In] ref string sDeniedMsg);
        /// <summary>
        /// The metadata getters from here on take the same int field constant as the indexer, so
        /// one constant addresses both a field's value and its metadata.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// get_SpecialFieldNumber works in the opposite direction. It takes an EBBSpecialFields
        /// value and returns the int field constant that plays that role.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// The name crosses as a BSTR and the result is an int field constant, usable with the
        /// indexer and the metadata getters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([MarshalAs(UnmanagedType.BStr), In] string sName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        /// <summary>
        /// The per-user settings come as get_/set_ pairs keyed by field constant: UserRequired,
        /// UserHidden, UserLookup and DisplayText. In each setter, the __MIDL_ parameter is the new
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr), In] string __MIDL_0528);
        /// <summary>
        /// Save, PrepareForSave and Validate are separate forwards. The wrapper adds no ordering
        /// between them, so any sequence they need is enforced by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// This narrows the edit check to one EBBFieldProperties aspect of a field, whereas
        /// get_UserCanEdit answers for the field as a whole.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        /// <summary>
        /// This getter is keyed by lChildID rather than by a field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// This is the import-side property getter, keyed by EImportProperties. It returns object,
        /// so callers must cast the result to the type each property carries.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// bNonModal defaults to false, so calling QuickView() with no argument compiles as
        /// QuickView(false). The default is baked into each caller's compiled code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        /// <summary>
        /// TypeLibFunc 0x41 combines the restricted flag (1) with the hidden flag (0x40), so
        /// CloseDown is hidden from type-library browsers as well as restricted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(0x41)]
        public virtual extern void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, Commit and Rollback are three independent forwards with no managed state linking
        /// them. Whether a transaction is open is tracked only inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Reset();
        /// <summary>
        /// Both GACD members come from IBBGACD and are keyed by field constant. The available
        /// options come back as a bare int, so their meaning is defined by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
    }
}
