namespace NORLETEC {
	using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The only member is ReportTypesID, readable and writable under DispId 0x68010000.
    /// </summary>
    [ComImport, TypeLibType(0x10C0), Guid("AFA0BA76-FD70-4017-BB71-3339081F5699")]
    public interface IBBReportProperties
    {
        /// <summary>
        /// ReportTypesID. The report type this report parameter block applies to.
        /// </summary>
        [DispId(0x68010000)]
        Ebbrep_ReportTypes ReportTypesID { [DispId(0x68010000), MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [DispId(0x68010000), MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
