namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("3D8751DA-9DCB-4e5a-A532-EAE597FE9F1E"), TypeLibType(0x10c0), ComImport]
    public interface IBBStatement
    {
        /// <summary>
        /// Exposed to COM under the name StaticEntryField; getter and setter share one dispatch id,
        /// so they act as one parameterized property.
        /// </summary>
        [DispId(0x68030005), IndexerName("StaticEntryField")]
        int this[[In] ESTATEMENTFields lFieldConstant] { [DispId(0x68030005)] get; [DispId(0x68030005)] set; }

        /// <summary>
        /// get_Fields and set_Fields share a dispatch id and together form one COM property taking
        /// a field constant; values travel as VARIANT, so callers must cast the returned object.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Fields([In] ESTATEMENTFields lFieldConstant);
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Fields([In] ESTATEMENTFields lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object vValue);

        [DispId(0x6003000e)]
        eStatementSendTypes StatementType { [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
