namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("41079A2D-791C-11d4-A6C1-00B0D0273C9F"), TypeLibType(0x10c0), ComImport]
    public interface IBBSysHost
    {
        /// <summary>
        /// Both arguments are VARIANTs passed in and out by reference, so the COM side may change
        /// the caller's URL and arguments; vArgs may be omitted.
        /// </summary>
        [DispId(0x60030002)]
        void LoadDocument([In, Out, MarshalAs(UnmanagedType.Struct)] ref object vURL, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object vArgs);
        /// <summary>
        /// The request is chosen by an eBBHostedDocRequests value, and any arguments travel as an
        /// optional in-out VARIANT.
        /// </summary>
        [DispId(0x60030003)]
        void DocumentRequest([In] eBBHostedDocRequests lRequestID, [Optional, In, Out, MarshalAs(UnmanagedType.Struct)] ref object vArgs);

        /// <summary>
        /// Returned as IDispatch, so callers get an untyped object to cast or call late-bound.
        /// </summary>
        [DispId(0x68030001)]
        object ActiveDocument { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x68030000)]
        object VBAHost { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        [DispId(0x68030004)]
        string ProgID { [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// Takes an IBBHostedApp and a skip flag and returns an integer whose meaning the COM
        /// object defines.
        /// </summary>
        [DispId(0x60030005)]
        int LoadApplication([In, MarshalAs(UnmanagedType.Interface)] IBBHostedApp oApp, [In] bool bSkipDefault);

        [DispId(0x68030006)]
        IBBAppHost ActiveAppHost { [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030007)]
        IBBHostedApp ActiveApp { [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
