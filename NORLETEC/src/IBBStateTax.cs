/*
 * Declares IBBStateTax as a COM-imported interface, so calls on it go through the runtime to an
 * external COM object matched by the Guid rather than to any .NET code here.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("9DFB74B2-8368-4bca-87BD-F72058D165B9"), TypeLibType(0x10c0), ComImport]
    public interface IBBStateTax
    {
        [DispId(0x68030004)]
        short get_ShowsExemptionInGrid([In] short Index);
        [DispId(0x68030001)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ExemptionsFieldName([In] int lDBFieldNumber);
        [DispId(0x6003000a)]
        void Save();
        [DispId(0x6003000b)]
        void Delete();
        /// <summary>
        /// Every argument is passed by reference in and out, so the COM side may overwrite the
        /// caller's session context, state string, ID, flag and year; C# callers may omit the last
        /// three.
        /// </summary>
        [DispId(0x6003000c)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sState, [Optional, In, Out] ref int lID, [Optional, In, Out] ref bool bLoadDefaults, [Optional, In, Out] ref int lYear);
        [DispId(0x6003000f)]
        void CloseDown();
        [DispId(0x68030011)]
        bool get_HasEmployeeField([In] int lFieldNumber);
    }
}
