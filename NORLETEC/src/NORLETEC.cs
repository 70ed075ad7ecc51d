/*
 * Declares two COM-imported classes in which every member is extern with
 * MethodImplOptions.InternalCall, so the runtime forwards each call to the underlying COM object
 * and no logic runs in managed code. CPYAttendanceplanFilterClass exposes filter settings keyed by
 * EPYATTENDANCEPLANSFilterProperties, plus the IBBDataFilter sort order and a read-only where
 * clause. CPYAttendanceplandetailClass puts field access, permission checks, field metadata, a
 * fields transaction, saving and numbered rule checks on one object. All state these members
 * share, such as field values behind the indexer, is held by the COM object rather than by these
 * wrappers. The wrappers impose no call order, so any order the COM object needs is not checked
 * here.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	/// <summary>
	/// Instances come from COM by the class GUID, and ClassInterfaceType.None means no class
	/// interface is generated, so late-bound clients reach the members only through the interfaces
	/// listed.
	/// </summary>
	[ComImport, Guid("24058285-5F9F-49AA-9548-68A747597869"), ClassInterface(ClassInterfaceType.None)]
	public class CPYAttendanceplanFilterClass : _CPYAttendanceplanFilter, CPYAttendanceplanFilter, IBBDataFilter {
		/// <summary>
		/// These restricted entries use PreserveSig with a void return, so a failing HRESULT from
		/// them is neither turned into an exception nor returned to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing7();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing9();
		/// <summary>
		/// This public Clear is a separate member from IBBDataFilter.Clear below; which one a call
		/// reaches depends on whether the caller holds a class reference or an IBBDataFilter
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
		public virtual extern void Clear();
		/// <summary>
		/// Setter and getter share one DispId, so COM sees them as the put and get of a single
		/// indexed property keyed by the filter-property constant; the value crosses as a VARIANT,
		/// so the managed side passes and receives object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
		public virtual extern void set_FilterProperties([In] EPYATTENDANCEPLANSFilterProperties lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_3232);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_FilterProperties([In] EPYATTENDANCEPLANSFilterProperties lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBDataFilter.Clear();
		/// <summary>
		/// Because this is an explicit interface implementation, the sort order can be read or
		/// written only through an IBBDataFilter reference, not through the class.
		/// </summary>
		extern bbSortOrders IBBDataFilter.SortOrder {
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		/// <summary>
		/// Get-only: the COM object returns the clause as a BSTR marshalled to a managed string,
		/// and this interface offers no way to assign it directly.
		/// </summary>
		extern string IBBDataFilter.WhereClause {
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}

	/// <summary>
	/// Implements seven interfaces; as with the filter class, no class interface is generated, so
	/// members reached only through an explicit interface implementation need a cast to that
	/// interface.
	/// </summary>
	[ComImport, Guid("63015F26-872F-44E9-BF0F-6BD532BF00A6"), ClassInterface(ClassInterfaceType.None)]
	public class CPYAttendanceplandetailClass : _CPYAttendanceplandetail, CPYAttendanceplandetail, IBBPermissionInfo, IBBDataObject, IBBUIConfirmed, IBBMetaField, IBBSpecificRule {
		/// <summary>
		/// DispId 0 makes this indexer the default member for late-bound COM callers; from C# it is
		/// reachable only through an IBBDataObject reference, and it takes a plain int key, unlike
		/// get_StaticEntryField, which takes the EPYATTENDANCEPLANDETAILSFields enum.
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// Fifteen restricted PreserveSig entries with consecutive DispIds follow; as with the
		/// filter class, no failure from them surfaces to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020000), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing7();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020001), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020002), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing9();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020003), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing10();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020004), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing11();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020005), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing12();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020006), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing13();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020007), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing14();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020008), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing15();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x60020009), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing16();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000a), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing17();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000b), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing18();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000c), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing19();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000d), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing20();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x6002000e), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		public virtual extern void Missing21();
		/// <summary>
		/// Getter and setter share one DispId, so COM treats them as one indexed int property keyed
		/// by the enum.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030030)]
		public virtual extern int get_StaticEntryField([In] EPYATTENDANCEPLANDETAILSFields lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030030)]
		public virtual extern void set_StaticEntryField([In] EPYATTENDANCEPLANDETAILSFields lFieldConstant, [In] int __MIDL_3215);
		/// <summary>
		/// Each Can check returns a bool and can also report why an action is denied through the
		/// reason and message, which are in/out ref parameters marked Optional; from C# the caller
		/// passes variables by ref and reads them after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// Unlike the other Can checks, which take no ID, this one receives the ID of the record to
		/// be loaded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// bNonModal defaults to false, so a call with no argument passes false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void QuickView([In] bool bNonModal = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Validate();
		[MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
		public virtual extern void CloseDown();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ValidateField([In] int lFieldConstant);
		/// <summary>
		/// Begin, Commit and Rollback are three independent calls with no state in this wrapper;
		/// pairing each Begin with a Commit or Rollback is left to the caller and the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void BeginFieldsTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CommitFieldsTransaction();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RollbackFieldsTransaction();
		/// <summary>
		/// DefaultValue comes back as a VARIANT, so the managed result is object and may hold
		/// whatever type the COM side returns for that field.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_DefaultValue([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
		/// <summary>
		/// This is the one metadata getter keyed by EBBSpecialFields instead of an int field
		/// constant.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_TableNumber([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_Name([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_Required([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
		/// <summary>
		/// Takes the name as a BSTR and returns an int, the same type as the field constants the
		/// metadata getters accept.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_UserRequired([In] int lFieldConstant);
		/// <summary>
		/// The user-level flags come in get/set pairs keyed by field constant, while Required and
		/// ReadOnly are get-only here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_UserHidden([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_UserLookup([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_DisplayText([In] int lFieldConstant);
		/// <summary>
		/// Display text can be written per field as well as read, and the string crosses as a BSTR
		/// in both directions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
		/// <summary>
		/// Save is declared separately from CanBeSaved and nothing in this wrapper calls the check
		/// first, so a caller wanting the denial reason must call CanBeSaved itself.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save();
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_UserTableNumber([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_ReadOnly([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_MinNumericValue([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
		/// <summary>
		/// Takes two keys, a field constant and an EBBFieldProperties value, so edit rights are
		/// reported per property of a single field.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
		/// <summary>
		/// Keyed by a child ID rather than a field constant.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		public virtual extern int get_Sequence([In] int lFieldConstant);
		/// <summary>
		/// Count, Description and Valid expose numbered rules: Count returns an int, and
		/// Description and Valid take a rule number; whether numbering starts at 0 or 1 is decided
		/// by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Count();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string Description([In] int lRuleNumber);
		/// <summary>
		/// Returns whether the numbered rule holds; lInvalidField is an optional in/out int through
		/// which the COM object can report a field number back to the caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
	}
}
