/*
 * Gives access to one COM price schedule: field values keyed by EPRODUCTPRICESCHEDULEFields
 * through the Fields indexer, integer StaticEntryField values keyed by the same enum, and its unit
 * cost collection.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(0x10c0), ComImport, Guid("376D581F-CB26-467B-9FD7-6D740D869A8F")]
    public interface IBBPriceSchedule
    {
        [IndexerName("Fields"), DispId(0x6803003f)]
        object this[[In] EPRODUCTPRICESCHEDULEFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003f)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003f)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        /// <summary>
        /// StaticEntryField is an indexed property that C# cannot declare by name, so it appears as
        /// a get_/set_ pair sharing one DispId. The setter's second argument is the value to
        /// assign.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003e)]
        int get_StaticEntryField([In] EPRODUCTPRICESCHEDULEFields lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803003e), SpecialName]
        void set_StaticEntryField([In] EPRODUCTPRICESCHEDULEFields lFieldConstant, [In] int __MIDL_1338);
        [DispId(0x68030002)]
        IBBUnitCosts UnitCosts { [DispId(0x68030002)] [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
    }
}
