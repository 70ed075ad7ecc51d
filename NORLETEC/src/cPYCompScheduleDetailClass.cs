/*
 * Exposes a registered COM object to .NET code as a runtime-callable wrapper. Every member is
 * extern, so each call is forwarded by the runtime to the COM object, and this class holds no
 * fields or logic of its own. Most members take an integer field constant and ask or set something
 * about that one field. Validation, saving, transactions and any required call order are all
 * handled inside the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security;

namespace NORLETEC
{
	/// <summary>
	/// ComImport with this Guid makes `new cPYCompScheduleDetailClass()` create the COM object
	/// registered under that class ID. ClassInterfaceType.None means no class interface is
	/// generated, so members are reached through the interfaces listed below.
	/// </summary>
	[Guid("19DFB4DB-6B2A-4cec-854B-ECAF9022A9F1")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class cPYCompScheduleDetailClass : _cPYCompScheduleDetail, cPYCompScheduleDetail, IBBPermissionInfo, IBBDataObject, IBBFKDataHelper, IBBUIConfirmed, IBBMetaField
	{
		/// <summary>
		/// This is an explicit interface implementation, so the indexer works only through an
		/// IBBDataObject reference. DispId 0 makes it the default member for late-bound IDispatch
		/// callers, so `obj(x)` in script resolves here.
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
		/// <summary>
		/// PreserveSig stops the runtime from turning a failing HRESULT into an exception.
		/// TypeLibFunc(1) marks the member restricted. The dispatch IDs run one apart from here
		/// through Missing21.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743808)]
		[TypeLibFunc(1)]
		public virtual extern void Missing7();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743809)]
		[TypeLibFunc(1)]
		public virtual extern void Missing8();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743810)]
		[TypeLibFunc(1)]
		public virtual extern void Missing9();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743811)]
		[TypeLibFunc(1)]
		public virtual extern void Missing10();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743812)]
		[TypeLibFunc(1)]
		public virtual extern void Missing11();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743813)]
		[TypeLibFunc(1)]
		public virtual extern void Missing12();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743814)]
		[TypeLibFunc(1)]
		public virtual extern void Missing13();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743815)]
		[TypeLibFunc(1)]
		public virtual extern void Missing14();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743816)]
		[TypeLibFunc(1)]
		public virtual extern void Missing15();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743817)]
		[TypeLibFunc(1)]
		public virtual extern void Missing16();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743818)]
		[TypeLibFunc(1)]
		public virtual extern void Missing17();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743819)]
		[TypeLibFunc(1)]
		public virtual extern void Missing18();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743820)]
		[TypeLibFunc(1)]
		public virtual extern void Missing19();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743821)]
		[TypeLibFunc(1)]
		public virtual extern void Missing20();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743822)]
		[TypeLibFunc(1)]
		public virtual extern void Missing21();
		/// <summary>
		/// This getter shares its DispId with set_StaticEntryField below, so COM sees the two as
		/// the get and put halves of one indexed property keyed by the field enum.
		/// </summary>
		[DispId(1745027125)]
		public virtual extern int get_StaticEntryField([In] EPYCOMPTYPESCHEDULEDETAILSFields lFieldConstant);
		[DispId(1745027125)]
		public virtual extern void set_StaticEntryField([In] EPYCOMPTYPESCHEDULEDETAILSFields lFieldConstant, [In] int value);
		/// <summary>
		/// The reason and message are [In][Out] by ref, so the callee can write back into the
		/// caller's variables alongside the bool result. Optional lets late-bound callers omit
		/// them.
		/// </summary>
		public virtual extern bool CanBeSaved([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		public virtual extern bool CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// Unlike the other Can* checks, this one also takes the record ID to test before loading.
		/// </summary>
		public virtual extern bool CanLoad([In] int lID, [In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		public virtual extern bool CanAdd([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
		/// <summary>
		/// When the argument is omitted, it defaults to false.
		/// </summary>
		public virtual extern void QuickView([In] bool bNonModal = false);
		public virtual extern void Validate();
		/// <summary>
		/// TypeLibFunc(65) combines the restricted (1) and hidden (64) flags, so type browsers do
		/// not list this member.
		/// </summary>
		[TypeLibFunc(65)]
		public virtual extern void CloseDown();
		public virtual extern void ValidateField([In] int lFieldConstant);
		/// <summary>
		/// The wrapper keeps no transaction state. Any pairing of Begin with Commit or Rollback is
		/// checked only by the COM object.
		/// </summary>
		public virtual extern void BeginFieldsTransaction();
		public virtual extern void CommitFieldsTransaction();
		public virtual extern void RollbackFieldsTransaction();
		/// <summary>
		/// The value travels as a VARIANT by ref, so the callee may replace the caller's object.
		/// The translation type is passed through to the COM object unchanged.
		/// </summary>
		public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object value);
		/// <summary>
		/// The return value is marshaled as a VARIANT, so callers get a boxed value whose runtime
		/// type depends on the field.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
		public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
		public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
		public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object get_DefaultValue([In] int lFieldConstant);
		public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
		public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
		public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
		public virtual extern int get_TableNumber([In] int lFieldConstant);
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_Name([In] int lFieldConstant);
		public virtual extern bool get_Required([In] int lFieldConstant);
		public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
		/// <summary>
		/// Converts a field name to the same integer constant that the per-field members take.
		/// </summary>
		public virtual extern int FieldNumberFromName([In][MarshalAs(UnmanagedType.BStr)] string sName);
		public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
		public virtual extern bool get_UserRequired([In] int lFieldConstant);
		/// <summary>
		/// Together with get_UserRequired, this forms an indexed read/write pair. The same holds
		/// for UserHidden, UserLookup and DisplayText below.
		/// </summary>
		public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool value);
		public virtual extern bool get_UserHidden([In] int lFieldConstant);
		public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool value);
		public virtual extern bool get_UserLookup([In] int lFieldConstant);
		public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool value);
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_DisplayText([In] int lFieldConstant);
		public virtual extern void set_DisplayText([In] int lFieldConstant, [In][MarshalAs(UnmanagedType.BStr)] string value);
		public virtual extern void Save();
		public virtual extern int get_UserTableNumber([In] int lFieldConstant);
		public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
		public virtual extern bool get_ReadOnly([In] int lFieldConstant);
		public virtual extern int get_MinNumericValue([In] int lFieldConstant);
		public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
		/// <summary>
		/// The check depends on both the field constant and the specific property being asked
		/// about.
		/// </summary>
		public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
		public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
		public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
		public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
		/// <summary>
		/// The Sequence result is returned exactly as the COM object reports it for the given field
		/// constant.
		/// </summary>
		public virtual extern int get_Sequence([In] int lFieldConstant);
	}
}
