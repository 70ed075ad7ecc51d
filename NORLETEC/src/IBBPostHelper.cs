/*
 * Declares a COM posting helper with Init taking a session context, ProcessPost for one data
 * object with report and print options, CloseDown, and a write-only QueueMode switch.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(0x10c0), Guid("A0750393-3D65-486A-A83E-66DDB8C54D5E"), ComImport]
    public interface IBBPostHelper
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x69930001)]
        void CloseDown();
        /// <summary>
        /// The option and object arguments are passed by reference. bUnload is In/Out, so the COM
        /// object can write back a value that the caller sees after the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x69930002)]
        void ProcessPost([In] ref EGLPostProcessingOptions lPostOpt, [In, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oPost, [In] ref Ebbrep_ProcessOptions eRepOption, [In, MarshalAs(UnmanagedType.BStr)] string sPrinter, [In] int Copies, [In, Out] ref bool bUnload);
        [DispId(0x69930003)]
        bool QueueMode { [DispId(0x69930003), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
}
