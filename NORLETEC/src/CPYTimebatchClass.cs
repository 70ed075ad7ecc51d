/*
 * Declares the managed face of a COM class for a payroll time batch. Creating the class starts the
 * COM object registered under its Guid, and every call made here goes to that object through the
 * runtime's COM wrapper. The same object is reached through several interfaces that cover loading,
 * saving, validation, field metadata, rules, import settings and permission checks. Some
 * operations appear twice, once as a public member and once as an explicit interface member, so
 * which entry a call reaches depends on the static type used at the call site.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using Scripting;
    using VBA;
    using VBRUN;

    /// <summary>
    /// ComImport together with the Guid means that constructing this type creates the COM coclass
    /// with that CLSID instead of a managed object. ClassInterfaceType.None means no class
    /// interface is exposed, so COM clients see only the interfaces listed below. FCanCreate marks
    /// the coclass as creatable. Every member below is extern and InternalCall with Runtime code,
    /// so the runtime dispatches each call to the COM object's vtable or dispatch entry.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("DE6B8120-ABCC-43E0-9D61-561D1BBBE8E7")]
    public class CPYTimebatchClass : _CPYTimebatch, CPYTimebatch, IBBImport, IBBGACD, IBBPYTimebatchEx, IBBTopObject, IBBTopLockable, IBBDataObject, IBBSpecificRule, IBBMetaField, IBBDeletionRule, IBBUIConfirmed, IBBPermissionInfo {
        /// <summary>
        /// DispId 0 makes this indexer the default member, so late-bound clients can write
        /// obj(field) where obj.Item(field) would otherwise be needed. It is implemented
        /// explicitly, so C# callers must hold an IBBDataObject reference to use it. Values travel
        /// as VARIANTs in both directions, which means the field constant alone decides what type
        /// comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// This slot and the ones that follow through Missing51 are restricted, so type-library
        /// browsers and late-bound tools hide them. They carry consecutive DispIds, from 0x60020000
        /// up to 0x6002002c, and the order of these declarations fixes their vtable positions.
        /// PreserveSig with a void return means a failing HRESULT from any of them surfaces as no
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020000)]
        public virtual extern void Missing7();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020001)]
        public virtual extern void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020003)]
        public virtual extern void Missing10();
        /// <summary>
        /// The pattern continues unchanged: each slot takes one DispId, one higher than the slot
        /// before it. Reordering, inserting or removing any declaration shifts the vtable positions
        /// of every member declared after it.
        /// </summary>
        [DispId(0x60020004), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020005)]
        public virtual extern void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020006), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();
        [DispId(0x60020007), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020008), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing15();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020009), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002000a)]
        public virtual extern void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000b)]
        public virtual extern void Missing18();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000c), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing19();
        [DispId(0x6002000d), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing20();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000e)]
        public virtual extern void Missing21();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002000f), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing22();
        [DispId(0x60020010), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing23();
        [DispId(0x60020011), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing24();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020012)]
        public virtual extern void Missing25();
        /// <summary>
        /// The DispId here is 0x60020013, which is the twentieth slot counted from 0x60020000,
        /// matching the twentieth declaration starting with Missing7.
        /// </summary>
        [DispId(0x60020013), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing26();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020014), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing27();
        [DispId(0x60020015), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing28();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020016)]
        public virtual extern void Missing29();
        [DispId(0x60020017), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing30();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020018)]
        public virtual extern void Missing31();
        [DispId(0x60020019), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing32();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002001a)]
        public virtual extern void Missing33();
        [DispId(0x6002001b), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing34();
        [DispId(0x6002001c), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing35();
        [DispId(0x6002001d), TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing36();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002001e), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing37();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6002001f)]
        public virtual extern void Missing38();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020020), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing39();
        [DispId(0x60020021), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing40();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020022)]
        public virtual extern void Missing41();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020023)]
        public virtual extern void Missing42();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020024)]
        public virtual extern void Missing43();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020025), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing44();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020026)]
        public virtual extern void Missing45();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020027), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing46();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020028), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing47();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x60020029), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing48();
        [DispId(0x6002002a), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing49();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002b)]
        public virtual extern void Missing50();
        /// <summary>
        /// This is the last restricted slot, with DispId 0x6002002c. The named members after it
        /// take DispIds from a separate range.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(0x6002002c)]
        public virtual extern void Missing51();
        /// <summary>
        /// The session context is passed by reference with In and Out. The callee may therefore
        /// replace the caller's interface reference, and the caller's variable reflects that after
        /// the call returns.
        /// </summary>
        [DispId(1610809424), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809425)]
        public virtual extern void CloseDown();
        /// <summary>
        /// The optional bReadOnly is In/Out, so the COM side can write a value back into the
        /// caller's variable. The other Load overload, which takes only an ID, is a separate entry
        /// and has no DispId attribute here.
        /// </summary>
        [DispId(1610809426), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Load([In] int lID, [In, Out, Optional] ref bool bReadOnly);
        /// <summary>
        /// Save, Validate and Delete carry no PreserveSig. A failing HRESULT from the COM side is
        /// therefore turned into a managed exception rather than returned as a value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809427)]
        public virtual extern void Save();
        [DispId(1610809428), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Validate();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809429)]
        public virtual extern void Delete();
        /// <summary>
        /// The getter and setter share DispId 1745027150. IDispatch identifies a property by one ID
        /// and tells the get from the put by the invoke flags, so the two methods must keep the
        /// same number. This property is keyed by the EPYTIMEBATCHFields enum, whereas the
        /// IBBDataObject indexer takes a plain int.
        /// </summary>
        [DispId(1745027150), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_StaticEntryField([In] EPYTIMEBATCHFields lFieldConstant);
        /// <summary>
        /// The second argument is the value being assigned, declared In only. Its odd name comes
        /// from the interface definition language and has no effect on marshaling.
        /// </summary>
        [DispId(1745027150), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_StaticEntryField([In] EPYTIMEBATCHFields lFieldConstant, [In] int __MIDL_4692);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027149)]
        public virtual extern bool get_ReadOnlyMode();
        /// <summary>
        /// The setter receives its new value by reference with In and Out. Because of that it
        /// cannot be used through C# property syntax and has to be called as a method with a
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027149)]
        public virtual extern void set_ReadOnlyMode([In, Out] ref bool __MIDL_4694);
        /// <summary>
        /// The four Can methods return a bool and may fill both optional out-values: a reason code
        /// and a BSTR message. The message is marshaled as a BSTR in each direction. The same
        /// checks are declared again later as explicit IBBPermissionInfo members, which have no
        /// DispId attributes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809430)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(1610809431), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(1610809432), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad takes the record ID as a plain input before its two optional out-values. This
        /// lets a caller test a particular record before passing the same ID to Load.
        /// </summary>
        [DispId(1610809433), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Takes the identifier of another time batch as an int. It returns nothing, so any result
        /// can only show up in this object's own state or as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809474)]
        public virtual extern void CopyFrom([In] int lTimebatchId);
        /// <summary>
        /// Returns a VARIANT, so the caller must inspect the runtime type of the result. Both
        /// parameters have C# defaults, which the compiler writes into each call site when an
        /// argument is left out. Changing a default therefore does not reach callers that are
        /// already compiled.
        /// </summary>
        [DispId(1610809480), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object ApplyFilters([In, MarshalAs(UnmanagedType.BStr)] string sEmployeeIDs = "", [In] bool bIncludeIDs = false);
        /// <summary>
        /// The mode is read through a plain getter but set through a by-reference setter under the
        /// same DispId 1745027075. FilterByEmployeeID below follows the same pattern under DispId
        /// 1745027074.
        /// </summary>
        [DispId(1745027075), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern EST_PY7NewTimeBatchShow get_ShowFormOptionMode();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1745027075)]
        public virtual extern void set_ShowFormOptionMode([In, Out] ref EST_PY7NewTimeBatchShow __MIDL_4704);
        [DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_FilterByEmployeeID();
        [DispId(1745027074), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_FilterByEmployeeID([In, Out] ref int __MIDL_4706);
        /// <summary>
        /// The return value and cTotalHours are both COM Currency, a 64-bit integer scaled by
        /// 10,000; for example, 12.5 hours travels as 125000. DecimalConstant(4, 0, 0, 0, 0) gives
        /// cTotalHours a default of zero at scale 4. Because that parameter is In/Out, the COM side
        /// can return a second figure in it alongside the returned amount. lEmployeeID and
        /// lPaytypeid default to 0 at the call site.
        /// </summary>
        [DispId(1610809482), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public virtual extern decimal GetBatchTotalAmount([In, Out, Optional, MarshalAs(UnmanagedType.Currency), DecimalConstant(4, 0, (uint)0, (uint)0, (uint)0)] ref decimal cTotalHours, [In] int lEmployeeID = 0, [In] int lPaytypeid = 0);
        [DispId(1610809483), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetEmployeeCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809484)]
        public virtual extern bool EmployeeExistsInBatch();
        /// <summary>
        /// The ID list comes back as a single BSTR instead of an array. Any splitting of the string
        /// is left to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809485)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCalculatedEmpIDs();
        /// <summary>
        /// Takes the database object as an IDispatch by reference. The COM side may therefore
        /// replace the caller's reference as well as use it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809490)]
        public virtual extern void SetReportData([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAccessDatabase);
        /// <summary>
        /// Takes sixteen arguments, all marked In, so none of the counters such as lTotalRecs,
        /// lProcessed and lExceptions are written back to the caller. The batch dates travel as
        /// BSTR strings rather than as COM DATE values. lRowsPerEmployee is the one argument
        /// marshaled as a VARIANT, while the rest have fixed types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809491)]
        public virtual extern void ProcessReport([In] Ebbrep_ProcessOptions lAction, [In] int lBatchPK, [In, MarshalAs(UnmanagedType.BStr)] string sBatchDesc, [In, MarshalAs(UnmanagedType.BStr)] string sBatchStartDate, [In, MarshalAs(UnmanagedType.BStr)] string sBatchEndDate, [In] bool bValidateMode, [In] bool bHoursOnly, [In] bool bEmployeeRates, [In] bool bEmployeeDefaultDist, [In, MarshalAs(UnmanagedType.BStr)] string sImportFilename, [In, MarshalAs(UnmanagedType.Struct)] object lRowsPerEmployee, [In] int lDistRows, [In, MarshalAs(UnmanagedType.BStr)] string sLogFile, [In] int lTotalRecs, [In] int lProcessed, [In] int lExceptions);
        /// <summary>
        /// Returns the dependent IDs for one pay type as a BSTR. The restricted list from
        /// GetRestrictedPayTypeIDs is returned in the same form.
        /// </summary>
        [DispId(1610809494), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDependentPayTypeIDs([In] int lPaytypeid);
        /// <summary>
        /// Returns a VARIANT. The same operation is declared again as an explicit IBBPYTimebatchEx
        /// member, so a call through that interface reaches a separate entry from this public
        /// DispId 1610809496 method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809496)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetAssignedPayTypeIDsForEmployee([In] int lEmployeeID);
        /// <summary>
        /// Returns a bool that reports the outcome for the given field number. The field is given
        /// as a plain int and not as EPYTIMEBATCHFields.
        /// </summary>
        [DispId(1610809500), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool DistributeAttendanceEvenly([In] int lFieldNum);
        /// <summary>
        /// From this member on, the declarations carry no DispId attribute. Their dispatch identity
        /// therefore comes from the interfaces they implement, not from this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void PrepareForSave();
        /// <summary>
        /// These are the import-related members. The property value is returned as a VARIANT keyed
        /// by EImportProperties, while the import-field check takes a field constant and returns a
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        /// <summary>
        /// The GACD pair reports per field whether the field takes part and which options are
        /// available. The options come back as an int, so any combining of options would happen in
        /// that number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_IsGACDField([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_GACDAvailableOptions([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        extern object IBBPYTimebatchEx.GetAssignedPayTypeIDsForEmployee([In] int lEmployeeID);
        /// <summary>
        /// lEmployeeID is marked Optional with no C# default. C# callers must still pass a value,
        /// while COM late-bound callers may leave it out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetRestrictedPayTypeIDs([In] int lPaytypeid, [Optional, In] int lEmployeeID);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetEmployeeComptypeID([In] int lPaytypeid, [In] int lEmployeeID);
        /// <summary>
        /// Hours and percentage go in as doubles. cOTRate and cCalculateAmount are Currency values
        /// passed In/Out, so the COM side reads their current values and may overwrite them;
        /// results reach the caller only through these two arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CalculatePercentOfGross([In] int lEmployeeID, [In] int lOTCompTypeID, [In] double dOTHours, [In] double dOTPercentage, [In] bool bConfigCompType, [MarshalAs(UnmanagedType.Currency), In, Out] ref decimal cOTRate, [MarshalAs(UnmanagedType.Currency), Out, In] ref decimal cCalculateAmount);
        /// <summary>
        /// The DateTime is marshaled by default as a COM DATE, an OLE Automation double. Precision
        /// below what that format holds may not survive the trip.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object GetAssignedPayTypeIDsForEmployeeEx([In] int lEmployeeID, [In] DateTime dValidityDate);
        /// <summary>
        /// Takes no arguments and returns nothing. Its effect reaches callers only through this
        /// object's later state or as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UpdateAllPercentOfGrossEntries();
        /// <summary>
        /// Explicit IBBTopObject members are reached only through a reference typed as that
        /// interface, not through the class type, even where a public member of the same name
        /// exists.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.Init([Out, In, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// This one-argument Load overload sits beside the two-argument one at DispId 1610809426.
        /// C# overload resolution picks between them by argument count.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Load([In] int lID);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.Delete();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.Save();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopObject.CloseDown();
        /// <summary>
        /// LoadReadOnly takes only the ID. This differs from Load, where read-only mode is
        /// requested through the optional by-reference flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LoadReadOnly([In] int lID);
        /// <summary>
        /// bNonModal defaults to false at the call site, so a call with no argument passes false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void QuickView([In] bool bNonModal = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBDataObject.Validate();
        /// <summary>
        /// This explicit CloseDown is flagged both restricted and hidden, so browsers do not show
        /// it through IBBDataObject. The public CloseDown still remains reachable.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBDataObject.CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ValidateField([In] int lFieldConstant);
        /// <summary>
        /// Begin, Commit and Rollback are three independent calls. Nothing in these declarations
        /// makes a commit or rollback follow a begin, so keeping them paired is up to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CommitFieldsTransaction();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RollbackFieldsTransaction();
        /// <summary>
        /// Count, Description and Valid make up one rule set addressed by rule number. The Valid
        /// overload with the optional by-reference lInvalidField can also report which field failed
        /// a given rule.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Description([In] int lRuleNumber);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
        /// <summary>
        /// The default value comes back as a VARIANT, so its type depends on the field constant.
        /// The other field-metadata getters in this group return fixed types such as bool, int,
        /// BSTR or an enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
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
        /// Maps a field name to its field constant, working in the opposite direction from
        /// get_Name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        /// <summary>
        /// This setter and the ones for UserHidden, UserLookup and DisplayText each take the field
        /// constant and then the new value, both In only. The changed metadata is written through
        /// the separate explicit IBBMetaField.Save.
        /// </summary>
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
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0528);
        /// <summary>
        /// Reached only through an IBBMetaField reference. A call to the public Save goes to a
        /// different entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBMetaField.Save();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        /// <summary>
        /// The answer depends on both the field and the EBBFieldProperties value. For that reason
        /// it cannot be cached per field alone.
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
        /// These explicit IBBDeletionRule members sit alongside the public Count and Description.
        /// Callers holding the class type reach the public ones, while callers holding
        /// IBBDeletionRule reach these.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBDeletionRule.Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBDeletionRule.Description([In] int lRuleNumber);
        /// <summary>
        /// Valid with only a rule number is a separate overload from the one with the optional
        /// lInvalidField. It returns just the bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool Valid([In] int lRuleNumber);
        /// <summary>
        /// The four explicit IBBPermissionInfo checks match the public Can methods in their
        /// signatures. They are reached only through an IBBPermissionInfo reference and have no
        /// DispId attributes of their own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// CanAdd through IBBPermissionInfo takes only the two optional out-values. Unlike CanLoad,
        /// it takes no record ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern bool IBBPermissionInfo.CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
