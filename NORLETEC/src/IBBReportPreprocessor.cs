/*
 * Declares a COM preprocessor interface with three members. A bool indexer is keyed by an action
 * and a web report type, and PreProcessObjects returns a sorted collection. ShowPreProcessUI shows
 * the form, passing bCancel in and out so the callee can set it.
 */
namespace NORLETEC {
	using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The indexer is named PreProcessUIRequired, and RunFromWeb defaults to NoWeb when omitted.
    /// </summary>
    [ComImport, TypeLibType(0x10C0), Guid("B7AD6FC2-08CD-11D4-9055-00C04F6501E7")]
    public interface IBBReportPreprocessor
    {
        /// <summary>
        /// Indexer for Pre-process UI.
        /// </summary>
        [IndexerName("PreProcessUIRequired")]
        [DispId(0x68010001)]
        bool this[[In] Ebbrep_ProcessOptions Action, [In] Ebbrep_WebReportType RunFromWeb = Ebbrep_WebReportType.gartadex_WebReportType_NoWeb] { [DispId(0x68010001), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// Gets the pre-process objects collection.
        /// </summary>
        [DispId(0x68010000)]
        IBBSortedCollection PreProcessObjects { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x68010000), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// Displays the pre-process form.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
        void ShowPreProcessUI([In, Out] ref bool bCancel, [In, Optional, Out, MarshalAs(UnmanagedType.IDispatch)] ref object FormToCenterOn);
    }
}
