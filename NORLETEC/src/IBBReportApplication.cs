/*
 * Declares a hidden, dual COM interface with Init taking a session context, a read-only
 * RunningReports count, a shutdown check over open reports and CloseDown. Init and CloseDown
 * return bools, and the shutdown check returns an enum, so callers learn outcomes from return
 * values rather than from exceptions alone.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("1AEB1861-D5CA-11D3-90BA-00C04F37AA48")]
    [TypeLibType(4304)]
    [ComImport]
    public interface IBBReportApplication
    {
        /// <summary>
        /// SessionContext goes by reference in and out, so the caller's variable may be replaced.
        /// Omitting QueMode sends false.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext, [In] bool QueMode = false);

        [DispId(1745027072)]
        int RunningReports
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// ShutDownOption is passed by reference in both directions, so the callee can change the
        /// option the caller supplied, in addition to returning its verdict.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Ebbrep_ShutDownReturnValues OkToShutDownOpenReports([In] [Out] ref Ebbrep_ShutDownOptions ShutDownOption);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        bool CloseDown();
    }
}
