/*
 * Declares managed views of dual COM interfaces so that .NET code can drive objects implemented by
 * an external COM server. No member has a managed body. Each one is marked InternalCall, and the
 * runtime's interop layer forwards the call to the object behind a runtime-callable wrapper, which
 * is obtained by casting a COM object to one of these interfaces. Data crosses the boundary as
 * interface pointers, BSTR strings, VARIANT_BOOL flags, OLE dates and CURRENCY values. The
 * declaration order inside each interface fixes its vtable layout, so members cannot be reordered,
 * inserted or removed unless the COM side changes the same way. A failing HRESULT from any member
 * is raised as an exception instead of being returned.
 */
namespace NORLETEC
{
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is the interface ID used in QueryInterface, so casting a COM object to this type
    /// throws InvalidCastException unless the object answers for exactly this ID. FNonExtensible
    /// tells late-bound callers that the dispatch interface has only the listed members.
    /// </summary>
    [ComImport()]
    [Guid("78EFB2E6-67F3-43F3-879C-9A5D88AAB925")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface INORLENORnvoice
    {
        
        /// <summary>
        /// bCreateNow gets true from DefaultParameterValue when omitted, while bPreview and bPrint
        /// have no default and are passed as false. Because the interface is ComImport, C# callers
        /// may drop the ref keyword, and [In] keeps the marshaler from copying any change back.
        /// </summary>
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Process(
            [In, Optional, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID,
            [In, Optional, DefaultParameterValue(true)] ref bool bCreateNow,
            [In, Optional] ref bool bPreview,
            [In, Optional] ref bool bPrint);
        
        /// <summary>
        /// If oProcessCallback is omitted, a null interface pointer is passed. The reference is
        /// marshaled inbound only, so the caller's variable keeps its object.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CreateAPInvoices(
            [In, Optional] ref bool bPreGeneration,
            [In, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBProcessCallbackEx oProcessCallback);
        
        /// <summary>
        /// bPreview is optional and is passed as false when left out.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ShowReport(
            [In, Optional] ref bool bPreview);
        
        /// <summary>
        /// SetInvoiceQueryFields and SetCreditMemoQueryFields below share this exact signature. The
        /// name and description are required BSTRs, and lQueryCategory is optional by value, so it
        /// arrives as 0 when omitted.
        /// </summary>
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetCalculationQueryFields(
            [In, MarshalAs(UnmanagedType.BStr)] string sQueryName,
            [In, MarshalAs(UnmanagedType.BStr)] string sQueryDesc,
            [In, Optional] ref bool bOthersModify,
            [In, Optional] ref bool bOthersRun,
            [In, Optional] System.Int32 lQueryCategory);
        
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetInvoiceQueryFields(
            [In, MarshalAs(UnmanagedType.BStr)] string sQueryName,
            [In, MarshalAs(UnmanagedType.BStr)] string sQueryDesc,
            [In, Optional] ref bool bOthersModify,
            [In, Optional] ref bool bOthersRun,
            [In, Optional] System.Int32 lQueryCategory);
        
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetCreditMemoQueryFields(
            [In, MarshalAs(UnmanagedType.BStr)] string sQueryName,
            [In, MarshalAs(UnmanagedType.BStr)] string sQueryDesc,
            [In, Optional] ref bool bOthersModify,
            [In, Optional] ref bool bOthersRun,
            [In, Optional] System.Int32 lQueryCategory);
        
        /// <summary>
        /// The count comes back as the method's return value; the HRESULT itself is consumed by the
        /// runtime.
        /// </summary>
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NumRecordsProcessed();
        
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NumRecordsSuccessful();
    }
    
    /// <summary>
    /// DefaultMember together with DispId 0 makes Amount the value property, so a late-bound caller
    /// that reads or assigns the object itself reaches Amount.
    /// </summary>
    [ComImport()]
    [Guid("E90F6E1B-AFD4-492E-B24D-6276823BD7CF")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    [DefaultMember("Amount")]
    public interface IBBPYAssignInGroup
    {
        
        /// <summary>
        /// Both accessors share DispId 0, and the value is marshaled as a double.
        /// </summary>
        [DispId(0)]
        System.Double Amount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0)]
            [param: In]
            set;
        }
    }
    
    /// <summary>
    /// RemoveCollection carries DispId 0, so it is what a late-bound call on the bare object
    /// invokes.
    /// </summary>
    [ComImport()]
    [Guid("BCDFEE0D-AD3C-4D40-90CB-E6E973CFF351")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    [DefaultMember("RemoveCollection")]
    public interface IBBPYAttendDetails
    {
        
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveCollection(
            [In] bool bDeleteFromDB);
    }
    
    [ComImport()]
    [Guid("BCB2CDB3-EBB1-4CA1-8BA7-73BCB9C85B67")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYAttendanceTypes
    {
        
        /// <summary>
        /// The property is read-only, and each read wraps the returned interface pointer in a
        /// runtime-callable wrapper.
        /// </summary>
        [DispId(1745027072)]
        IBBDataCollection PayOptAttendanceTypes
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read/write mask of type EEltelixSystems.
        /// </summary>
        [DispId(1745027073)]
        EEltelixSystems ActiveSystemMask
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }
    }
    
    /// <summary>
    /// Exposes one read/write 32-bit integer property and nothing else.
    /// </summary>
    [ComImport()]
    [Guid("F75C83D8-4B0A-492A-A2FC-EDB691441CC4")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYCalcHelper
    {
        
        [DispId(1745027072)]
        System.Int32 CurrentCalculationID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In]
            set;
        }
    }
    
    [ComImport()]
    [Guid("AB865FF8-1A5E-4E25-8ABE-E597EEF48D9D")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYCalculationEx
    {
        
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BuildGrossPayDistributionForConversion();
        
        /// <summary>
        /// The result travels as VARIANT_BOOL and is converted to a .NET bool.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IsGrossPayDistDirty();
    }
    
    /// <summary>
    /// SetEmployeeInformation is both DispId 0 and the default member, so late-bound callers can
    /// invoke it by calling the object directly.
    /// </summary>
    [ComImport()]
    [Guid("E3B9100F-7B22-43D8-B0CC-EDA55EF354EC")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    [DefaultMember("SetEmployeeInformation")]
    public interface IBBPYCheckEx
    {
        
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetEmployeeInformation(
            [In] int lEmployeeID);
    }
    
    [ComImport()]
    [Guid("76B80170-39FA-42DC-B9ED-2978C5A03F51")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYCheckNetPayDist
    {
        
        /// <summary>
        /// GetDescription is a read-only property despite its verb-style name, so it is read
        /// without parentheses. Its DispId differs from the ones around it, which is harmless:
        /// vtable slots follow declaration order, while DispIds only route late-bound calls.
        /// </summary>
        [DispId(1745027131)]
        System.String GetDescription
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027131)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(1745027114)]
        IBBDistributions Distributions
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027114)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// oDist is an interface pointer passed by reference but marshaled inbound only.
        /// </summary>
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IsTranDistInBalance(
            [In, MarshalAs(UnmanagedType.Interface)] ref IBBDistribution oDist);
        
        /// <summary>
        /// The account comes back as a BSTR converted to a .NET string.
        /// </summary>
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.String GetReclassAccount(
            [In, MarshalAs(UnmanagedType.Interface)] ref IBBDistribution oDist,
            [In, MarshalAs(UnmanagedType.BStr)] string sAccount);
    }
    
    [ComImport()]
    [Guid("1E80CF33-37BD-429C-B58F-874C7293EB78")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYEmpCompTypeEx
    {
        
        /// <summary>
        /// The two flags carry C# default values, so callers may pass just the date range and both
        /// flags become false.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IsValidForCalculation(
            [In] System.DateTime dStartDate,
            [In] System.DateTime dEndDate,
            [In] bool bAsRecalc = false,
            [In] bool bTimesheetCalc = false);
        
        /// <summary>
        /// bUseOverwriteScheduleFrom defaults to false, and dOverwriteScheduleFrom is optional with
        /// no declared default.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeEvenlyEx(
            [In] bool bUseOriginalCompTypeSchedule,
            [In, Optional, DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom,
            [In, Optional] System.DateTime dOverwriteScheduleFrom);
        
        /// <summary>
        /// bReadOnly defaults to false, and the result is a wrapped interface pointer.
        /// </summary>
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IBBDataObject GetOriginalCompType(
            [In] bool bReadOnly = false);
        
        /// <summary>
        /// oDupCompType is passed by value, unlike the ref interface parameters elsewhere.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CreateCompTypeCopy(
            [In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oDupCompType,
            [In] bool bOverwriteExistingSchedule = false);
        
        /// <summary>
        /// The last four parameters are [In, Out] refs, so after the call the caller's variables
        /// hold whatever the server wrote. The two flags default to false when omitted.
        /// </summary>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadDefaultSchedule(
            [In] bool bTryOriginalFirst,
            [In] bool bLoadOnlyScheduled,
            [In, Out, Optional, DefaultParameterValue(false)] ref bool bDeleteExistingSchedule,
            [In, Out, Optional, DefaultParameterValue(false)] ref bool bUseCalculationRange,
            [In, Out, Optional] ref System.DateTime dtStartDate,
            [In, Out, Optional] ref System.DateTime dtEndDate);
        
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadConfigScheduleSchedules(
            [In] System.Int32 lScheduleID,
            [In, Optional] bool bIgnoreScheduleType);
        
        /// <summary>
        /// The date arrives as a BSTR rather than a DateTime, and the result is an enum value.
        /// </summary>
        [DispId(9)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        EST_PY7ScheduleStatus CheckEffectiveDates(
            [In, MarshalAs(UnmanagedType.BStr)] string sPeriodDate);
        
        [DispId(10)]
        IBBDataCollection ScheduleDetails
        {
            [DispId(10)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateEffectiveDates();
        
        /// <summary>
        /// get_StaticEntryField and set_StaticEntryField share DispId 13 and form one indexed
        /// property keyed by the field constant. C# cannot declare a named indexed property, so
        /// both halves appear as SpecialName methods that callers invoke directly.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        System.Int32 get_StaticEntryField(
            [In] EPYEMPLOYEECOMPTYPESFields lFieldConstant);
        
        [DispId(13)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_StaticEntryField(
            [In] EPYEMPLOYEECOMPTYPESFields lFieldConstant, 
            [In] int lValue);
        
        /// <summary>
        /// The parameter shape and defaults match DistributeEvenlyEx.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DistributeByPercent(
            [In] bool bUseOriginalCompTypeSchedule,
            [In, Optional, DefaultParameterValue(false)] bool bUseOverwriteScheduleFrom,
            [In, Optional] System.DateTime dOverwriteScheduleFrom);
    }
    
    [ComImport()]
    [Guid("9DE88B04-AE2A-4BA7-8C26-5ED5580A15C6")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYEmployeeEx
    {
        
        /// <summary>
        /// dPay is marshaled as CURRENCY, a 64-bit integer scaled by 10,000, so at most four
        /// decimal places survive; for example, 1234.5 crosses as 12,345,000. dPay and dHours are
        /// [In, Out], so the server's values replace the caller's. The four trailing parameters
        /// have C# defaults.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetPercentageHourlyInfo(
            [In] System.DateTime dStartDate,
            [In] System.DateTime dEndDate,
            [In] System.Int32 lComptypeId,
            [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal dPay,
            [In, Out] ref double dHours,
            [In] bool bIncludeTimesheetTypes = true,
            [In] bool bForceHourlyMode = false,
            [In] bool bConfigCompType = false,
            [In, MarshalAs(UnmanagedType.BStr)] string sOnlyTheseEmpCompTypeIDs = @"");
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RefreshChild(
            [In] System.Int32 lChildID);
        
        /// <summary>
        /// The result is a CURRENCY value converted to decimal. lEmpPayTypeID defaults to 0 through
        /// DefaultParameterValue, while lPayTypeCategory is optional without a default and is also
        /// passed as 0.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal GetScheduledAnnualGross(
            [In, MarshalAs(UnmanagedType.BStr)] string sAsOfDate,
            [In, Optional, DefaultParameterValue(0)] int lEmpPayTypeID,
            [In, Optional] int lPayTypeCategory,
            [In, MarshalAs(UnmanagedType.BStr)] string sPayTypeIDs = @"",
            [In, MarshalAs(UnmanagedType.BStr)] string sPayCategoriesIDs = @"",
            [In] int lEmpBenID = 0);
        
        /// <summary>
        /// oParent is optional and becomes a null interface pointer when omitted, and bPrimaryOnly
        /// defaults to false.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateDefaultDistributions(
            [In, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent,
            [In] bool bPrimaryOnly = false);
        
        /// <summary>
        /// UpdateCompensationSchedulesEx below takes the same schedule ID plus an optional as-of
        /// date string.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateCompensationSchedules(
            [In] System.Int32 lScheduleID);
        
        /// <summary>
        /// Both arguments are marshaled as IDispatch pointers with [In] only. Any object the server
        /// assigns to them is not copied back, and only state inside the passed objects can change.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetPayDateAndPEDate(
            [In, MarshalAs(UnmanagedType.IDispatch)] ref object dPayDates,
            [In, MarshalAs(UnmanagedType.IDispatch)] ref object dPEDates);
        
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RefreshTaxes();
        
        /// <summary>
        /// bEvent defaults to false, so calling with no argument passes false.
        /// </summary>
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void FromEvent(
            [In] bool bEvent = false);
        
        /// <summary>
        /// Takes no input and returns a BSTR.
        /// </summary>
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.String ZeroDefaultHoursPayTypes();
        
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateCompensationSchedulesEx(
            [In] System.Int32 lScheduleID,
            [In, Optional, MarshalAs(UnmanagedType.BStr)] string AsOfDate);
    }
    
    /// <summary>
    /// LoadByEffectiveDate is DispId 0 and the default member.
    /// </summary>
    [ComImport()]
    [Guid("79B8E64D-7827-4AB4-B568-FDF0FE97D8C6")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    [DefaultMember("LoadByEffectiveDate")]
    public interface IBBPYFederalTaxEx
    {
        
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadByEffectiveDate(
            [In] System.DateTime dtEffectiveDate,
            [In] bool bReadOnly = false);
    }
    
    [ComImport()]
    [Guid("C7C8A77F-5DDD-413B-A13E-6F399A772C62")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public interface IBBPYInvParameterEx
    {
        
        /// <summary>
        /// sDeniedMsg is [In, Out], so the server can write a message into the caller's string
        /// alongside the bool result.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeExecuted(
            [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
    }
    
    /// <summary>
    /// ComConversionLoss marks that some of the COM type information has no exact managed
    /// counterpart here.
    /// </summary>
    [ComImport()]
    [Guid("FDF0A98D-6E5B-4A5A-A67A-E29D653D67F4")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    [ComConversionLoss()]
    public interface IBBPYPayments
    {
        
        /// <summary>
        /// The SAFEARRAY result arrives as a System.Array whose element type and rank are not fixed
        /// by the signature, so callers inspect or cast it.
        /// </summary>
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        System.Array Load();
        
        /// <summary>
        /// The property is write-only; reading it does not compile.
        /// </summary>
        [DispId(1745027073)]
        bool CreatedWithCRLF
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// LogonCardLengths takes its array by reference, so it appears as a SpecialName setter
        /// method that callers invoke directly.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_LogonCardLengths(
            [In] ref System.Array value);
        
        [DispId(1745027075)]
        System.Int32 EmployeeID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// The property is write-only, and its value is marshaled as an IDispatch pointer.
        /// </summary>
        [DispId(1745027076)]
        object PYSetReportData
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: In]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        
        /// <summary>
        /// All three arguments are passed by value.
        /// </summary>
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RollBackNextCheckNumber(
            [In] int lCheckType,
            [In] int lStartingCheckNumber,
            [In] bool bCheckForNumberingScheme);
        
        [DispId(1745027078)]
        System.Int32 EFTCycleValue
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// The property is write-only, like CreatedWithCRLF.
        /// </summary>
        [DispId(1745027079)]
        System.Int32 PaymentMethod
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [param: In]
            set;
        }
    }
    
    [ComImport()]
    [Guid("0B47F76A-9FB5-4A24-BCA7-C7E840A150F2")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    [DefaultMember("GetScheduledHours")]
    public interface IBBPYScheduleEx
    {
        
        /// <summary>
        /// The end date comes before the start date, so callers must not pass them in the usual
        /// start-then-end order.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        double GetScheduledHours(
            [In] System.DateTime dtEndDate,
            [In] System.DateTime dtStartDate);
        
        /// <summary>
        /// bReadOnly defaults to false, so a call with only the schedule header ID and year passes
        /// false.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadEx(
            [In] System.Int32 lScheduleHeadersID,
            [In] System.Int32 lYear,
            [In] bool bReadOnly = false);
    }
}
