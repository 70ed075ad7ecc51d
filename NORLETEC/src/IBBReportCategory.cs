/*
 * Declares a COM interface for one report category. It holds read-only flags and identifiers, a
 * description read through a parameterized getter, a Reporttypes collection and an Init that loads
 * the category from a session context. Init takes the category as an Ebbrep_ReportCategories
 * value, while the CategoryID getter returns a plain int.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("F9A38281-F913-11D3-9055-00C04F6501E7")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBReportCategory
    {
        /// <summary>
        /// Reporttypes returns the category's report types as an IBBReportTypes interface. It has
        /// no setter.
        /// </summary>
        [DispId(1745027078)]
        IBBReportTypes Reporttypes
        {
            [DispId(1745027078)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// SpecialName marks a parameterized Description getter that C# must call as a method.
        /// UseRTFFormat is passed by reference, so callers must supply a bool variable rather than
        /// a literal.
        /// </summary>
        [DispId(1745027077)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string get_Description([In] ref bool UseRTFFormat);

        [DispId(1745027076)]
        bool MailSystem
        {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027075)]
        string CategoryName
        {
            [DispId(1745027075)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027074)]
        int CategoryID
        {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// If the trailing arguments are omitted, QueMode is false and
        /// ShowMembersBasedOnSecuritySettings and ShowCannedReportTypesOnly are true, the same
        /// defaults as in IBBReportCategories.Init. SessionContext may come back replaced.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext, [In] Ebbrep_ReportCategories CategoryID, [In] bool QueMode = false, [In] bool ShowMembersBasedOnSecuritySettings = true, [In] bool ShowCannedReportTypesOnly = true);

        [DispId(1745027072)]
        bool CannedReportCategory
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027073)]
        bool OmitFromSecurity
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
