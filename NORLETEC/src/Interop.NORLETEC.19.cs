/*
 * Declares two COM classes, a track filter and a track action, so that managed code can create
 * them with new and call them through the interfaces each class lists. Every member is extern with
 * InternalCall, so no managed body runs: the runtime forwards each call to the COM object created
 * from the class Guid. The filter exposes values keyed by EPYTRACKSFilterProperties, plus the
 * IBBDataFilter sort order and where clause. The action exposes per-field metadata keyed by an int
 * field constant, along with permission checks, validation and save calls. Warning 1591 (missing
 * XML comments) is turned off for the file and turned back on at its end.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The CPYTrackFilter class.
    /// </summary>
    [ComImport()]
    [Guid("A14E1370-F995-40E0-8CB6-40F319A20871")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYTrackFilterClass : _CPYTrackFilter, CPYTrackFilter, IBBDataFilter
    {

        /// <summary>
        /// TypeLibFunc value 1 is FRestricted, and PreserveSig with a void return means any HRESULT
        /// from this slot is dropped instead of being raised as a COMException. Missing7 to
        /// Missing9 take consecutive DispIds 0x60020000 to 0x60020002.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(((short)(1)))]
        public virtual extern void Missing7();

        [DispId(0x60020001)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(((short)(1)))]
        public virtual extern void Missing8();

        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(((short)(1)))]
        public virtual extern void Missing9();

        /// <summary>
        /// This public Clear is declared apart from the explicit IBBDataFilter.Clear below; a
        /// caller holding an IBBDataFilter reference reaches that one instead, because C# exposes
        /// explicit implementations only through the interface.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Clear();

        /// <summary>
        /// This is the setter half of an indexed COM property. C# cannot declare a property with a
        /// parameter, so get and set appear as SpecialName methods sharing DispId 1745027075. The
        /// value travels as a VARIANT (UnmanagedType.Struct), so any boxed value can be passed as
        /// object.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_FilterProperties([In()] EPYTRACKSFilterProperties lFieldConstant, [In()][MarshalAs(UnmanagedType.Struct)] object __MIDL_3314);

        /// <summary>
        /// Returns the VARIANT held for lFieldConstant, unboxed into object; callers must cast it
        /// to the type they expect for that constant.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FilterProperties([In()] EPYTRACKSFilterProperties lFieldConstant);

        /// <summary>
        /// This explicit implementation has no DispId attribute and is reachable only through an
        /// IBBDataFilter reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataFilter.Clear();

        /// <summary>
        /// SortOrder is readable and writable only through IBBDataFilter; In on the setter's value
        /// marks it as marshaled into the COM call only, not back out.
        /// </summary>
        extern bbSortOrders IBBDataFilter.SortOrder
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Get-only on this interface: the COM object returns the clause as a BSTR, which the
        /// marshaler turns into a managed string.
        /// </summary>
        extern string IBBDataFilter.WhereClause
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }
    
    /// <summary>
    /// The CPYTrackaction class.
    /// </summary>
    [ComImport()]
    [Guid("D32F8AB1-5D1A-477D-A048-F76B0D77CA77")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYTrackactionClass : _CPYTrackaction, CPYTrackaction, IBBDataObject, IBBFieldDefer, IBBMetaField, IBBUIConfirmed, IBBPermissionInfo
    {
        /// <summary>
        /// DispId 0 is DISPID_VALUE, which makes this indexer the default member for late-bound
        /// callers. Values go in and out as object keyed by an int field constant, and the indexer
        /// is reachable only through an IBBDataObject reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Missing7 through Missing24 are eighteen restricted PreserveSig members on DispIds
        /// 0x60020000 to 0x60020011. Because each returns void with PreserveSig, none returns or
        /// throws on the HRESULT.
        /// </summary>
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(((short)(1)))]
        public virtual extern void Missing7();

        [DispId(0x60020001)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing8();

        [DispId(0x60020002)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing9();

        [DispId(0x60020003)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing10();

        [DispId(0x60020004)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing11();

        [DispId(0x60020005)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing12();

        [DispId(0x60020006)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing13();

        [DispId(0x60020007)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing14();

        [DispId(0x60020008)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing15();

        [DispId(0x60020009)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing16();

        [DispId(0x6002000A)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing17();

        [DispId(0x6002000B)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing18();

        [DispId(0x6002000C)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing19();

        [DispId(0x6002000D)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing20();

        [DispId(0x6002000E)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing21();

        [DispId(0x6002000F)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing22();

        [DispId(0x60020010)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing23();

        /// <summary>
        /// Missing24, at 0x60020011, is the last in this run; the next member switches to decimal
        /// DispIds.
        /// </summary>
        [DispId(0x60020011)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing24();

        /// <summary>
        /// Unlike the field-metadata getters further down, this is keyed by EPYTRACKACTIONSFields
        /// rather than a plain int. Get and set share DispId 1745027122 as one COM property.
        /// </summary>
        [DispId(1745027122)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_StaticEntryField([In()] EPYTRACKACTIONSFields lFieldConstant);

        [DispId(1745027122)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_StaticEntryField([In()] EPYTRACKACTIONSFields lFieldConstant, [In()] int __MIDL_3291);

        /// <summary>
        /// Returns true when adding is allowed. Both ref parameters are In/Out, so the COM side can
        /// write a bbCantSaveReasons value and a BSTR message back into the caller's variables.
        /// Optional lets late-bound callers leave them out.
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [DispId(1610809398)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeSaved([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Follows the same reason-and-message pattern as CanAdd, with an extra leading input lID
        /// naming what is to be loaded.
        /// </summary>
        [DispId(1610809399)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In()] int lID, [In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// bNonModal defaults to false, so QuickView() passes false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In()] bool bNonModal = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();

        /// <summary>
        /// TypeLibFunc 65 is FRestricted (1) plus FHidden (64), marking CloseDown as both
        /// restricted and hidden in the type library.
        /// </summary>
        [TypeLibFunc(((short)(65)))]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In()] int lFieldConstant);

        /// <summary>
        /// Begin, Commit and Rollback take no arguments, so any transaction state they share is
        /// kept inside the COM object between the calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeferFields();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RequestException([In()] int lFieldConstant);

        /// <summary>
        /// The VARIANT is unboxed into object, so the managed type of the result depends on the
        /// field and callers must cast it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_FieldIsForeignKey([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_MaxFieldLength([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_SpecialFieldNumber([In()] EBBSpecialFields SpecialField);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_TableNumber([In()] int lFieldConstant);

        /// <summary>
        /// The name comes back as a BSTR marshaled to string, keyed by the same int field constant
        /// as the other getters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_Required([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_UpdateIfNotDirty([In()] int lFieldConstant);

        /// <summary>
        /// Maps a name to an int field constant that the getters and setters here accept. For
        /// example, its result can be passed to get_Required or ValidateField.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In()] [MarshalAs(UnmanagedType.BStr)] string sName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_StaticTableNumber([In()] int lFieldConstant);

        /// <summary>
        /// UserRequired, UserHidden and UserLookup are each a read-write indexed property. Each
        /// get_/set_ pair takes the same field constant, and the setter takes the bool value last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_UserRequired([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_UserRequired([In()] int lFieldConstant, [In()] bool __MIDL_0522);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_UserHidden([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_UserHidden([In()] int lFieldConstant, [In()] bool __MIDL_0524);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_UserLookup([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_UserLookup([In()] int lFieldConstant, [In()] bool __MIDL_0526);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In()] int lFieldConstant);

        /// <summary>
        /// Sets the display text for one field; the string is marshaled as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern void set_DisplayText([In()] int lFieldConstant, [In()] [MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);

        /// <summary>
        /// Save takes no arguments and returns nothing. Because PreserveSig is not set, a failing
        /// HRESULT surfaces as a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_UserTableNumber([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_UserCanEdit([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_ReadOnly([In()] int lFieldConstant);

        /// <summary>
        /// Both bounds are int, so they are whole numbers within the Int32 range.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_MinNumericValue([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_MaxNumericValue([In()] int lFieldConstant);

        /// <summary>
        /// Takes a second key, eFieldProperty, so the answer is given per field and per property
        /// rather than per field alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_UserCanEditProperty([In()] int lFieldConstant, [In()] EBBFieldProperties eFieldProperty);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_ValidForSystem([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bool get_ValidForObjectState([In()] int lFieldConstant);

        /// <summary>
        /// Keyed by lChildID rather than a field constant; the result is marshaled from a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In()] int lChildID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern bbSearchTypes get_FieldSearchType([In()] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        public virtual extern int get_Sequence([In()] int lFieldConstant);

        /// <summary>
        /// These explicit IBBPermissionInfo implementations have the same signatures as the public
        /// Can methods above. A caller holding IBBPermissionInfo reaches these, while a caller
        /// holding the class type reaches the public ones.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In()] int lID, [In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([In()] [Out()] [Optional()] ref bbCantSaveReasons lDeniedReason, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
#pragma warning restore 1591
