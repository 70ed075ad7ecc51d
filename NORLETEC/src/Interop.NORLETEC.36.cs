/*
 * Declares managed views of COM interfaces so .NET code can call objects that implement them. Each
 * interface is marked ComImport with a fixed Guid, so a COM object cast to it is matched by that
 * IID, and every call goes to the COM object rather than to a managed body. With no InterfaceType
 * attribute the runtime treats these interfaces as dual, so calls bind by vtable slot and members
 * must keep their declared order. Strings cross as BSTRs, objects as COM interface or IDispatch
 * pointers, and [In, Out] ref parameters copy values in both directions.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System;
namespace NORLETEC
{
    /// <summary>
    /// Each property's DispId is repeated on its accessors, and late-bound callers reach members by
    /// these ids, so an id must not change. Reordering members would bind calls to the wrong vtable
    /// slot.
    /// </summary>
    [TypeLibType((Int16)4288)]
    [Guid("0807EC7C-CEA2-4815-B0FD-5D3D40DEDFBC")]
    [ComImport()]
    public interface IBBConsolidationFilterInfo
    {
        [DispId(0x68030000)]
        bbDataObjConstants DataObjectConstant { [DispId(0x68030000)] get; }
        [DispId(0x68030001)]
        bbFilterIncludeOptions IncludeOption { [DispId(0x68030001)] get; [DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030002)]
        string IncludeOptionText { [DispId(0x68030002)]
            [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68030003)]
        bbFilterLookupTypes LookupType { [DispId(0x68030003)] get; }
        [DispId(0x68030004)]
        string LabelSingular { [DispId(0x68030004)]
            [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68030005)]
        int SearchType { [DispId(0x68030005)] get; }
        [DispId(0x68030006)]
        int SubsidiaryParentID { [DispId(0x68030006)] get; }
        /// <summary>
        /// Results come back only through the two ref strings. The caller's variables must be
        /// assigned before the call, because their current values are also sent in.
        /// </summary>
        [DispId(0x60030007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetSubsidiaryDescFromID([In] int lID, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sShortDesc, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLongDesc);
        /// <summary>
        /// This is the reverse of GetSubsidiaryDescFromID: the short description goes in by value,
        /// and the id and long description are written back into the caller's variables.
        /// </summary>
        [DispId(0x60030008)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetSubsidiaryIDFromShortDesc([In, MarshalAs(UnmanagedType.BStr)] string sShortDesc, [In, Out] ref int lID, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLongDesc);
        [DispId(0x60030009)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ResetValuesCollection();
        /// <summary>
        /// Only lFromID is required. When the optional arguments are omitted, C# fills lToID with 0
        /// and each mask with a null string, which is marshalled as a null BSTR.
        /// </summary>
        [DispId(0x6003000a)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AddFilterData([In] int lFromID, [In, Optional] int lToID, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sFromMask, [In, Optional, MarshalAs(UnmanagedType.BStr)] string sToMask);
        [DispId(0x6803000b)]
        int SelectedValueCount { [DispId(0x6803000b)] get; }
        /// <summary>
        /// This returns the same four values that AddFilterData accepts, written back through ref
        /// parameters, while lCount is passed in by value.
        /// </summary>
        [DispId(0x6003000c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetFilterData([In] int lCount, [In, Out] ref int lFromID, [In, Out, Optional] ref int lToID, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sFromMask, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sToMask);
        [DispId(0x6803000d)]
        string SelectedValueString { [DispId(0x6803000d)]
            [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// The data object is passed by ref, so the COM side may replace the caller's reference
        /// when the call returns.
        /// </summary>
        [DispId(0x6003000e)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RefreshForeignKeyValuesFromBaseDataObject([In, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oBaseDataObject);
        [DispId(0x6803000f)]
        IBBDataCollection ValuesDataCollection { [DispId(0x6803000f)]
            [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// All three field constants are in-out, so the caller's variables may hold different
        /// values after the call.
        /// </summary>
        [DispId(0x60030010)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetValueFieldConstants([In, Out] ref int lIDFieldConstant, [In, Out] ref int lShortDescFieldConstant, [In, Out] ref int lLongDescConstant);
        [DispId(0x68030011)]
        string SubsidiaryLabelPlural { [DispId(0x68030011)]
            [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68030012)]
        bool HasShortDescription { [DispId(0x68030012)] get; }
        [DispId(0x68030013)]
        string LabelPlural { [DispId(0x68030013)]
            [return: MarshalAs(UnmanagedType.BStr)] get; }
    }

    /// <summary>
    /// ComConversionLoss marks that some type information was lost when this interface was
    /// imported. All four properties are set-only, so managed code can assign them but never read
    /// them back.
    /// </summary>
    [Guid("FD4DB4D0-656E-42E6-B630-115452385D16")]
    [ComConversionLoss]
    [TypeLibType((Int16)4288)]
    [ComImport()]
    public interface IBBConsolidationList
    {
        [DispId(0x68030002)]
        bool UseProductUnitPrice { [DispId(0x68030002)] [param: In] set; }
        [DispId(0x68030001)]
        EST_PostStatus LineItemPostStatus { [DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030000)]
        string LineItemPostDate { [DispId(0x68030000)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030003)]
        IBBDataObject POWizardHelper { [DispId(0x68030003)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
    }

    [TypeLibType((Int16)4288)]
    [Guid("9D697D1D-B2A3-4695-9D49-6E912DB8D219")]
    [ComImport()]
    public interface IBBControlReportAPI
    {
        /// <summary>
        /// The result comes back as an int. When lRunFromWeb is omitted it defaults to the NoWeb
        /// enum member, and the centring form is passed as an IDispatch reference that the callee
        /// may replace.
        /// </summary>
        [DispId(0x60030000)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Process([In] Ebbrep_ProcessOptions lAction, [In] bool bShowModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In] Ebbrep_WebReportType lRunFromWeb = Ebbrep_WebReportType.gartadex_WebReportType_NoWeb);
    }


    /// <summary>
    /// Every fiscal year and period in this interface is exchanged as a BSTR string and can be both
    /// read and written, so any parsing or validation happens on the COM side.
    /// </summary>
    [TypeLibType((Int16)4288)]
    [Guid("247BC4A9-BD8F-4F65-8194-86F5033E2CEB")]
    [ComImport()]
    public interface IBBCopyBudgetReport2
    {
        [DispId(0x68030001)]
        string CopyEndFiscalYear { [DispId(0x68030001)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030001)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030002)]
        string SourceEndFiscalYear { [DispId(0x68030002)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030002)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030003)]
        string DestEndFiscalYear { [DispId(0x68030003)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030003)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030004)]
        string SourceStartPeriod { [DispId(0x68030004)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030004)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030005)]
        string DestStartPeriod { [DispId(0x68030005)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030005)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030006)]
        string SourceEndPeriod { [DispId(0x68030006)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030006)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030007)]
        string DestEndPeriod { [DispId(0x68030007)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030007)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030008)]
        string CopyStartFiscalYear { [DispId(0x68030008)]
            [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x68030008)]
            [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    }

    [Guid("D8CBAC4C-2DA8-4ED3-8CF2-9B41EB1656C9")]
    [TypeLibType((Int16)4288)]
    [ComImport()]
    public interface IBBCreateFinancialAidWizard
    {
        /// <summary>
        /// The session context is passed by ref as a COM interface, so the callee may replace the
        /// caller's reference.
        /// </summary>
        [DispId(0x60030000)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [DispId(0x60030001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        [DispId(0x68030002)]
        int DefaultRecordID { [DispId(0x68030002)] get; [DispId(0x68030002)] [param: In] set; }
        /// <summary>
        /// If bModal is omitted, false is sent. If the form is omitted, C# passes Type.Missing,
        /// which COM receives as a missing parameter rather than a null pointer.
        /// </summary>
        [DispId(0x60030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Optional, MarshalAs(UnmanagedType.IDispatch)] object oFormToCenterOn);
    }


    [TypeLibType((Int16)4288)]
    [Guid("03552276-3B51-435B-9D4C-8BF020A9CF54")]
    [ComImport()]
    public interface IBBCreateManualCheckProcess
    {
        [DispId(0x60030000)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject GetCheck();
    }


    [Guid("D733BD45-5964-4995-B82A-67F827E37114")]
    [TypeLibType((Int16)4288)]
    [ComImport()]
    public interface IBBCreatePaymentsEx
    {
        /// <summary>
        /// This member has the plain DispId 1, while the other members use ids in the 0x6003 or
        /// 0x6803 ranges.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void  WritePYCheck([In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oPYCheck, [In] int lPYCalculationID);
    }


    [Guid("752B1835-AD48-4BBB-B63C-11CD5143B938")]
    [TypeLibType((Int16)4288)]
    [ComConversionLoss()]
    [ComImport()]
    public interface IBBCreditEx
    {
        /// <summary>
        /// If lPayeeID is omitted, C# passes 0 for this optional int.
        /// </summary>
        [DispId(0x60030002)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AutoApply([In, Optional] int lPayeeID);
        [DispId(0x68030001)]
        object PayeeDistribution { [DispId(0x68030001)]
            [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x68030000)]
        bool SavingFromApplication { [DispId(0x68030000)] get; [DispId(0x68030000)] [param: In] set; }
        [DispId(0x60030003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UnapplyAllCharges();
        [DispId(0x06003004)]
        IBBDataObject ParentScheduleObject { [DispId(0x06003004)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// A call with only lChargeID sends bReverseEntireCharge true, an amount and a quantity of
        /// 0, and bTermsDiscount false, which is the default for an optional bool with no stated
        /// value.
        /// </summary>
        [DispId(0x68030010)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ApplyCreditDefaultsFromCharge([In] int lChargeID, [In, Optional, DefaultParameterValue(true)] bool bReverseEntireCharge, [In, Optional, DefaultParameterValue(0d)] double dAmount, [In, Optional, DefaultParameterValue(0d)] double dQuantity, [In, Optional] bool bTermsDiscount);
        /// <summary>
        /// Every one of the eight flags defaults to false. For example, CopyGLDistribution(ref
        /// dists, acct) sends all eight as false, and any flag named explicitly overrides only that
        /// position. The source distributions are passed by ref, so the caller's reference may be
        /// replaced.
        /// </summary>
        [DispId(0x68030011)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopyGLDistribution([In, MarshalAs(UnmanagedType.Interface)] ref IBBDistributions oSourceDists, [In, MarshalAs(UnmanagedType.BStr)] string sDefaultAcct, [In] bool bCopyDBKeys = false, [In] bool bSkipSecondary = false, [In] bool bCopyAmount = false, [In] bool bStoreDBKeys = false, [In] bool bMarkAsExisting = false, [In] bool bHandleRounding = false, [In] bool bCopySecondaryTranDist = false, [In] bool bPrimaryIsDebit = false);
    }
}
