namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("717A3678-7498-4e7c-9AC5-06CA9BD72700"), TypeLibType(0x10c0), ComImport]
    public interface IBBStatementCopy
    {
        /// <summary>
        /// Named StaticEntryField for COM; get and set share one dispatch id and carry integer
        /// values.
        /// </summary>
        [DispId(0x68030005), IndexerName("StaticEntryField")]
        int this[[In] ESTATEMENTCOPYFields lFieldConstant] { [DispId(0x68030005)] get; [DispId(0x68030005)] set; }

        /// <summary>
        /// Fields accessors share a dispatch id and pass values as VARIANT, so the returned object
        /// needs a cast.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Fields([In] ESTATEMENTCOPYFields lFieldConstant);
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Fields([In] ESTATEMENTCOPYFields lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object vValue);

        [DispId(0x68030006)]
        IBBStatement Statement { [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
