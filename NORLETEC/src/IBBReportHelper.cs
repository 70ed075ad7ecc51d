/*
 * Declares a dual COM interface with a field-name lookup by object and field ID, two read-only
 * flags, a hidden set-only ReportExtender link and a write-only AddCrystalSuffix string. Nothing
 * set through the two write-only members can be read back through this interface.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("FBC00349-1EB0-411E-9B64-3EA5D9931FA9")]
    [TypeLibType(4288)]
    [ComConversionLoss]
    [ComImport]
    public interface IBBReportHelper
    {
        /// <summary>
        /// Both IDs are passed by reference, so callers must pass int variables rather than
        /// literals. The name comes back as a BSTR.
        /// </summary>
        [DispId(1745027205)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetFieldsName([In] ref int lbbMetaObjectsID, [In] ref int lFieldID);

        [DispId(1745027206)]
        bool ConsolidationMangementInstalled
        {
            [DispId(1745027206)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027207)]
        bool ConsolidationHeadquarters
        {
            [DispId(1745027207)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// This property is set-only and hidden by TypeLibFunc(64). It takes an IBBReportExtender
        /// interface, and the interface gives no getter to read back which one was set.
        /// </summary>
        [DispId(1745027208)]
        IBBReportExtender ReportExtender
        {
            [DispId(1745027208)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.Interface)]
            [param: In]
            [TypeLibFunc(64)]
            set;
        }

        /// <summary>
        /// SpecialName with no matching getter makes this a write-only property setter called as a
        /// method. The value goes by reference, so callers must pass a string variable.
        /// </summary>
        [DispId(1745027209)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_AddCrystalSuffix([In] [MarshalAs(UnmanagedType.BStr)] ref string value);
    }
}
