/*
 * Declares a managed proxy for a COM coclass with a fixed CLSID. Creating it with new asks COM for
 * that coclass, and every member is an extern call that the runtime forwards to the matching
 * method of the COM object behind it. No managed fields are declared, so all record state lives in
 * the COM object and is shared by every interface it exposes. Those interfaces cover record access
 * (Init, Load, Save, Validate, Delete), permission checks, numbered rules, field metadata, import
 * properties and field transactions. Where two interfaces declare a member with the same name, an
 * explicit interface implementation sits beside the public one, so which entry runs depends on the
 * interface type the caller holds.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

//-----------------------------------------------------------------------------
// Object Implementation
//-----------------------------------------------------------------------------
namespace NORLETEC
{
	/// <summary>
	/// ComImport with this Guid makes the runtime create the object through COM using that class
	/// ID, and FCanCreate marks the coclass as creatable. ClassInterfaceType.None means no class
	/// interface is generated, so the object is reached only through the interfaces listed in the
	/// base list.
	/// </summary>
	[ComImport, Guid("0B08BA5C-9AFE-4C35-9344-24671EC861E6"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class CPYDepartmentClass : _CPYDepartment, NORLETEC.CPYDepartment, NORLETEC.IBBPermissionInfo, NORLETEC.IBBFieldDefer, NORLETEC.IBBTopLockable, NORLETEC.IBBSpecificRule, NORLETEC.IBBDeletionRule, NORLETEC.IBBUIConfirmed, NORLETEC.IBBMetaField, NORLETEC.IBBImport, NORLETEC.IBBTopObject, NORLETEC.IBBDataObject
	{
		/// <summary>
		/// DispId 0 is the COM default-member id, so late-bound callers that index the object
		/// directly reach this getter and setter. The value is typed object and travels as a
		/// VARIANT, so one indexer serves fields of any type. It is an explicit implementation, so
		/// managed code must cast to IBBDataObject to use it.
		/// </summary>
		[System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing48 are 42 restricted members with consecutive DispIds starting
        /// at 1610743808, one per member. FRestricted hides them from scripting clients.
        /// PreserveSig with a void return means any failing HRESULT they produce is dropped instead
        /// of being raised as an exception.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing7();
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743811)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing10();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743812)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743813)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing12();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743814)]
        public virtual extern void Missing13();
        /// <summary>
        /// PreserveSig | InternalCall is the same flag set as InternalCall | PreserveSig, because
        /// the order of the flags in a bitwise or has no effect.
        /// </summary>
        [DispId(1610743815)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743816)]
        public virtual extern void Missing15();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743818)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing17();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743819)]
        public virtual extern void Missing18();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743820)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing19();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743821)]
        public virtual extern void Missing20();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743822)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing21();
        [DispId(1610743823)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing22();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743824)]
        public virtual extern void Missing23();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743825)]
        public virtual extern void Missing24();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743826)]
        public virtual extern void Missing25();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743827)]
        public virtual extern void Missing26();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743828)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing27();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743829)]
        public virtual extern void Missing28();
        [DispId(1610743830)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing29();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743831)]
        public virtual extern void Missing30();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743832)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing31();
        [DispId(1610743833)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing32();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743834)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing33();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743835)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing34();
        [DispId(1610743836)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing35();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743837)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing36();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743838)]
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing37();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743839)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing38();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743840)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing39();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743841)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing40();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743842)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing41();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743843)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing42();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743844)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing43();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743845)]
        public virtual extern void Missing44();
        [DispId(1610743846)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing45();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743847)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing46();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743848)]
        public virtual extern void Missing47();
        /// <summary>
        /// Missing48 ends the restricted run at DispId 1610743849. Init, the next member, begins a
        /// separate run of DispIds at 1610809424.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743849)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing48();
        /// <summary>
        /// Unlike the restricted members, this and the following methods lack PreserveSig, so a
        /// failing HRESULT from COM surfaces as a managed exception. The session context is passed
        /// by reference with In and Out marshaling, so the callee receives the interface pointer
        /// and may replace the caller's variable. An explicit IBBTopObject.Init appears further
        /// down.
        /// </summary>
        [DispId(1610809424)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// Three CloseDown entries exist: this public one and explicit ones for IBBTopObject and
        /// IBBDataObject. The IBBDataObject one is also hidden and restricted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809425)]
        public virtual extern void CloseDown();
        /// <summary>
        /// bReadOnly is optional and marshaled In and Out by reference, so the callee can change
        /// the caller's flag. Load(int) further down takes only the ID, and LoadReadOnly(int) is a
        /// third entry that takes an ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809426)]
        public virtual extern void Load([In] int lID, [In, Out, Optional] ref bool bReadOnly);
        /// <summary>
        /// Explicit Save entries for IBBMetaField and IBBTopObject appear further down, so a caller
        /// holding either interface reaches that copy rather than this one.
        /// </summary>
        [DispId(1610809427)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();
        /// <summary>
        /// IBBDataObject has its own explicit Validate. ValidateField further down takes a single
        /// field constant instead of checking the whole object.
        /// </summary>
        [DispId(1610809428)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();
        /// <summary>
        /// Nothing here calls CanBeDeleted before Delete, so any check ordering is left to the
        /// caller or to the COM object.
        /// </summary>
        [DispId(1610809429)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Delete();
        /// <summary>
        /// SpecialName marks a COM property accessor. The get and set share DispId 1745027150, so
        /// late-bound callers see one indexed int property keyed by an EPYDEPARTMENTSFields value.
        /// The new value is the second set_ argument, __MIDL_3895.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027150), SpecialName]
        public virtual extern int get_StaticEntryField([In] EPYDEPARTMENTSFields lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027150), SpecialName]
        public virtual extern void set_StaticEntryField([In] EPYDEPARTMENTSFields lFieldConstant, [In] int __MIDL_3895);
        /// <summary>
        /// The getter returns a plain bool, while the setter below takes its bool by reference with
        /// In and Out marshaling. Both share DispId 1745027149 as the two halves of one property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(1745027149)]
        public virtual extern bool get_ReadOnlyMode();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(1745027149)]
        public virtual extern void set_ReadOnlyMode([In, Out] ref bool __MIDL_3897);
        /// <summary>
        /// The four permission checks return a bool. Through optional by-reference arguments they
        /// can also fill a bbCantSaveReasons code and a message string. The message marshals as a
        /// BSTR in both directions, and a null string crosses as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(1610809431)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809432)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad is the only check that needs the record ID. It comes first, ahead of the two
        /// optional reason arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809433)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// CopyFrom takes only a department ID and returns nothing, so a failure shows up only as
        /// the exception raised from a failing HRESULT.
        /// </summary>
        [DispId(1610809476)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CopyFrom([In] int lDepartmentID);
        /// <summary>
        /// These are explicit copies of the four permission checks, with the same signatures as the
        /// public ones above. A caller holding IBBPermissionInfo reaches these, while a caller
        /// holding the class reaches the public methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool NORLETEC.IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// DeferFields and RequestException are parameterless or take one field constant, and
        /// return nothing. Any effect they have stays inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeferFields();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RequestException([In] int lFieldConstant);
        /// <summary>
        /// LoadReadOnly takes only an ID, with no by-reference flag, unlike Load with bReadOnly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LoadReadOnly([In] int lID);
        /// <summary>
        /// Count, Description and Valid below form a numbered rule list. Description and Valid take
        /// an lRuleNumber, and Valid can report a field through the optional by-reference
        /// lInvalidField.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        /// <summary>
        /// Explicit IBBDeletionRule versions of Count and Description give that interface entries
        /// separate from the public ones above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int NORLETEC.IBBDeletionRule.Count();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string NORLETEC.IBBDeletionRule.Description([In] int lRuleNumber);
        /// <summary>
        /// This Valid overload takes only a rule number and has no lInvalidField output, unlike the
        /// overload above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber);
        /// <summary>
        /// MarshalAs Struct on an object return means the default value comes back as a VARIANT, so
        /// it can hold a value of any field type.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        /// <summary>
        /// Each field-metadata getter takes a field constant as an int and returns one property of
        /// that field. Among them only UserRequired, UserHidden, UserLookup and DisplayText declare
        /// set_ methods.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        /// <summary>
        /// get_SpecialFieldNumber is keyed by an EBBSpecialFields value rather than a field
        /// constant, and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_Name([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        /// <summary>
        /// FieldNumberFromName takes a name as a BSTR and returns an int, the same type the field
        /// accessors take as lFieldConstant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        /// <summary>
        /// UserRequired, UserHidden and UserLookup each pair an int-keyed getter with a setter that
        /// takes the field constant and a bool.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        /// <summary>
        /// DisplayText is a string property per field, marshaled as a BSTR in both the getter and
        /// the setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        /// <summary>
        /// This explicit IBBMetaField.Save is separate from the public Save and from
        /// IBBTopObject.Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBMetaField.Save();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        /// <summary>
        /// ReadOnly here takes a field constant, unlike the ReadOnlyMode property above, which has
        /// no key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        /// <summary>
        /// The minimum and maximum numeric values are returned as plain ints for the given field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// get_UserCanEditProperty is keyed by two values, a field constant and an
        /// EBBFieldProperties member.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        /// <summary>
        /// get_ChildOverrideObjDesc is keyed by lChildID rather than a field constant, and returns
        /// a BSTR.
        /// </summary>
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// PrepareForSave takes no arguments and returns nothing, so it works only on state held by
        /// the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// Import properties are keyed by an EImportProperties value and returned as a VARIANT
        /// through MarshalAs Struct.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        /// <summary>
        /// This explicit IBBTopObject.Init has the same by-reference session context as the public
        /// Init.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// This Load overload takes only the ID, with no read-only flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Load([In] int lID);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.Delete();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.Save();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBTopObject.CloseDown();

        /// <summary>
        /// bNonModal defaults to false, so a call without an argument passes false. C# inserts the
        /// default at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void NORLETEC.IBBDataObject.Validate();
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        extern void NORLETEC.IBBDataObject.CloseDown();
        /// <summary>
        /// ValidateField checks one field named by its constant, unlike the Validate entries, which
        /// take no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// No managed state links Begin, Commit and Rollback. Any pairing between them is kept by
        /// the COM object, and nothing here checks that a Commit or Rollback follows a Begin.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
	}
}
