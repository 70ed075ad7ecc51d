namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("E5A4B1A5-D001-11d3-90B5-00C04F37AA48"), TypeLibType(0x10c0), ComImport]
    public interface IBBStaticDataServer
    {
        /// <summary>
        /// Returns a VARIANT, usually an array, holding the whole table for the given number.
        /// </summary>
        [DispId(0x60030001)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object StaticGetTableDataArray([In] int StaticTableNum);
    }
}
