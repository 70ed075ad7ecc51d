/*
 * Exposes printer settings from a COM object. A read-only bool FieldIsDirty indexer takes an
 * EPrinterInfoFields value, get_Fields and set_Fields read and write values keyed by the same
 * enum, and VBPrinterObject returns a late-bound object.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("A5EE8B68-D289-11D3-90B6-00C04F37AA48"), TypeLibType(0x10c0), ComImport]
    public interface IBBPrinterInfo
    {
        [IndexerName("FieldIsDirty"), DispId(0x68030000)]
        bool this[[In] EPrinterInfoFields PrinterInfoField] { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x6803000a), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Fields([In] EPrinterInfoFields PrinterInfoField);
        [SpecialName, DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Fields([In] EPrinterInfoFields PrinterInfoField, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_0229);
        /// <summary>
        /// The printer object is marshaled as IDispatch and returned as object. Its members are
        /// reachable only through late binding, such as dynamic or reflection.
        /// </summary>
        [DispId(0x6803000b)]
        object VBPrinterObject { [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
    }
}
