/*
 * Describes to the .NET runtime the layout of a COM employee interface so managed code can call an
 * object that implements it. No managed code runs here: every call is forwarded to the COM object
 * through the interface's vtable or, for late-bound callers, through its IDispatch dispatch IDs.
 * The declarations run from a block of restricted slots, through lifecycle calls (Init with a
 * session context, Load by integer ID, Validate, Save, Delete, CloseDown) and Can* permission
 * queries, to property accessors and pay calculations returning currency. State such as read-only
 * mode or the attendance records lives inside the COM object, not in this interface.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The GUID must equal the interface ID the COM object answers to in QueryInterface; if it
    /// differs, casting a COM object to this interface fails with an InvalidCastException.
    /// ComImport marks the type as defined in COM, and the flags record it as hidden, dual (vtable
    /// plus IDispatch), non-extensible and dispatchable.
    /// </summary>
    [Guid("CD904DC7-E254-4EFB-8E41-D9ED1EBD690E")]
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _CPYEmployee
    {
        
        /// <summary>
        /// For a ComImport interface the runtime assigns vtable slots in declaration order, after
        /// the IUnknown and IDispatch slots, so this restricted block from Missing7 to Missing75
        /// has to stay complete and in sequence. Removing or reordering one entry shifts Init and
        /// every later method onto the wrong native function. InternalCall leaves the body to the
        /// runtime, and PreserveSig passes the native signature through unchanged, so no HRESULT is
        /// turned into an exception for these members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        void Missing7();
        
        /// <summary>
        /// Dispatch IDs in this block rise by exactly one per member, from 1610743808 on Missing7
        /// to 1610743876 on Missing75, 69 slots in all. A late-bound caller selects a member by
        /// that number rather than by name, so each number must stay paired with the same
        /// declaration.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        void Missing8();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        void Missing9();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743811)]
        void Missing10();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743812)]
        void Missing11();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743813)]
        void Missing12();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743814)]
        void Missing13();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743815)]
        void Missing14();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743816)]
        void Missing15();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743817)]
        void Missing16();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743818)]
        void Missing17();
        
        /// <summary>
        /// FRestricted marks each of these members as not meant for macro-language callers. Each
        /// one is declared parameterless and void, so a call passes no arguments and reads back no
        /// result.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743819)]
        void Missing18();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743820)]
        void Missing19();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743821)]
        void Missing20();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743822)]
        void Missing21();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743823)]
        void Missing22();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743824)]
        void Missing23();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743825)]
        void Missing24();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743826)]
        void Missing25();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743827)]
        void Missing26();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743828)]
        void Missing27();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743829)]
        void Missing28();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743830)]
        void Missing29();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743831)]
        void Missing30();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743832)]
        void Missing31();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743833)]
        void Missing32();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743834)]
        void Missing33();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743835)]
        void Missing34();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743836)]
        void Missing35();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743837)]
        void Missing36();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743838)]
        void Missing37();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743839)]
        void Missing38();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743840)]
        void Missing39();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743841)]
        void Missing40();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743842)]
        void Missing41();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743843)]
        void Missing42();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743844)]
        void Missing43();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743845)]
        void Missing44();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743846)]
        void Missing45();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743847)]
        void Missing46();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743848)]
        void Missing47();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743849)]
        void Missing48();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743850)]
        void Missing49();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743851)]
        void Missing50();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743852)]
        void Missing51();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743853)]
        void Missing52();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743854)]
        void Missing53();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743855)]
        void Missing54();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743856)]
        void Missing55();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743857)]
        void Missing56();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743858)]
        void Missing57();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743859)]
        void Missing58();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743860)]
        void Missing59();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743861)]
        void Missing60();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743862)]
        void Missing61();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743863)]
        void Missing62();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743864)]
        void Missing63();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743865)]
        void Missing64();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743866)]
        void Missing65();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743867)]
        void Missing66();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743868)]
        void Missing67();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743869)]
        void Missing68();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743870)]
        void Missing69();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743871)]
        void Missing70();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743872)]
        void Missing71();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743873)]
        void Missing72();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743874)]
        void Missing73();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743875)]
        void Missing74();
        
        /// <summary>
        /// Missing75 closes the restricted run. Init below takes the next vtable slot, while its
        /// dispatch ID starts a separate numbering range rather than continuing from 1610743876.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743876)]
        void Missing75();
        
        /// <summary>
        /// Init takes the session context by reference with In and Out, so the COM object receives
        /// the interface pointer and can hand back a different one, which then replaces the
        /// caller's variable. Without PreserveSig, a failing HRESULT from this method or any later
        /// one surfaces in managed code as an exception rather than a return value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809474)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        
        /// <summary>
        /// CloseDown takes no arguments and returns nothing, so whatever it does affects state
        /// inside the COM object. Calling it does not release the runtime callable wrapper; that is
        /// left to Marshal.ReleaseComObject or garbage collection.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809475)]
        void CloseDown();
        
        /// <summary>
        /// Load selects a record by its integer ID. bReadOnly is passed by reference, so its value
        /// goes in and whatever the object writes comes back into the caller's variable. As a COM
        /// interface parameter the bool is marshalled as VARIANT_BOOL by default.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809476)]
        void Load(
                    [In] 
                    int lID, 
                    [Optional, In, Out] 
                    ref bool bReadOnly);
        
        /// <summary>
        /// Validate reports nothing through its signature, so any failure it signals through its
        /// HRESULT appears in managed code as an exception.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809477)]
        void Validate();
        
        /// <summary>
        /// Delete takes no arguments. CanBeDeleted further down is the matching query, returning a
        /// reason code and message through ref parameters.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809478)]
        void Delete();
        
        /// <summary>
        /// Together with the setter below, and sharing SpecialName and one dispatch ID, this getter
        /// forms an indexed property keyed by an EPYEMPLOYEESFields value. The getter returns an
        /// int for the given field, and the setter takes the new int in __MIDL_4054. A late-bound
        /// caller reaches both through 1745027186, told apart by property-get versus property-put
        /// invocation flags.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027186)]
        int get_StaticEntryField([In] EPYEMPLOYEESFields lFieldConstant);
        /// <summary>
        /// Keep this setter directly after its getter: each accessor occupies its own vtable slot,
        /// and moving either one shifts every slot below it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027186)]
        void set_StaticEntryField([In] EPYEMPLOYEESFields lFieldConstant, [In] int __MIDL_4054);

        /// <summary>
        /// The ReadOnlyMode getter is separated from its setter by IndividualNameObject. That
        /// interleaving is part of the vtable layout and must be kept, even though the two
        /// accessors share dispatch ID 1745027185.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027185)]
        bool get_ReadOnlyMode();
        
        /// <summary>
        /// IndividualNameObject returns an IBBName interface pointer, which the runtime wraps in a
        /// runtime callable wrapper for managed use.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809479)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBName IndividualNameObject();
        /// <summary>
        /// The setter takes its bool by reference with In and Out, so the caller must pass a
        /// variable, and any value the object writes back replaces it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027185)]
        void set_ReadOnlyMode([In, Out] ref bool __MIDL_4056);
        
        /// <summary>
        /// CanAdd returns whether adding is allowed. The two ref parameters let the object pass
        /// back a bbCantSaveReasons code and a message string, with the string marshalled as a BSTR
        /// in both directions. Because both are ref, the caller's variables end up holding whatever
        /// the object leaves in them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809480)]
        bool CanAdd(
                        [Optional, In, Out] 
                        ref bbCantSaveReasons lDeniedReason, 
                        [Optional, In, Out] 
                        [MarshalAs(UnmanagedType.BStr)] 
                        ref string sDeniedMsg);
        
        /// <summary>
        /// CanBeDeleted follows the same bool-plus-outputs pattern as CanAdd, applied to deletion,
        /// so the reason code and BSTR message are handled the same way.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809481)]
        bool CanBeDeleted(
                            [Optional, In, Out] 
                            ref bbCantSaveReasons lDeniedReason, 
                            [Optional, In, Out] 
                            [MarshalAs(UnmanagedType.BStr)] 
                            ref string sDeniedMsg);
        
        /// <summary>
        /// CanBeSaved is the query paired with Save below, with the same bool result and ref reason
        /// and message outputs.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809482)]
        bool CanBeSaved(
                        [Optional, In, Out] 
                        ref bbCantSaveReasons lDeniedReason, 
                        [Optional, In, Out] 
                        [MarshalAs(UnmanagedType.BStr)] 
                        ref string sDeniedMsg);
        
        /// <summary>
        /// CanLoad differs from the other Can* queries by taking the same integer ID that Load
        /// takes, so a caller can ask about a specific record before loading it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809483)]
        bool CanLoad(
                    [In] 
                    int lID, 
                    [Optional, In, Out] 
                    ref bbCantSaveReasons lDeniedReason, 
                    [Optional, In, Out] 
                    [MarshalAs(UnmanagedType.BStr)] 
                    ref string sDeniedMsg);
        
        /// <summary>
        /// PhotoObject returns a CPYEmployeephoto interface wrapped for managed use. Its dispatch
        /// ID 1610809551 is far from the Can* block, but only late binding uses that number; vtable
        /// position still follows declaration order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809551)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYEmployeephoto PhotoObject();
        
        /// <summary>
        /// Save takes no arguments and occupies the slot after PhotoObject, so no new member may be
        /// inserted between them.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809552)]
        void Save();
        
        /// <summary>
        /// The as-of date goes in as a BSTR string rather than a DateTime. The result is marshalled
        /// as COM CURRENCY, a 64-bit integer scaled by 10,000, so it carries at most four decimal
        /// places: an underlying value of 520001234 reads back as 52000.1234. lEmpPayTypeID
        /// (default 0) and lPayTypeCategory are ref, so values written by the object return to the
        /// caller, while lRecordType is input only.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809564)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetScheduledAnnualTotalGross(
                                                [In] 
                                                [MarshalAs(UnmanagedType.BStr)] 
                                                string sAsOfDate, 
                                                [Optional, In, Out] 
                                                [DefaultParameterValue(0)]
                                                ref int lEmpPayTypeID, 
                                                [Optional, In, Out] 
                                                ref int lPayTypeCategory, 
                                                [Optional, In] 
                                                int lRecordType);
        
        /// <summary>
        /// cScheduledAnnualTotalGross goes in as CURRENCY, the same type
        /// GetScheduledAnnualTotalGross returns. A managed decimal therefore cannot carry more than
        /// four decimal places here, and one outside CURRENCY's range of roughly plus or minus 922
        /// trillion cannot be converted. lTotalHours defaults to 0 and is ref, so the object can
        /// write a value back into it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1610809565)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetAverageHourlyGross(
                                        [In] 
                                        [MarshalAs(UnmanagedType.Currency)] 
                                        decimal cScheduledAnnualTotalGross, 
                                        [Optional, In, Out] 
                                        [DefaultParameterValue(0)]
                                        ref int lTotalHours);

        /// <summary>
        /// EmpAttendanceRecords is a read/write property of type CPYEmpAttends under dispatch ID
        /// 1745027085. The getter returns an interface pointer wrapped for managed use.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYEmpAttends get_EmpAttendanceRecords();
        /// <summary>
        /// The setter passes the attendance object by reference, so the caller's variable may be
        /// replaced by whatever pointer the object writes back.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        void set_EmpAttendanceRecords([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPYEmpAttends __MIDL_4082);

        /// <summary>
        /// FromCalcs declares its setter first and its getter second, the reverse of the other
        /// properties here. Slot order follows that declaration, so swapping them to match the
        /// others would route calls to the wrong native functions. The bool is passed by reference
        /// with In and Out, as in set_ReadOnlyMode.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027083)]
        void set_FromCalcs([In, Out] ref bool __MIDL_4085);

        /// <summary>
        /// This getter shares dispatch ID 1745027083 with the setter above and returns the flag as
        /// a managed bool converted from VARIANT_BOOL.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027083)]
        bool get_FromCalcs();
        
    }
}
