/*
 * Wraps a COM phone header that exposes its IBBPhone, a DeleteAllLinks call and field values keyed
 * by EPhoneHeaderFields.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(0x10c0), Guid("285A9CB6-3AD2-476A-9840-7B57ABA94125"), ComImport]
    public interface IBBPhoneHeader
    {
        [DispId(0x68030000)]
        IBBPhone Phone { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
        void DeleteAllLinks();
        /// <summary>
        /// Field values are marshaled as VARIANTs. The getter returns object, so callers must cast
        /// to the type each field holds. An assigned value is converted to a VARIANT on the way in.
        /// </summary>
        [IndexerName("Fields"), DispId(0x68030002)]
        object this[[In] EPhoneHeaderFields lFieldConstant] { [DispId(0x68030002)] [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }
}
