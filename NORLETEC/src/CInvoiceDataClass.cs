/*
 * Declares the managed face of a COM invoice component. Every method is extern, so the runtime
 * forwards each call to the native object. Constructing the class with new asks COM to create the
 * object registered under the class Guid. The class holds no fields, so anything one call leaves
 * behind for a later call, such as Init, the range adders, the query setters, Process or
 * ShowReport, is kept inside the COM object. The managed layer only shapes the marshaling of
 * arguments.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so clients reach the members
    /// through the implemented interfaces. FCanCreate marks the coclass as creatable, and the Guid
    /// is the CLSID used when an instance is activated.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("44571F4E-D31C-415A-B71A-2FE536C6AF8F")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class CInvoiceDataClass : _CInvoiceData, CInvoiceData, INORLENORnvoice
    {
        /// <summary>
        /// TypeLibFunc value 1 is TypeLibFuncFlags.FRestricted. PreserveSig keeps the runtime from
        /// turning a failing HRESULT into an exception here. The three members carry consecutive
        /// DispIds 1610743808 to 1610743810.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808), TypeLibFunc((short) 1)]
        public virtual extern void Missing7();
        [DispId(1610743809), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743810), TypeLibFunc((short) 1)]
        public virtual extern void Missing9();

        /// <summary>
        /// Each of the four AddSelected range methods sends a from/to pair as two 32-bit ints by
        /// value. Nothing on the managed side checks that lFromValue is not above lToValue, or that
        /// the pair is non-empty.
        /// </summary>
        [DispId(1610809411), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddSelectedBenRange([In] int lFromValue, [In] int lToValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809414)]
        public virtual extern void AddSelectedCompRange([In] int lFromValue, [In] int lToValue);
        [DispId(1610809412), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddSelectedDedRange([In] int lFromValue, [In] int lToValue);
        [DispId(1610809410), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddSelectedInvRange([In] int lFromValue, [In] int lToValue);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809363)]
        public virtual extern void CloseDown();
        /// <summary>
        /// Both parameters are optional refs, so a C# caller may leave them out of this COM call.
        /// They are marked [In], which declares them as input only even though they are passed by
        /// reference. The callback crosses as a COM interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CreateAPInvoices([In, Optional] ref bool bPreGeneration, [In, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBProcessCallbackEx oProcessCallback);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809409)]
        public virtual extern void CreateBenInvoice();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809416)]
        public virtual extern void Empcpmid();
        /// <summary>
        /// The two dates go in as BSTR text and no format is checked here. The four [In, Out] refs
        /// may be overwritten by the COM method along with the int result, so the caller's sWhere,
        /// lUserDefinedID, bCreateNow and bPrint can hold new values after the call.
        /// </summary>
        [DispId(1610809415), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetEmpCompIDforPeriodEndDate([In, MarshalAs(UnmanagedType.BStr)] string sSDate, [In, MarshalAs(UnmanagedType.BStr)] string sEDate, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sWhere, [In, Out] ref int lUserDefinedID, [In, Out] ref bool bCreateNow, [In, Out] ref bool bPrint);
        [DispId(1610809361), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int NumRecordsProcessed();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int NumRecordsSuccessful();
        /// <summary>
        /// DefaultParameterValue(true) makes an omitted bCreateNow pass true. sUserDefinedID is a
        /// string here, while GetEmpCompIDforPeriodEndDate hands lUserDefinedID back as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Process([In, Optional, MarshalAs(UnmanagedType.BStr)] string sUserDefinedID, [In, Optional, DefaultParameterValue(true)] ref bool bCreateNow, [In, Optional] ref bool bPreview, [In, Optional] ref bool bPrint);
        /// <summary>
        /// The three Set*QueryFields methods share one signature: name and description as BSTRs,
        /// two optional ref flags, and an optional int category passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCalculationQueryFields([In, MarshalAs(UnmanagedType.BStr)] string sQueryName, [In, MarshalAs(UnmanagedType.BStr)] string sQueryDesc, [In, Optional] ref bool bOthersModify, [In, Optional] ref bool bOthersRun, [In, Optional] int lQueryCategory);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetCreditMemoQueryFields([In, MarshalAs(UnmanagedType.BStr)] string sQueryName, [In, MarshalAs(UnmanagedType.BStr)] string sQueryDesc, [In, Optional] ref bool bOthersModify, [In, Optional] ref bool bOthersRun, [In, Optional] int lQueryCategory);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetInvoiceQueryFields([In, MarshalAs(UnmanagedType.BStr)] string sQueryName, [In, MarshalAs(UnmanagedType.BStr)] string sQueryDesc, [In, Optional] ref bool bOthersModify, [In, Optional] ref bool bOthersRun, [In, Optional] int lQueryCategory);
        /// <summary>
        /// The object crosses as an IDispatch pointer in both directions, so the COM method may
        /// replace the caller's reference.
        /// </summary>
        [DispId(1610809413), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetReportData([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oAccessDatabase);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowReport([In, Optional] ref bool bPreview);
    }
}
