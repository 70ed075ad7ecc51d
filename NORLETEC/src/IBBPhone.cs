/*
 * Reads and writes a COM phone object's fields through an integer-indexed property exposed as the
 * Fields indexer. Values travel as VARIANTs, so they arrive as object.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(0x10c0), Guid("E5A4B19F-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBPhone
    {
        [IndexerName("Fields"), DispId(0x68030014)]
        object this[[In] int cmp] { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030014)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030014)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }
}
