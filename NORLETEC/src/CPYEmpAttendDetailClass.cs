/*
 * Declares a COM coclass whose members have no managed bodies. Because of ComImport with this Guid
 * as the CLSID, creating an instance activates the registered COM class, and the runtime forwards
 * every extern InternalCall member to that COM object. ClassInterface None means no class
 * interface is generated, so callers reach the object only through the listed interfaces. Most
 * members are keyed by an integer field constant: the indexer reads and writes values, and the
 * get_ members report per-field metadata. Any state, such as field values or an open fields
 * transaction, lives in the COM object rather than in this class.
 */
namespace NORLETEC
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;


	/// <summary>
	/// CoClass for CPYEmpAttendDetail
	/// </summary>
	[ComImport]
	[Guid("58DA11EB-D65C-44E5-8A9F-4E6CF8F231E8")]
	[ClassInterface(ClassInterfaceType.None)]
	public class CPYEmpAttendDetailClass : _CPYEmpAttendDetail,
		CPYEmpAttendDetail,
		IBBPermissionInfo,
		IBBDataObject,
		IBBImport,
		IBBUIConfirmed,
		IBBMetaField,
		IBBSpecificRule,
		IBBGACD
	{
		/// <summary>
		/// Explicit IBBDataObject indexer, so it is reachable only through an IBBDataObject
		/// reference. DispId 0 makes it the default member, which late-bound clients call without
		/// naming it. The value crosses as an object, so the field constant decides what type comes
		/// back or must be passed in.
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// Missing7 through Missing27 take and return nothing and carry consecutive dispatch IDs
		/// from 0x60020000 to 0x60020014. TypeLibFunc(1) marks each as restricted. With
		/// PreserveSig, a failing HRESULT is not turned into a managed exception, so a failed call
		/// here returns silently.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(0x60020000)]
		[TypeLibFunc(1)]
		public virtual extern void Missing7();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020001)]
		public virtual extern void Missing8();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020002)]
		public virtual extern void Missing9();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020003)]
		public virtual extern void Missing10();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020004)]
		public virtual extern void Missing11();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020005)]
		public virtual extern void Missing12();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020006)]
		public virtual extern void Missing13();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020007)]
		public virtual extern void Missing14();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020008)]
		public virtual extern void Missing15();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020009)]
		public virtual extern void Missing16();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(0x6002000A)]
		[TypeLibFunc(1)]
		public virtual extern void Missing17();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x6002000B)]
		public virtual extern void Missing18();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x6002000C)]
		public virtual extern void Missing19();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x6002000D)]
		public virtual extern void Missing20();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x6002000E)]
		public virtual extern void Missing21();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(0x6002000F)]
		[TypeLibFunc(1)]
		public virtual extern void Missing22();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(0x60020010)]
		[TypeLibFunc(1)]
		public virtual extern void Missing23();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(0x60020011)]
		[TypeLibFunc(1)]
		public virtual extern void Missing24();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(0x60020012)]
		[TypeLibFunc(1)]
		public virtual extern void Missing25();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020013)]
		public virtual extern void Missing26();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		[DispId(0x60020014)]
		public virtual extern void Missing27();

		/// <summary>
		/// SpecialName plus the get_ and set_ prefixes pair this getter with the setter below as
		/// one indexed property, which shares DispId 0x6803003B. Unlike most members, its index is
		/// the EPYEMPLOYEEATTENDANCEDETAILSFields enum rather than a plain int.
		/// </summary>
		[DispId(0x6803003B)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_StaticEntryField([In] EPYEMPLOYEEATTENDANCEDETAILSFields lFieldConstant);

		/// <summary>
		/// The second argument is the int value being assigned to the entry chosen by the enum
		/// index.
		/// </summary>
		[SpecialName]
		[DispId(0x6803003B)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_StaticEntryField([In] EPYEMPLOYEEATTENDANCEDETAILSFields lFieldConstant, [In] int __MIDL_4481);

		/// <summary>
		/// Returns the answer as a bool. The reason enum and the BSTR message are Optional and
		/// passed by reference in both directions, so the COM side can write into them and the
		/// caller reads them after the call. CanBeDeleted, CanLoad and CanAdd follow the same
		/// pattern.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeSaved([In][Optional][Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanBeDeleted([In][Optional][Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)][Optional][In][Out] ref string sDeniedMsg);

		/// <summary>
		/// Unlike the other Can members, this one also takes the int ID of the record in question,
		/// passed in only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanLoad([In] int lID, [Optional][Out][In] ref bbCantSaveReasons lDeniedReason, [Optional][Out][MarshalAs(UnmanagedType.BStr)][In] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool CanAdd([Optional][Out][In] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)][Optional][Out][In] ref string sDeniedMsg);

		/// <summary>
		/// bNonModal defaults to false, so a call with no argument passes false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void QuickView([In] bool bNonModal = false);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Validate();

		/// <summary>
		/// TypeLibFunc(65) combines the restricted flag (1) with the hidden flag (64), so
		/// type-library browsers do not list this member.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(65)]
		public virtual extern void CloseDown();

		/// <summary>
		/// Takes a single field constant, whereas Validate above takes no arguments.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ValidateField([In] int lFieldConstant);

		/// <summary>
		/// Begin, Commit and Rollback take no arguments. Whatever they bracket is tracked inside
		/// the COM object, which means every call in a sequence must go to the same instance.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void BeginFieldsTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CommitFieldsTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RollbackFieldsTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void PrepareForSave();

		/// <summary>
		/// MarshalAs Struct marshals the return as a VARIANT. The object received can therefore be
		/// any variant-compatible type, depending on the EImportProperties value requested.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern object get_Property([In] EImportProperties lPropertyType);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_IsImportField([In] int lFieldConstant);

		/// <summary>
		/// Takes a child ID rather than a field constant and returns a BSTR, which arrives as a
		/// managed string.
		/// </summary>
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

		/// <summary>
		/// Also returned as a VARIANT, so the default's runtime type depends on the field constant
		/// asked for.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern object get_DefaultValue([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

		/// <summary>
		/// The only metadata getter keyed by the EBBSpecialFields enum. It maps that enum to an
		/// int, which callers can then use as a field constant with the other getters.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_TableNumber([In] int lFieldConstant);

		/// <summary>
		/// Takes an int field constant and returns a BSTR string. FieldNumberFromName below goes
		/// from a BSTR string to an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_Name([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_Required([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int FieldNumberFromName([In][MarshalAs(UnmanagedType.BStr)] string sName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool get_UserRequired([In] int lFieldConstant);

		/// <summary>
		/// The second argument is the bool value assigned for the given field. UserHidden,
		/// UserLookup and DisplayText use the same getter-and-setter pairing.
		/// </summary>
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool get_UserHidden([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UserLookup([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_DisplayText([In] int lFieldConstant);

		/// <summary>
		/// The value being assigned is marshaled as a BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_DisplayText([In] int lFieldConstant, [In][MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);

		/// <summary>
		/// Takes and returns nothing; any outcome beyond a failure HRESULT is not reported through
		/// this signature.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Save();

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int get_UserTableNumber([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UserCanEdit([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_ReadOnly([In] int lFieldConstant);

		/// <summary>
		/// MinNumericValue and MaxNumericValue both return int, so any bounds they report must fit
		/// in 32 bits.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_MinNumericValue([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_MaxNumericValue([In] int lFieldConstant);

		/// <summary>
		/// Asks about one property of one field, so it takes both the field constant and an
		/// EBBFieldProperties value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int get_Sequence([In] int lFieldConstant);

		/// <summary>
		/// Count, Description and Valid come from one of the listed interfaces and work on an int
		/// rule number instead of a field constant.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Count();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string Description([In] int lRuleNumber);

		/// <summary>
		/// Valid returns a bool. lInvalidField is an Optional int passed by reference in both
		/// directions, so the COM side can write a field number into it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Valid([In] int lRuleNumber, [Optional][In][Out] ref int lInvalidField);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool get_IsGACDField([In] int lFieldConstant);

		/// <summary>
		/// Returns an int for the field, while get_IsGACDField above returns only a bool for the
		/// same kind of key.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
	}
}
