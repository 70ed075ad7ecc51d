/*
 * Wraps a COM component for managed code. Creating it with new asks COM to instantiate the class
 * registered under the GUID below. Every member is an extern with no managed body, so the runtime
 * routes each call to the matching member of the COM object's interfaces. Callers reach the
 * component through the thirteen listed interfaces, and most members take an integer field
 * constant and return metadata, values or user settings for that field. Strings cross the boundary
 * as BSTRs and object values as VARIANTs.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC {
  /// <summary>
  /// ClassInterfaceType.None stops the runtime from exposing a generated class interface, so
  /// callers see only the listed interfaces. ComImport with Guid makes construction go through COM
  /// activation of that class ID rather than a managed constructor. If that class is not registered
  /// on the machine, construction throws at run time.
  /// </summary>
  [ClassInterface(ClassInterfaceType.None)]
  [Guid("98FD2A5C-5DD9-4B4C-BD25-58DE15E05A85")]
  [ComImport]
  public class CPYEventClass : 
    _CPYEvent,
    CPYEvent,
    IBBMetaField,
    IBBDataObject,
    IBBWarningRule,
    IBBGACD,
    IBBFieldsDefaults,
    IBBFKDataHelper,
    IBBPermissionInfo,
    IBBImport,
    IBBUIConfirmed,
    IBBTableEntryField,
    IBBMetaFieldEx1
  {
      /// <summary>
      /// Explicit implementation of the IBBDataObject indexer, reachable only through an
      /// IBBDataObject reference. Dispatch ID 0 makes it the default member, so late-bound callers
      /// can index the object directly: obj[5] reads field constant 5. No check on lFieldConstant
      /// or on the value is made on the managed side before the call reaches the component.
      /// </summary>
      [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
    /// <summary>
    /// Missing7 through Missing39 form a block of 33 parameterless void methods whose dispatch IDs
    /// rise by one, from 1610743808 to 1610743840, in declaration order. PreserveSig means a
    /// failing result is not turned into an exception. TypeLibFunc flag 1 is FRestricted, which
    /// marks each of them restricted in type-library terms.
    /// </summary>
    [DispId(1610743808)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing7();
    /// <summary>
    /// The order of the three attributes varies across this block, but attribute order has no
    /// effect in C#. Only the name and the dispatch ID tell these declarations apart.
    /// </summary>
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610743809)]
    public virtual extern void Missing8();
    [DispId(1610743810)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing9();
    [DispId(1610743811)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing10();
    [TypeLibFunc((short)1)]
    [DispId(1610743812)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing11();
    [DispId(1610743813)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing12();
    [TypeLibFunc((short)1)]
    [DispId(1610743814)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing13();
    [DispId(1610743815)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing14();
    [DispId(1610743816)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing15();
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610743817)]
    public virtual extern void Missing16();
    [TypeLibFunc((short)1)]
    [DispId(1610743818)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing17();
    [DispId(1610743819)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing18();
    [DispId(1610743820)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing19();
    [DispId(1610743821)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing20();
    [DispId(1610743822)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing21();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    [DispId(1610743823)]
    public virtual extern void Missing22();
    [TypeLibFunc((short)1)]
    [DispId(1610743824)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing23();
    [DispId(1610743825)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing24();
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610743826)]
    public virtual extern void Missing25();
    [TypeLibFunc((short)1)]
    [DispId(1610743827)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing26();
    [DispId(1610743828)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing27();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    [DispId(1610743829)]
    public virtual extern void Missing28();
    [TypeLibFunc((short)1)]
    [DispId(1610743830)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing29();
    [DispId(1610743831)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing30();
    [DispId(1610743832)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing31();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610743833)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing32();
    [DispId(1610743834)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing33();
    [DispId(1610743835)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing34();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610743836)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing35();
    [DispId(1610743837)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)1)]
    public virtual extern void Missing36();
    [TypeLibFunc((short)1)]
    [DispId(1610743838)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing37();
    [DispId(1610743839)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing38();
    [TypeLibFunc((short)1)]
    [DispId(1610743840)]
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Missing39();
    /// <summary>
    /// This getter and the setter below share dispatch ID 1745027145, the way the get and put of
    /// one COM property share an ID. SpecialName marks both as accessors. The key is typed
    /// EPYEVENTSFields rather than the bare int used by the other field-keyed members.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027145)]
    [SpecialName]
    public virtual extern int get_StaticEntryField([In] EPYEVENTSFields lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1745027145)]
    public virtual extern void set_StaticEntryField([In] EPYEVENTSFields lFieldConstant, [In] int value);
    /// <summary>
    /// CanAdd, CanBeDeleted and CanBeSaved return a bool, and the component may write through the
    /// optional by-reference lDeniedReason and sDeniedMsg. Because the type is COM-imported, a C#
    /// caller may omit these ref arguments. A caller that wants the reason must pass variables and
    /// read them after the call.
    /// </summary>
    [DispId(1610809419)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [DispId(1610809420)]
    public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [DispId(1610809421)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// Differs from the three permission checks above only by the leading lID argument passed to
    /// the component.
    /// </summary>
    [DispId(1610809422)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// The result is marshaled from a VARIANT, so the managed object can be null, a boxed number, a
    /// string or another COM-compatible type. Callers must check its runtime type before casting.
    /// </summary>
    [return: MarshalAs(UnmanagedType.Struct)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern object get_DefaultValue([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
    /// <summary>
    /// Length limits and, further down, the minimum and maximum numeric values all come back as
    /// 32-bit ints keyed by field constant.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
    /// <summary>
    /// Unlike most getters here, this one takes an EBBSpecialFields value and returns an int. That
    /// result has the same type as the lFieldConstant keys the other members accept.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int get_TableNumber([In] int lFieldConstant);
    /// <summary>
    /// The name comes back as a BSTR converted to a managed string; a null BSTR arrives as null.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    [SpecialName]
    public virtual extern string get_Name([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_Required([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
    /// <summary>
    /// Takes a BSTR name and returns an int, the same type the lFieldConstant parameters elsewhere
    /// expect.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_UserRequired([In] int lFieldConstant);
    /// <summary>
    /// set_UserRequired, set_UserHidden, set_UserLookup and set_DisplayText each follow the get_
    /// accessor of the same name. Each pair takes the same field key and together forms one indexed
    /// property keyed by lFieldConstant.
    /// </summary>
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool value);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool get_UserHidden([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool value);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_UserLookup([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool value);
    [SpecialName]
    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern string get_DisplayText([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string value);
    /// <summary>
    /// Save has no PreserveSig, so a failing HRESULT from the component surfaces as a managed
    /// exception rather than a return code. Callers of Save, Validate and ValidateField should
    /// expect exceptions on failure.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Save();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern int get_UserTableNumber([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_ReadOnly([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern int get_MinNumericValue([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
    /// <summary>
    /// Unlike the other field getters, this one needs two keys, a field constant and an
    /// EBBFieldProperties value. The answer is therefore per field and per property.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int get_Sequence([In] int lFieldConstant);
    /// <summary>
    /// bNonModal is optional and defaults to false, so QuickView() with no argument passes false.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void QuickView([In] bool bNonModal = false);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void Validate();
    /// <summary>
    /// TypeLibFunc 65 combines FRestricted (1) with FHidden (64), so CloseDown is both restricted
    /// and hidden. The Missing block above carries only FRestricted.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [TypeLibFunc((short)65)]
    public virtual extern void CloseDown();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void ValidateField([In] int lFieldConstant);
    /// <summary>
    /// BeginFieldsTransaction, CommitFieldsTransaction and RollbackFieldsTransaction take no
    /// arguments. These declarations enforce no order among the three calls.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void BeginFieldsTransaction();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void CommitFieldsTransaction();
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void RollbackFieldsTransaction();
    /// <summary>
    /// Count returns an int, and Description and Valid each take an lRuleNumber. These declarations
    /// do not fix which rule numbers are accepted.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int Count();
    [return: MarshalAs(UnmanagedType.BStr)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern string Description([In] int lRuleNumber);
    /// <summary>
    /// lInvalidField is passed by reference in both directions, so the component may overwrite it.
    /// As with the permission checks, a C# caller may omit it.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
    /// <summary>
    /// Both GACD getters are keyed by field constant; the available options come back packed into a
    /// single int.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bool get_IsGACDField([In] int lFieldConstant);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool get_ChildCanBeDefaulted([In] int lChildObject);
    /// <summary>
    /// The setter takes two keys, a field constant and an EBBFKTranslationTypes mode, plus a
    /// VARIANT passed by reference in both directions. The component may therefore replace the
    /// caller's object during the set. Because the value is ref, C# property syntax cannot be used,
    /// and the accessor is called as a method.
    /// </summary>
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object value);
    /// <summary>
    /// Takes the same two keys as set_FieldValue and returns a VARIANT. Check the result's runtime
    /// type before casting, as with get_DefaultValue.
    /// </summary>
    [return: MarshalAs(UnmanagedType.Struct)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
    /// <summary>
    /// Returns a bbMetaObjects enum value for the given field constant. get_FKObjectFieldConstant
    /// below also takes a translation mode, like the FieldValue accessors.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [SpecialName]
    public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
    /// <summary>
    /// These four explicit IBBPermissionInfo members repeat the signatures of the public
    /// CanBeSaved, CanBeDeleted, CanLoad and CanAdd. Under C# interface mapping, a call through an
    /// IBBPermissionInfo reference binds to these explicit members, while a call on the class binds
    /// to the public ones. Both sets are extern, so either way the call ends in the COM object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]  extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]  extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]  extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]  extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// PrepareForSave takes no arguments and returns nothing, and like Save it reports failure by
    /// exception.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern void PrepareForSave();
    /// <summary>
    /// Keyed by an EImportProperties value rather than a field constant and returned as a VARIANT.
    /// The result type depends on the property requested.
    /// </summary>
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.Struct)]
    public virtual extern object get_Property([In] EImportProperties lPropertyType);
    /// <summary>
    /// Keyed by field constant and returns a bool, in the same shape as the other per-field flag
    /// getters.
    /// </summary>
    [SpecialName]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
    public virtual extern bool get_IsImportField([In] int lFieldConstant);
  }
}
