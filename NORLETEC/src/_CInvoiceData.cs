/*
 * Binds a COM interface that opens with three restricted slots, then takes a session context
 * through Init. It accepts from/to int pairs through four AddSelected…Range methods, hands over a
 * dispatch object through SetReportData, and computes an int from two date strings plus four
 * in/out values. Failing HRESULTs from every member except the restricted ones surface as
 * COMException.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [TypeLibType(4304)]
    [ComConversionLoss]
    [Guid("480848A4-412D-439B-BB85-E98F64A81097")]
    [ComImport]
    public interface _CInvoiceData
    {
        /// <summary>
        /// These restricted slots must stay first so that Init and the later members keep their
        /// vtable positions. PreserveSig with void means any error they return is dropped.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020000)]
        void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020001)]
        void Missing8();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020002)]
        void Missing9();

        [DispId(0x60030011)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60030013)]
        void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60030041)]
        void CreateBenInvoice();

        /// <summary>
        /// Each AddSelected…Range method passes its two bounds by value. For example,
        /// AddSelectedInvRange(100, 250) sends 100 and 250, and the caller's variables cannot be
        /// changed by the call.
        /// </summary>
        [DispId(0x60030042)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddSelectedInvRange([In] int lFromValue, [In] int lToValue);

        [DispId(0x60030043)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddSelectedBenRange([In] int lFromValue, [In] int lToValue);

        [DispId(0x60030044)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddSelectedDedRange([In] int lFromValue, [In] int lToValue);

        /// <summary>
        /// oAccessDatabase is marshaled as an IDispatch pointer in both directions. The object
        /// passed must expose IDispatch, and the callee may replace the reference the caller holds.
        /// </summary>
        [DispId(0x60030045)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SetReportData([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oAccessDatabase);

        [DispId(0x60030046)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void AddSelectedCompRange([In] int lFromValue, [In] int lToValue);

        /// <summary>
        /// The two date strings go in as BSTRs. sWhere, lUserDefinedID, bCreateNow and bPrint are
        /// copied in and back out, so the callee can change each of them. For example, a caller
        /// passing bCreateNow = false reads whatever value the callee set once the call returns.
        /// The int result is the method's retval, delivered only after the HRESULT is checked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60030047)]
        int GetEmpCompIDforPeriodEndDate([In][MarshalAs(UnmanagedType.BStr)] string sSDate, [In][MarshalAs(UnmanagedType.BStr)] string sEDate, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sWhere, [In][Out] ref int lUserDefinedID, [In][Out] ref bool bCreateNow, [In][Out] ref bool bPrint);

        [DispId(0x60030048)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Empcpmid();
    }
}
