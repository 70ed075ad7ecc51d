/*
 * Exposes one preprocessing item as read-only COM properties: an Ebbrep_PreprocessAction value, a
 * message returned as a BSTR string, and an IBBDataObject, each getter with its own DispId.
 */
namespace NORLETEC {
	using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface ID the COM object is queried for; member order fixes the vtable
    /// slots.
    /// </summary>
    [ComImport, TypeLibType(0x10C0), Guid("950CDF44-0805-11D4-9055-00C04F6501E7")]
    public interface IBBReportPreprocessObject
    {
        /// <summary>
        /// Gets the preprocess action.
        /// </summary>
        [DispId(0x68010001)]
        Ebbrep_PreprocessAction PreprocessAction { [DispId(0x68010001), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// Gets the preprocess message.
        /// </summary>
        [DispId(0x68010000)]
        string PreprocessMessage { [DispId(0x68010000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Gets the property object.
        /// </summary>
        [DispId(0x68010002)]
        IBBDataObject PropertyObject { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x68010002), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }
}
