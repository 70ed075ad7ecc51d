/*
 * Exposes a COM class to managed code as a runtime-callable wrapper: creating CPYDistributionClass
 * activates the COM object registered under the Guid below. Every member is declared extern with
 * no managed body, and the runtime sends each call to that object. The wrapper holds no managed
 * fields, so field values, rules, transaction distributions and pending edits all live on the COM
 * side, and any required order of calls is decided there. Callers use the public virtual members,
 * or cast to IBBDataObject, IBBDistribution or IBBWarningRule for the members implemented
 * explicitly. The MarshalAs attributes decide how values cross the boundary: strings as BSTRs,
 * object as VARIANTs, interfaces as interface pointers, and decimal as CURRENCY.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    
    /// <summary>
    /// The Guid acts as the CLSID for activation. With ComImport, new CPYDistributionClass() calls
    /// into COM creation instead of running a managed constructor, and a class that is not
    /// registered makes that call throw a COMException. ClassInterfaceType.None means no class
    /// interface is generated, so the type is only reached through its listed interfaces.
    /// </summary>
    [Guid("F5056AD7-6A88-46FA-98B8-2C39778AB2A7")]
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYDistributionClass : _CPYDistribution, CPYDistribution, IBBSpecificRule, IBBPermissionInfo, IBBUIConfirmed, IBBImport, IBBGACD, IBBMetaField, IBBDistribution, IBBFKDataHelper, IBBDefaultAcctCategory, IBBDataObject, IBBWarningRule, IBBDistributionHelper {
        /// <summary>
        /// This indexer is reachable only after casting to IBBDataObject. It takes an int field
        /// constant and moves values as VARIANTs, so a VT_BSTR comes back as string, a VT_I4 as
        /// int, and VT_EMPTY as null. DispId 0 makes it the default member of that dispatch
        /// interface, so late-bound callers reach it by indexing the object without naming a
        /// member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// This also uses DispId 0, but on IBBDistribution, so it does not clash with the indexer
        /// above. Each dispatch interface has its own default member. This one is keyed by the
        /// EBBDistributionsFields enum, which crosses as its numeric value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDistribution.get_Fields(EBBDistributionsFields lFieldConstant);
        
        /// <summary>
        /// Missing7 through Missing51 are forty-five parameterless void members with DispIds that
        /// start at 1610743808 and rise by one each. TypeLibFunc value 1 is FRestricted, which only
        /// hides them from type-library browsers and macro callers; managed code can still call
        /// them. PreserveSig stops a returned HRESULT from being turned into an exception, and
        /// because the return type is void, no status reaches the caller.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing7();
        
        [DispId(1610743809)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        
        [DispId(1610743810)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing9();
        
        [DispId(1610743811)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing10();
        
        [DispId(1610743812)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing11();
        
        [DispId(1610743813)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing12();
        
        [DispId(1610743814)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing13();
        
        [DispId(1610743815)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing14();
        
        [DispId(1610743816)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing15();
        
        [DispId(1610743817)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing16();
        
        [DispId(1610743818)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing17();
        
        [DispId(1610743819)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing18();
        
        [DispId(1610743820)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing19();
        
        [DispId(1610743821)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing20();
        
        [DispId(1610743822)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing21();
        
        [DispId(1610743823)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing22();
        
        [DispId(1610743824)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing23();
        
        [DispId(1610743825)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing24();
        
        [DispId(1610743826)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing25();
        
        [DispId(1610743827)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing26();
        
        [DispId(1610743828)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing27();
        
        [DispId(1610743829)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing28();
        
        [DispId(1610743830)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing29();
        
        [DispId(1610743831)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing30();
        
        [DispId(1610743832)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing31();
        
        [DispId(1610743833)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing32();
        
        [DispId(1610743834)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing33();
        
        [DispId(1610743835)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing34();
        
        [DispId(1610743836)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing35();
        
        [DispId(1610743837)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing36();
        
        [DispId(1610743838)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing37();
        
        [DispId(1610743839)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing38();
        
        [DispId(1610743840)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing39();
        
        [DispId(1610743841)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing40();
        
        [DispId(1610743842)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing41();
        
        [DispId(1610743843)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing42();
        
        [DispId(1610743844)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing43();
        
        [DispId(1610743845)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing44();
        
        [DispId(1610743846)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing45();
        
        [DispId(1610743847)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing46();
        
        [DispId(1610743848)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing47();
        
        [DispId(1610743849)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing48();
        
        [DispId(1610743850)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing49();
        
        [DispId(1610743851)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing50();
        
        /// <summary>
        /// Missing51 ends the consecutive run at DispId 1610743852. The members that follow either
        /// carry their own DispIds in a different range or carry none, in which case the interface
        /// declarations decide them.
        /// </summary>
        [DispId(1610743852)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing51();
        
        /// <summary>
        /// The returned interface pointer is wrapped in a runtime-callable wrapper. The same
        /// EBBTranDistributionType also indexes the IBBDistribution indexer further down. Whether
        /// both routes yield the same object for the same type value is decided by the COM object,
        /// not by this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030006)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBTranDistributions get_TransactionDistributions([In] EBBTranDistributionType lTranDistType);
        
        /// <summary>
        /// get_StaticEntryField and set_StaticEntryField share DispId 0x68030003, so together they
        /// form one parameterized property with a get and a put. C# has no named parameterized
        /// properties, only indexers, so the pair appears as two methods keyed by the same field
        /// enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030003)]
        public virtual extern int get_StaticEntryField([In] EBBDistributionsFields lFieldConstant);
        
        /// <summary>
        /// The __MIDL_3915 parameter carries the new int value. No range check happens on this
        /// side, so any rejection comes back as a failing HRESULT and is thrown as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030003)]
        public virtual extern void set_StaticEntryField([In] EBBDistributionsFields lFieldConstant, [In] int __MIDL_3915);
        
        /// <summary>
        /// Count, Description and Valid are public and virtual, and serve the interfaces through
        /// which the class reaches them. The IBBWarningRule versions near the end are separate
        /// explicit slots, so obj.Count() and ((IBBWarningRule)obj).Count() can return different
        /// numbers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Count();
        
        /// <summary>
        /// The lRuleNumber passes straight through. A number the COM object does not accept
        /// surfaces only as a thrown exception from its HRESULT, because nothing here checks
        /// bounds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        
        /// <summary>
        /// lInvalidField is marked In and Out by reference, so the caller's starting value goes in
        /// and whatever the COM side writes is copied back. For example, pass an int variable set
        /// to 0, then read it after a false result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        
        /// <summary>
        /// Both reference parameters are In and Out, so any denial reason and message the COM side
        /// writes are copied back into the caller's variables. Declare a bbCantSaveReasons and a
        /// string before the call and read them after it. A null string goes out as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// CanLoad uses the same reason-and-message pattern as CanBeSaved, CanBeDeleted and CanAdd,
        /// but first takes the lID of the record being asked about.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// PrepareForSave and Save are plain void calls. The wrapper keeps no state and enforces no
        /// sequence between them, so any required order or failure is reported only by the COM
        /// object through an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrepareForSave();
        
        /// <summary>
        /// The result is a VARIANT turned into object. An empty VARIANT becomes null and a BSTR
        /// becomes string, so callers must check the runtime type before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        
        /// <summary>
        /// From here on, most metadata members take the field as an int lFieldConstant. The int is
        /// forwarded unchanged, and an unknown value is handled only by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
        
        /// <summary>
        /// The default value comes back as a VARIANT like get_Property, so a field with no default
        /// may give null rather than a typed zero or an empty string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        
        /// <summary>
        /// The int return is a 32-bit signed length. Any check of a string against it has to be
        /// done by the caller or by the COM object, since this wrapper does none.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_Required([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        
        /// <summary>
        /// The name goes out as a BSTR. The int result has the type that the lFieldConstant
        /// parameters in this class expect, so it can be passed on to them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        
        /// <summary>
        /// get_UserRequired and set_UserRequired, like the UserHidden, UserLookup and DisplayText
        /// pairs below, form get-and-put property pairs on one field. The __MIDL parameter of each
        /// setter is the new value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        
        /// <summary>
        /// The display text goes out as a BSTR. Passing null sends a null BSTR, and what the COM
        /// side does with it is not controlled here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Save();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        
        /// <summary>
        /// The minimum and maximum are plain 32-bit ints, so bounds beyond the range −2,147,483,648
        /// to 2,147,483,647 cannot be expressed through these members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        
        /// <summary>
        /// Unlike the other per-field queries, this one takes a second key, EBBFieldProperties. The
        /// answer is per field and per property rather than per field alone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_Sequence([In] int lFieldConstant);
        
        /// <summary>
        /// Attributes is implemented explicitly, so it is only reachable after casting to
        /// IBBDistribution. The getter returns an interface pointer wrapped for managed use.
        /// </summary>
        extern IBBAttributesAPI IBBDistribution.Attributes {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// This indexer is reachable only through IBBDistribution. Its single parameter is marked
        /// Optional, so COM callers may omit it, and the COM object then picks what an omitted type
        /// means.
        /// </summary>
        extern IBBTranDistributions IBBDistribution.this[[In, Optional] EBBTranDistributionType TranDistType] {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// TypeLibFunc value 64 is FHidden. It hides SetSecurity from type-library browsers but
        /// does not change how a managed call is dispatched.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short)(64)))]
        public virtual extern void SetSecurity();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CopySecondaryTranDistributionFromPrimary();
        
        /// <summary>
        /// The value travels by reference as an In and Out VARIANT. Pass a local object variable,
        /// because the COM side may write back to it and that change is copied into the variable.
        /// The lTranslationType argument is forwarded unchanged alongside the field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0925);
        
        /// <summary>
        /// This reads a VARIANT for the field constant under the same translation-type key that
        /// set_FieldValue takes. Callers must check the runtime type of the object returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_FieldValue([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        
        /// <summary>
        /// The foreign-key metadata members are keyed by the same int field constant.
        /// get_FKObjectFieldConstant also takes a translation type, so one field can map to
        /// different constants depending on that argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bbMetaObjects get_FKMetaObjectID([In] int lFieldConstant);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_FKObjectFieldConstant([In] int lFieldConstant, [In] EBBFKTranslationTypes lTranslationType);
        
        /// <summary>
        /// get_WarnIfDifferent, get_EnforceDefault and get_WarningMessage are all keyed by
        /// EBBTranDistributionType rather than by a field constant. The message comes back as a
        /// BSTR turned into string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_WarnIfDifferent([In] EBBTranDistributionType lAcctType);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_EnforceDefault([In] EBBTranDistributionType lAcctType);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_WarningMessage([In] EBBTranDistributionType lAcctType);
        
        /// <summary>
        /// The default of false is inserted by the C# compiler at each call site, so QuickView()
        /// sends false across COM. Only an explicit true reaches the COM object as true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Validate();
        
        /// <summary>
        /// TypeLibFunc value 65 is FRestricted plus FHidden (1 + 64). These are type-library flags
        /// only, and a managed caller can still invoke CloseDown directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(((short)(65)))]
        public virtual extern void CloseDown();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        
        /// <summary>
        /// BeginFieldsTransaction, CommitFieldsTransaction and RollbackFieldsTransaction pass
        /// straight through. This class does not track whether a Begin is open, so a Commit or
        /// Rollback without one is left for the COM object to accept or reject.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginFieldsTransaction();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CommitFieldsTransaction();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RollbackFieldsTransaction();
        
        /// <summary>
        /// This Count, with the Description and Valid below it, is an explicit IBBWarningRule
        /// implementation. It is reachable only through a cast to that interface and never through
        /// the public Count.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBWarningRule.Count();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBWarningRule.Description([In] int lRuleNumber);
        
        /// <summary>
        /// Valid here marshals lInvalidField in both directions like the public version. Start with
        /// a local int and read it back after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBWarningRule.Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        
        /// <summary>
        /// The source is passed by reference but marked In only, so a replacement made by the COM
        /// side is not copied back. cAmount crosses as CURRENCY, a 64-bit integer scaled by 10,000,
        /// so 125.5m travels as 1,255,000 and digits past four decimal places are lost. A call with
        /// four arguments uses the compiled defaults true, false and false for the last three
        /// parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CopyTransactionDistribution([In, MarshalAs(UnmanagedType.Interface)] ref IBBTranDistributions iBBSrcTran, [In] EBBTranDistributionType lDistType, [In, MarshalAs(UnmanagedType.BStr)] string sAccount, [In, Optional, MarshalAs(UnmanagedType.Currency)] decimal cAmount, [In] bool bValidateForFund = true, [In] bool bCleanForFund = false, [In] bool bAddDefaultRow = false);
    }
}
