/*
 * Declares a COM collection interface of IBBReportCategory items. It is filled by Init, read
 * through Count, a VARIANT-keyed indexer and a COM enumerator, and ordered by the readable and
 * writable SortOrder property. Init's many defaults let callers pass only the session context and
 * ActiveSystem.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F9A38282-F913-11D3-9055-00C04F6501E7")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBReportCategories : IEnumerable
    {
        /// <summary>
        /// DispId -4 marks the standard enumerator. The custom marshaler adapts IEnumVARIANT so
        /// that foreach works over the categories.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(64)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        [DispId(1745027074)]
        Ebbrep_SortOrder SortOrder
        {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027073)]
        int Count
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// If lSubCategoryOfCategoryID is omitted, it goes as 0, because it is [Optional] without a
        /// default value. The omitted flags go as false, true and true, and CategoryFilter goes as
        /// its reports filter. SessionContext may be replaced on return.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext, [In] int ActiveSystem, [Optional] [In] int lSubCategoryOfCategoryID, [In] Ebbrep_ReportCategoryFilters CategoryFilter = Ebbrep_ReportCategoryFilters.gartadex_ReportCategoryFilter_Reports, [In] bool QueMode = false, [In] bool ShowMembersBasedOnSecuritySettings = true, [In] bool ShowCannedReportTypesOnly = true);

        /// <summary>
        /// The key is a VARIANT, so the indexer accepts any object and leaves it to the COM side to
        /// interpret.
        /// </summary>
        [DispId(1745027075)]
        IBBReportCategory this[[In] [MarshalAs(UnmanagedType.Struct)] object vKey]
        {
            [DispId(1745027075)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
