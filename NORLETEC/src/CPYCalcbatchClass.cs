/*
 * Wraps a COM coclass, identified by its GUID, so managed code can create it and call it as an
 * ordinary class. Each member is an extern InternalCall: the runtime forwards the call to the COM
 * object through the interface that member belongs to, and no member has a managed body. The class
 * declares no fields, so all state, such as a loaded record, the included employees or per-field
 * settings, lives in the COM object, and any order the calls need is enforced there rather than
 * here. Several listed interfaces declare members with the same name, so explicit implementations
 * such as IBBTopObject.Save sit beside public ones, and the reference type a caller uses decides
 * which entry runs. Strings cross as BSTRs, object results as VARIANTs, and ref parameters are
 * copied in and then back out.
 */
namespace NORLETEC
{
    /// <summary>
    /// ComImport with this GUID means that `new CPYCalcbatchClass()` asks COM to create the object
    /// registered under that GUID, and the runtime wraps it; creation throws a COMException if no
    /// such class is registered. TypeLibType 2 is FCanCreate and ClassInterface 0 is None, so no
    /// class interface is generated and callers reach members through the class or the listed
    /// interfaces. Casting the wrapper to one of those interfaces is resolved by QueryInterface on
    /// the underlying object.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType((short)2)]
    [System.Runtime.InteropServices.ClassInterface((short)0)]
    [System.Runtime.InteropServices.Guid("0D28E2E6-5B37-4583-8551-309EC55D22BE")]
    public class CPYCalcbatchClass : NORLETEC._CPYCalcbatch, NORLETEC.CPYCalcbatch, NORLETEC.IBBPermissionInfo, NORLETEC.IBBFieldDefer, NORLETEC.IBBTopLockable, NORLETEC.IBBTopObject, NORLETEC.IBBDataObject, NORLETEC.IBBProgressClient, NORLETEC.IBBWeakObj, NORLETEC.IBBImport, NORLETEC.IBBMetaField, NORLETEC.IBBUIConfirmed
    {
        /// <summary>
        /// Explicit implementation of IBBDataObject's indexer, so it is reachable only through an
        /// IBBDataObject reference, as in `((IBBDataObject)batch)[fieldConst]`. DispId 0 marks it
        /// as the default member for late-bound callers. The value crosses as a VARIANT boxed in
        /// object, so its managed type depends on what the object returns and callers must check it
        /// before casting. The int key gets no range check in this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
    /// <summary>
    /// First of a run of parameterless void members, Missing7 through Missing45, whose DispIds rise
    /// by one from 1610743808 to 1610743846. TypeLibFunc 0x0001 is FRestricted, so scripting and
    /// other late-bound clients are kept from calling them. PreserveSig makes the call use this
    /// signature exactly as written. With a void return no HRESULT is read, so a failure inside the
    /// COM object does not become an exception here.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743808)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing7();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743809)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing8();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743810)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing9();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743811)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing10();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743812)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing11();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743813)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing12();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743814)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing13();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743815)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing14();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743816)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing15();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743817)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing16();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743818)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing17();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743819)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing18();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743820)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing19();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743821)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing20();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743822)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing21();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743823)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing22();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743824)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing23();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743825)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing24();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743826)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing25();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743827)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing26();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743828)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing27();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743829)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing28();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743830)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing29();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743831)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing30();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743832)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing31();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743833)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing32();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743834)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing33();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743835)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing34();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743836)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing35();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743837)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing36();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743838)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing37();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743839)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing38();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743840)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing39();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743841)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing40();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743842)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing41();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743843)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing42();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743844)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing43();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743845)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing44();
    /// <summary>
    /// Last of the restricted run. From Init onward PreserveSig is not set, so a failing HRESULT
    /// from the object is raised as a COMException, and any declared return value is the COM retval
    /// rather than the raw result code.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610743846)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0001)]
    public virtual extern void Missing45();
    /// <summary>
    /// Takes the session context by ref, marshalled as an interface pointer in both directions.
    /// Callers must pass a variable, and that variable may refer to a different object when the
    /// call returns. This public Init serves calls made on the class itself; calls through an
    /// IBBTopObject reference go to the explicit IBBTopObject.Init further down instead.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809422)]
    public virtual extern void Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBSessionContext oSessionContext);
    /// <summary>
    /// Public CloseDown. IBBTopObject and IBBDataObject each have their own explicit CloseDown
    /// entry below, so a call through either interface reference does not run this member.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809423)]
    public virtual extern void CloseDown();
    /// <summary>
    /// There are two public Load overloads. A call on the class such as `Load(42)` binds to the
    /// single-parameter Load further down, because C# prefers the candidate that needs no default
    /// value filled in. `Load(42, true)` or `Load(42, false)`, with the flag written out, reaches
    /// this one.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809424)]
    public virtual extern void Load([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In] bool bReadOnly = false);
    /// <summary>
    /// Public Save. IBBTopObject.Save and IBBMetaField.Save further down are separate explicit
    /// entries, so `((IBBMetaField)batch).Save()` does not run this member, while `batch.Save()`
    /// does.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809425)]
    public virtual extern void Save();
    /// <summary>
    /// Public Validate; a call through an IBBDataObject reference goes to the explicit
    /// IBBDataObject.Validate instead. A failing HRESULT from the object surfaces as a
    /// COMException, because PreserveSig is not set.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809426)]
    public virtual extern void Validate();
    /// <summary>
    /// Public Delete; the explicit IBBTopObject.Delete below is the separate entry for calls made
    /// through that interface.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809427)]
    public virtual extern void Delete();
    /// <summary>
    /// The bool result is the COM retval, crossing as VARIANT_BOOL, so any nonzero value reads as
    /// true. Both parameters are in/out and marked Optional. After the call they hold whatever the
    /// object wrote back: the reason as a bbCantSaveReasons value and the message as a BSTR
    /// converted to a string. The explicit IBBPermissionInfo.CanBeDeleted below has the same
    /// signature and serves calls through that interface.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809469)]
    public virtual extern bool CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// Same shape as CanBeDeleted: the bool retval, plus an in/out reason and message whose
    /// contents after the call come from the object. A call through an IBBPermissionInfo reference
    /// goes to the explicit CanBeSaved below, not to this one.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809470)]
    public virtual extern bool CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// The result is a SAFEARRAY of VT_RECORD elements unmarshalled into a System.Array, with each
    /// element laid out as a typEmployeeData record. The array's bounds come from the SAFEARRAY, so
    /// callers should iterate from GetLowerBound(0) to GetUpperBound(0) rather than assuming a
    /// zero-based index.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809478)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType = System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(NORLETEC.typEmployeeData))]
    public virtual extern System.Array PopulateEmployeeData();
    /// <summary>
    /// Takes an array by ref in both directions, so the variable passed may refer to a different
    /// array afterwards. Read the result from that variable after the call, not from a reference
    /// copied before it.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809479)]
    public virtual extern void SaveExceptionQuery([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array lFailedID);
    /// <summary>
    /// get_Criteria and set_Criteria share DispId 1745027076, which is how a type library pairs two
    /// accessors into one property for late-bound callers. The getter returns a BSTR converted to a
    /// managed string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(1745027076)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string get_Criteria();
    /// <summary>
    /// The setter takes the new value by ref in both directions, unlike the by-value field setters
    /// further down. The caller therefore passes a string variable, which holds whatever the object
    /// leaves in it when the call returns.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(1745027076)]
    public virtual extern void set_Criteria([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string __MIDL_2831);
    /// <summary>
    /// Pairs with get_BankID below through the shared DispId 1745027075. The new id goes in by ref
    /// as a 32-bit int and is copied back after the call, so a caller that uses the variable
    /// afterwards should read it again rather than assume it is unchanged.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(1745027075)]
    public virtual extern void set_BankID([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int __MIDL_2834);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(1745027075)]
    public virtual extern int get_BankID();
    /// <summary>
    /// Pairs with set_IsErrorFromAttRecord below through DispId 1745027074. The flag crosses as
    /// VARIANT_BOOL in both accessors, and the setter, like the other ref setters here, copies the
    /// value back into the caller's variable.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(1745027074)]
    public virtual extern bool get_IsErrorFromAttRecord();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [System.Runtime.InteropServices.DispId(1745027074)]
    public virtual extern void set_IsErrorFromAttRecord([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool __MIDL_2835);
    /// <summary>
    /// A parameterless bool retval. Its answer depends only on state held inside the COM object,
    /// since this wrapper passes nothing with the call.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809481)]
    public virtual extern bool ViewRights();
    /// <summary>
    /// Returns a 32-bit count for the timebatch id passed by value. CalculatedTimeEntriesCnt below
    /// has the same shape, and each call asks the object afresh, with nothing cached in the
    /// wrapper.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809482)]
    public virtual extern int AttendanceCount([System.Runtime.InteropServices.In] int lTimebatchId);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809483)]
    public virtual extern bool EmployeeExistsinTimebatch([System.Runtime.InteropServices.In] int lEmpID);
    /// <summary>
    /// The two ids go in by value while lStatus is in/out, so the status variable may hold a
    /// different value when the call returns. Callers that still need the value they sent should
    /// copy it first. UpdateTimeBatchStatus below follows the same rule for its single lStatus.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809484)]
    public virtual extern void UpdateTimeentryStatus([System.Runtime.InteropServices.In] int lTimebatchId, [System.Runtime.InteropServices.In] int lEmpID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int lStatus);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809485)]
    public virtual extern void UpdateTimeBatchStatus([System.Runtime.InteropServices.In] int lTimebatchId, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref int lStatus);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809486)]
    public virtual extern int CalculatedTimeEntriesCnt([System.Runtime.InteropServices.In] int lTimebatchId);
    /// <summary>
    /// The result is a VARIANT boxed as object, so its managed type follows the variant type the
    /// object returns. For example, a VT_BSTR arrives as string and VT_EMPTY as null, so check the
    /// value before casting.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809487)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object TimeBatchApprovedBy([System.Runtime.InteropServices.In] int lTimebatchId);
    /// <summary>
    /// This member and the five after it, through RemoveAllEmployees, all take or return plain
    /// 32-bit ids or counts and forward straight to the object. The wrapper keeps no copy of the
    /// employee set, so every query reflects the object's state at the moment of the call.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809488)]
    public virtual extern bool IsEmployeeIncluded([System.Runtime.InteropServices.In] int lPY7EmployeesID);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809489)]
    public virtual extern int IncludedEmployeeCount();
    /// <summary>
    /// A VARIANT result boxed as object. If the object places a SAFEARRAY in it, it arrives as a
    /// managed array, and if the variant is VT_EMPTY it arrives as null, so callers must test the
    /// runtime type before use.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809490)]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object IncludedEmployeeIDs();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809491)]
    public virtual extern void AddEmployee([System.Runtime.InteropServices.In] int lPY7EmployeesID);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809492)]
    public virtual extern void RemoveEmployee([System.Runtime.InteropServices.In] int lPY7EmployeesID);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispId(1610809493)]
    public virtual extern void RemoveAllEmployees();
    /// <summary>
    /// Explicit IBBPermissionInfo.CanBeSaved, reached only through an IBBPermissionInfo reference.
    /// The same-named public method above serves calls made on the class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern bool NORLETEC.IBBPermissionInfo.CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern bool NORLETEC.IBBPermissionInfo.CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// Takes the record id by value, plus the same optional in/out reason and message pair as
    /// CanBeSaved. The bool is the retval, and the two ref arguments carry back whatever the object
    /// wrote.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern bool CanLoad([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    /// <summary>
    /// The same reason and message contract as CanLoad, but without an id, so the answer depends
    /// only on the object's state.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern bool CanAdd([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref NORLETEC.bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void DeferFields();
    /// <summary>
    /// Takes the same kind of int field key as the indexer and the field getters further down,
    /// passed by value with no range check in this wrapper.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void RequestException([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// A separate method from both Load overloads, taking only the id. It does not take part in
    /// Load's overload resolution.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void LoadReadOnly([System.Runtime.InteropServices.In] int lID);
    /// <summary>
    /// Explicit IBBTopObject.Init, reached only via an IBBTopObject reference. Like the public
    /// Init, it passes the session context by ref as an interface pointer in both directions, so
    /// the caller's variable may be replaced.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBTopObject.Init([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBSessionContext oSessionContext);
    /// <summary>
    /// The single-parameter overload that `batch.Load(42)` binds to. Only a call that writes out
    /// the bool reaches the two-parameter Load above.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Load([System.Runtime.InteropServices.In] int lID);
    /// <summary>
    /// IBBTopObject's explicit Delete, Save and CloseDown entries. Each runs only when called
    /// through an IBBTopObject reference, and the public members of the same names serve calls on
    /// the class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBTopObject.Delete();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBTopObject.Save();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBTopObject.CloseDown();
    /// <summary>
    /// bNonModal defaults to false, and C# inserts that default at the call site, so `QuickView()`
    /// compiles to the same call as `QuickView(false)`.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void QuickView([System.Runtime.InteropServices.In] bool bNonModal = false);
    /// <summary>
    /// Explicit IBBDataObject.Validate, reached only through an IBBDataObject reference. The public
    /// Validate above serves calls made on the class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBDataObject.Validate();
    /// <summary>
    /// TypeLibFunc 0x0041 combines FRestricted and FHidden, so this explicit CloseDown is both
    /// barred from scripting clients and left out of object browsers. The public CloseDown above
    /// carries neither flag.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.TypeLibFunc((short)0x0041)]
    extern void NORLETEC.IBBDataObject.CloseDown();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void ValidateField([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// Begin, Commit and Rollback are three independent calls, with no shared state in this wrapper
    /// tracking whether a begin came first. Any failing HRESULT the object returns for an
    /// out-of-order call surfaces as a COMException.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void BeginFieldsTransaction();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void CommitFieldsTransaction();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void RollbackFieldsTransaction();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int CalculateNumberofItems();
    /// <summary>
    /// bResumeProcess is in/out, so after the call the caller's variable holds whatever flag the
    /// object wrote back.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void CancelQuery([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bResumeProcess);
    /// <summary>
    /// The callback is passed by value as an interface pointer. If the argument is a managed
    /// object, the runtime wraps it in a COM-callable wrapper, and that object stays reachable for
    /// as long as the COM side holds its reference, even after this call returns.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void StartProcess([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] NORLETEC.IBBProcessCallback oProgressForm);
    /// <summary>
    /// Takes an int argument and is a member of one of the listed interfaces. It is not IUnknown's
    /// reference counting, which the runtime manages on its own for this wrapper.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void AddRef([System.Runtime.InteropServices.In] int lChildPtr);
    /// <summary>
    /// bStayalive is in/out, so its value after the call is whatever the object wrote back, not
    /// necessarily what the caller passed.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void RemoveRef([System.Runtime.InteropServices.In] int lChildPtr, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bStayalive);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void WeakReferenceTerminated([System.Runtime.InteropServices.In] int lRefPtr);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Terminate();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void PrepareForSave();
    /// <summary>
    /// The EImportProperties value selects which property is read, and the VARIANT result arrives
    /// boxed in object. No matching setter is declared in this class.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object get_Property([System.Runtime.InteropServices.In] NORLETEC.EImportProperties lPropertyType);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_IsImportField([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// Returns a BSTR converted to a string for the child id passed by value.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string get_ChildOverrideObjDesc([System.Runtime.InteropServices.In] int lChildID);
    /// <summary>
    /// Returns a VARIANT boxed as object for the given field, so its managed type depends on the
    /// variant type the object supplies.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object get_DefaultValue([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// From here on, most getters take one int field key and answer about that single field. Bools
    /// cross as VARIANT_BOOL, ints as 32-bit values and strings as BSTRs. Nothing is cached in the
    /// wrapper, so reading the same property twice makes two calls into the object.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_FieldIsForeignKey([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern NORLETEC.EFormatDescriptors get_FormatDescriptor([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_MaxFieldLength([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// Unlike its neighbours, this getter takes an EBBSpecialFields enum value rather than a field
    /// key, and returns an int.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_SpecialFieldNumber([System.Runtime.InteropServices.In] NORLETEC.EBBSpecialFields SpecialField);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_TableNumber([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string get_Name([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_Required([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_UpdateIfNotDirty([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// The name goes in by value as a BSTR, so nothing comes back through it. The result is an int
    /// of the same type the field getters take as lFieldConstant.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern int FieldNumberFromName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sName);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_StaticTableNumber([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_UserRequired([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// set_UserRequired, set_UserHidden, set_UserLookup and set_DisplayText each take the field key
    /// and the new value by value. Unlike set_Criteria and set_BankID, nothing is copied back to
    /// the caller.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern void set_UserRequired([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0522);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_UserHidden([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern void set_UserHidden([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0524);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_UserLookup([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern void set_UserLookup([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0526);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
    public virtual extern string get_DisplayText([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// The display text goes in as a BSTR by value, and the get_DisplayText above reads it back as
    /// a converted string.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern void set_DisplayText([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string __MIDL_0528);
    /// <summary>
    /// Explicit IBBMetaField.Save. A call such as `((IBBMetaField)batch).Save()` lands here, while
    /// `batch.Save()` reaches the public Save above.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBMetaField.Save();
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_UserTableNumber([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_UserCanEdit([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_ReadOnly([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// Both numeric bounds are 32-bit ints per field, so a range reported here cannot go beyond
    /// Int32. The values pass through as the object returns them, and nothing here checks that the
    /// minimum is below the maximum.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_MinNumericValue([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_MaxNumericValue([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// The only getter in this class that takes a second argument, an EBBFieldProperties value, so
    /// its answer is per field and per property.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_UserCanEditProperty([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] NORLETEC.EBBFieldProperties eFieldProperty);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_ValidForSystem([System.Runtime.InteropServices.In] int lFieldConstant);
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern bool get_ValidForObjectState([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// The enum result is cast from the 32-bit value the object returns. A value outside
    /// bbSearchTypes' named members still arrives unchecked, so a switch over it needs a default
    /// case.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern NORLETEC.bbSearchTypes get_FieldSearchType([System.Runtime.InteropServices.In] int lFieldConstant);
    /// <summary>
    /// Like the other field getters, it returns a 32-bit int for the given field key and keeps
    /// nothing in the wrapper.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.CompilerServices.SpecialName]
    public virtual extern int get_Sequence([System.Runtime.InteropServices.In] int lFieldConstant);
    }
}
