namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("602A29C3-E565-4d76-BC73-071BB62FD33E"), TypeLibType(0x10c0), ComImport]
    public interface IBBSubObjects
    {
        /// <summary>
        /// The result is marshaled as IDispatch, so callers get an untyped object and must cast it
        /// or use dynamic calls.
        /// </summary>
        [DispId(0x68030000), IndexerName("SubObject")]
        object this[[In] int lObjectID] { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }
}
