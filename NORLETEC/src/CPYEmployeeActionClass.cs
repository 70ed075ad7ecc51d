/*
 * Gives managed code a typed handle on a COM object: every member is an extern InternalCall stub,
 * and the runtime forwards each call to the matching slot of the COM object created from the class
 * GUID. No member keeps state on the managed side. Public virtual members implement their
 * interface members by matching name and signature. Where a member is also implemented explicitly,
 * calls made through that interface go to the explicit stub instead. The three indexers and
 * several members are explicit only, so a caller has to cast to the right interface to reach them.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// ComImport together with the Guid makes `new CPYEmployeeActionClass()` create the COM object
	/// registered under this CLSID, and TypeLibTypeFlags.FCanCreate marks it as creatable.
	/// ClassInterfaceType.None means no class interface is generated, so callers reach the object
	/// only through the listed interfaces.
	/// </summary>
	[Guid("24500280-E748-45F6-B87B-381794515D89")]
	[ComImport]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ClassInterface(ClassInterfaceType.None)]
	public class CPYEmployeeActionClass : _CPYEmployeeAction, CPYEmployeeAction, IBBMetaField, IBBGACD, IBBPermissionInfo, IBBDeletionRule, IBBImport, IBBSpecificRule, IBBTopObject, IBBAction, IBBTopLockable, IBBUIConfirmed, IBBDataObject
	{
		/// <summary>
		/// Default member of IBBDataObject, since DispId 0 is DISPID_VALUE, so a late-bound call
		/// with no member name reaches this indexer. Because it is explicit, a caller must hold an
		/// IBBDataObject reference, for example `((IBBDataObject)obj)[5]`, to read or write a field
		/// by integer constant.
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// Missing7 through Missing48 fill consecutive vtable slots, with dispatch IDs that rise by
		/// one per slot. Calls to later members must land at the right offsets, so removing or
		/// reordering any of these stubs would send every later call to the wrong COM method.
		/// TypeLibFunc flag 1 is FRestricted. PreserveSig means the runtime does not turn a failing
		/// HRESULT from these slots into an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743808)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing7();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743809)]
		public virtual extern void Missing8();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743810)]
		public virtual extern void Missing9();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743811)]
		public virtual extern void Missing10();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743812)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing11();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743813)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing12();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743814)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing13();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743815)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing14();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743816)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing15();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743817)]
		public virtual extern void Missing16();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743818)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing17();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743819)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing18();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743820)]
		public virtual extern void Missing19();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743821)]
		public virtual extern void Missing20();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743822)]
		public virtual extern void Missing21();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743823)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing22();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743824)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing23();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743825)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing24();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743826)]
		public virtual extern void Missing25();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743827)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing26();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743828)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing27();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743829)]
		public virtual extern void Missing28();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743830)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing29();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743831)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing30();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743832)]
		public virtual extern void Missing31();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743833)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing32();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743834)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing33();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743835)]
		public virtual extern void Missing34();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743836)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing35();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743837)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing36();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743838)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing37();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743839)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing38();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743840)]
		public virtual extern void Missing39();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743841)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing40();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743842)]
		public virtual extern void Missing41();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743843)]
		public virtual extern void Missing42();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743844)]
		public virtual extern void Missing43();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743845)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing44();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743846)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing45();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)1)]
		[DispId(1610743847)]
		public virtual extern void Missing46();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743848)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing47();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743849)]
		[TypeLibFunc((short)1)]
		public virtual extern void Missing48();

		/// <summary>
		/// The two optional ref parameters are in/out, so the COM side may write back a reason code
		/// and a BSTR message when it returns false. A caller that wants the message must pass
		/// variables, not constants. Calls made through IBBPermissionInfo go to the explicit CanAdd
		/// further down, not to this one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809421)]
		public virtual extern bool CanAdd([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		/// <summary>
		/// Uses the same in/out reason and message pattern as CanAdd. IBBPermissionInfo and
		/// IBBAction each have an explicit CanBeDeleted stub, so only references of other types
		/// that declare this member bind here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809422)]
		public virtual extern bool CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		/// <summary>
		/// Follows the CanAdd pattern, and IBBPermissionInfo and IBBAction calls go to their own
		/// explicit stubs. Each stub forwards to the COM object on its own, so the shown code
		/// cannot show that the three give the same answer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809423)]
		public virtual extern bool CanBeSaved([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		/// <summary>
		/// Unlike the other permission checks, this one takes an ID to check before loading. The
		/// explicit IBBPermissionInfo.CanLoad names the same int parameter lID rather than
		/// lParentID.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809424)]
		public virtual extern bool CanLoad([In] int lParentID, [In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		/// <summary>
		/// The result comes back as a VARIANT, marshalled to object. IBBTopObject.Delete and
		/// IBBAction.Delete are void, so this value is lost when the object is deleted through
		/// either of those interfaces.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809425)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object Delete();

		/// <summary>
		/// The session context is passed by ref as a COM interface pointer, so the COM object may
		/// replace the caller's reference. IBBTopObject and IBBAction have their own explicit Init
		/// stubs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809427)]
		public virtual extern void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

		/// <summary>
		/// If C# code calls `Load(42)`, it resolves to the one-parameter Load below rather than
		/// this one. The language prefers the overload that leaves no optional parameter out, so
		/// this stub runs only when bReadOnly is given explicitly.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809429)]
		public virtual extern void Load([In] int lID, [In][Optional][DefaultParameterValue(false)] bool bReadOnly);

		/// <summary>
		/// Calls through IBBTopObject, IBBAction and IBBMetaField each reach their own explicit
		/// Save stub instead.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809430)]
		public virtual extern void Save();

		/// <summary>
		/// IBBTopObject, IBBAction and IBBDataObject each have an explicit CloseDown, so this
		/// public one serves only references of other types that declare it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809436)]
		public virtual extern void CloseDown();

		/// <summary>
		/// Setter half of a COM property that takes a parameter, which C# can only express as a
		/// get_/set_ method pair. It shares dispatch ID 1745027104 with get_StaticEntryField, so
		/// COM sees the pair as the put and get of one property keyed by an EACTIONSFields value.
		/// __MIDL_3934 is the value being set.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027104)]
		public virtual extern void set_StaticEntryField([In] EACTIONSFields lFieldConstant, [In] int __MIDL_3934);

		/// <summary>
		/// Reads back the int value that set_StaticEntryField stores for the same EACTIONSFields
		/// key.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(1745027104)]
		public virtual extern int get_StaticEntryField([In] EACTIONSFields lFieldConstant);

		/// <summary>
		/// The default is returned as a VARIANT, so callers get an object whose runtime type
		/// depends on the field.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_DefaultValue([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_TableNumber([In] int lFieldConstant);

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

		/// <summary>
		/// Maps a field name, sent as a BSTR, to the int field constant that the other per-field
		/// accessors take.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int FieldNumberFromName([In][MarshalAs(UnmanagedType.BStr)] string sName);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UserRequired([In] int lFieldConstant);

		/// <summary>
		/// Writes the value that get_UserRequired reads back. Like set_UserHidden, set_UserLookup
		/// and set_DisplayText, it is a separate COM call with no managed-side caching.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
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

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_DisplayText([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_DisplayText([In] int lFieldConstant, [In][MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);

		/// <summary>
		/// IBBMetaField's own Save stub, so code holding an IBBMetaField reference does not reach
		/// the public Save.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBMetaField.Save();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_UserTableNumber([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UserCanEdit([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_ReadOnly([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_MinNumericValue([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_MaxNumericValue([In] int lFieldConstant);

		/// <summary>
		/// Unlike the other field flags, this one takes a second key, so the answer is per field
		/// and per EBBFieldProperties value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_Sequence([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_IsGACDField([In] int lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);

		/// <summary>
		/// Explicit implementations for IBBPermissionInfo. They keep the same in/out reason and
		/// message parameters as the public permission checks, but are a separate binding for
		/// callers holding that interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IBBPermissionInfo.CanBeSaved([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IBBPermissionInfo.CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IBBPermissionInfo.CanLoad([In] int lID, [In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IBBPermissionInfo.CanAdd([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		/// <summary>
		/// Public rule count and rule description. Calls through IBBSpecificRule go to the explicit
		/// Count and Description below, so these serve other interfaces that declare the same
		/// members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int Count();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string Description([In] int lRuleNumber);

		/// <summary>
		/// Takes only a rule number. Calling `Valid(3)` from C# binds here rather than to the
		/// two-argument overload, because no optional parameter is omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Valid([In] int lRuleNumber);

		/// <summary>
		/// A standalone call into the COM object; the shown code does not invoke it from Save.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void PrepareForSave();

		/// <summary>
		/// The import property is chosen by an EImportProperties value and returned as a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_Property([In] EImportProperties lPropertyType);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern bool get_IsImportField([In] int lFieldConstant);

		/// <summary>
		/// Explicit IBBSpecificRule versions of Count and Description, so that interface's calls
		/// reach its own slots.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern int IBBSpecificRule.Count();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		extern string IBBSpecificRule.Description([In] int lRuleNumber);

		/// <summary>
		/// The optional in/out lInvalidField lets the COM side report which field failed a rule.
		/// The caller must pass a variable to receive it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern bool Valid([In] int lRuleNumber, [In][Out][Optional] ref int lInvalidField);

		/// <summary>
		/// Explicit lifecycle stubs for IBBTopObject. Its Delete is void, unlike the public Delete
		/// that returns a VARIANT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopObject.Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

		/// <summary>
		/// A one-argument Load with no read-only flag. Plain `Load(id)` calls from C# resolve here.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Load([In] int lID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopObject.Delete();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopObject.Save();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBTopObject.CloseDown();

		/// <summary>
		/// IBBAction's indexer, keyed by EACTIONSFields, with values marshalled as VARIANT in both
		/// directions. It is reachable only through an IBBAction reference.
		/// </summary>
		extern object IBBAction.this[[In] EACTIONSFields cmp]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		/// <summary>
		/// Explicit IBBAction permission and lifecycle stubs. They mirror the public members but
		/// bind to IBBAction's own slots.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IBBAction.CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern bool IBBAction.CanBeSaved([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBAction.CloseDown();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBAction.Delete();

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBAction.Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

		/// <summary>
		/// IBBAction's Load keeps the optional bReadOnly parameter with a default of false, so an
		/// IBBAction caller can omit it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBAction.Load([In] int lID, [In][Optional][DefaultParameterValue(false)] bool bReadOnly);

		/// <summary>
		/// The read-only flag is exposed as a get/set property only through IBBAction, with each
		/// access being a COM call.
		/// </summary>
		extern bool IBBAction.ReadOnlyMode
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		extern void IBBAction.Save();

		/// <summary>
		/// An alternative to passing bReadOnly to Load, with the ID as its only argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void LoadReadOnly([In] int lID);

		/// <summary>
		/// bNonModal defaults to false when it is omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void QuickView([In][Optional][DefaultParameterValue(false)] bool bNonModal);

		/// <summary>
		/// Takes no arguments. The per-field check is ValidateField, and the per-rule checks are
		/// the Valid overloads.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Validate();

		/// <summary>
		/// TypeLibFunc 0x41 combines FRestricted (0x1) and FHidden (0x40). Calls through
		/// IBBDataObject reach this stub, not the public CloseDown.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)0x41)]
		extern void IBBDataObject.CloseDown();

		/// <summary>
		/// Validates one field by its int constant, the same kind of key that the IBBDataObject
		/// indexer and the metadata accessors use.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ValidateField([In] int lFieldConstant);

		/// <summary>
		/// BeginFieldsTransaction, CommitFieldsTransaction and RollbackFieldsTransaction are three
		/// independent COM calls. Nothing on the managed side tracks whether a begin is still open.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void BeginFieldsTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CommitFieldsTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void RollbackFieldsTransaction();
		/// <summary>
		/// The indexer of the CPYEmployeeAction interface, keyed by EACTIONSFields with VARIANT
		/// values. Being explicit, it needs a CPYEmployeeAction reference, since the class itself
		/// exposes no indexer.
		/// </summary>
		extern object CPYEmployeeAction.this[[In] EACTIONSFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
	}
}
