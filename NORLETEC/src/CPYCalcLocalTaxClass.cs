/*
 * Exposes a COM class to managed code. Because the class is marked ComImport with a Guid and every
 * member is extern InternalCall, creating it with new asks COM for the registered object, and each
 * call is forwarded to that object, so no logic or state lives in this type. Members fall into
 * groups: per-field data and metadata keyed by an int field constant, validation and rule queries
 * keyed by a rule number, field-edit transactions, and save and import hooks. Strings cross as
 * BSTRs, object results as VARIANTs, and ref parameters are copied in and back out. Nothing here
 * enforces an order between calls such as PrepareForSave and Save or the transaction trio.
 */
using Scripting;
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// ClassInterfaceType.None generates no class interface for COM clients, so the object is
    /// reached only through the interfaces listed on the class.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("D4B07314-79BD-4AF7-B7DA-299BEA402DF5")]
    [ComImport]
    public class CPYCalcLocalTaxClass : _CPYCalcLocalTax, CPYCalcLocalTax, IBBDataObject, IBBDeletionRule, IBBSpecificRule, IBBMetaField, IBBImport, IBBUIConfirmed
    {
        /// <summary>
        /// The indexer is an explicit IBBDataObject implementation, so C# code can use it only
        /// through an IBBDataObject reference, never through a CPYCalcLocalTaxClass variable.
        /// DispId(0) makes it the default member for late-bound callers. The field constant is the
        /// key, and values travel as untyped object, so callers must cast what they read.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing24 are restricted, take no arguments and return nothing, and
        /// they carry consecutive dispatch IDs. PreserveSig keeps the declared void signature, so
        /// no HRESULT is checked and a failure in these calls raises no exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743808)]
        public virtual extern void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        public virtual extern void Missing8();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        public virtual extern void Missing9();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743811)]
        public virtual extern void Missing10();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743812)]
        public virtual extern void Missing11();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743813)]
        public virtual extern void Missing12();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743814)]
        public virtual extern void Missing13();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743815)]
        public virtual extern void Missing14();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743816)]
        public virtual extern void Missing15();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743817)]
        public virtual extern void Missing16();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743818)]
        public virtual extern void Missing17();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743819)]
        public virtual extern void Missing18();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743820)]
        public virtual extern void Missing19();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743821)]
        public virtual extern void Missing20();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743822)]
        public virtual extern void Missing21();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743823)]
        public virtual extern void Missing22();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743824)]
        public virtual extern void Missing23();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743825)]
        public virtual extern void Missing24();

        /// <summary>
        /// A caller holding the class type gets this Validate. A caller holding an IBBDataObject
        /// gets the separate explicit declaration further down.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809412)]
        public virtual extern void Validate();

        /// <summary>
        /// sState is an in/out BSTR: the caller's string is sent, and whatever the COM side leaves
        /// in it is copied back. The caller's variable may therefore change after the call, and C#
        /// requires it to be assigned before it is passed. The result comes back as an
        /// IBBDataObject interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809427)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject LocalTaxID([In] int lTaxid, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sState);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809429)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetLocalDescription([In] int lTaxid);

        /// <summary>
        /// The tax comes back as a string, not a number, so callers doing arithmetic must convert
        /// it themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetLocalTax([In] int lTaxid);

        /// <summary>
        /// C# cannot declare named properties that take parameters, so the StaticEntryField
        /// property appears as this get_/set_ pair sharing one dispatch ID. The key here is typed
        /// as EPYCALCLOCALTAXFields, while the other field accessors take a plain int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        public virtual extern int get_StaticEntryField([In] EPYCALCLOCALTAXFields lFieldConstant);

        /// <summary>
        /// __MIDL_2890 is the value being assigned to the field named by lFieldConstant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        public virtual extern void set_StaticEntryField([In] EPYCALCLOCALTAXFields lFieldConstant, [In] int __MIDL_2890);

        /// <summary>
        /// The default of false is filled in by the C# compiler at each call site, so omitting the
        /// argument sends false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataObject.Validate();

        /// <summary>
        /// The FRestricted and FHidden flags keep CloseDown out of normal type-library browsing,
        /// but it is still public to managed callers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        public virtual extern void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);

        /// <summary>
        /// Begin, Commit and Rollback hold no managed state, so this wrapper neither pairs nor
        /// nests them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();

        /// <summary>
        /// The public Count and Description serve class-typed callers. The explicit IBBSpecificRule
        /// versions below serve interface-typed callers; both take the same rule number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int IBBSpecificRule.Count();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);

        /// <summary>
        /// The one-argument overload only reports whether the rule holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber);

        /// <summary>
        /// lInvalidField is an optional in/out int: the caller's value is sent and may be
        /// overwritten on return, letting the callee report a field number alongside the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In] [Out] [Optional] ref int lInvalidField);

        /// <summary>
        /// MarshalAs Struct on an object return means a VARIANT, so the default may be any
        /// automation type, and the caller must check or cast it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Required([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);

        /// <summary>
        /// Maps a field name to the int field constant that the keyed members expect, so a
        /// name-based caller can reach get_Required, get_MaxFieldLength and the rest.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In] [MarshalAs(UnmanagedType.BStr)] string sName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);

        /// <summary>
        /// This setter follows the same get_/set_ split as StaticEntryField. The __MIDL_ parameter
        /// is the new flag value, and set_UserHidden and set_UserLookup follow the same pattern.
        /// </summary>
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
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);

        /// <summary>
        /// The display text is sent as a BSTR, so a null string crosses as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In] [MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);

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
        /// The answer depends on two keys, the field constant and an EBBFieldProperties value, so
        /// each field can allow edits to some properties and not others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);

        /// <summary>
        /// PrepareForSave and Save are independent calls here; running one does not trigger the
        /// other from the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();

        /// <summary>
        /// The import property is selected by an EImportProperties value and returned as a VARIANT,
        /// so callers must cast the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);

        /// <summary>
        /// Reports, per field constant, whether that field takes part in import. It is the last
        /// forwarded member and, like the rest, has no managed body.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
    }
}
