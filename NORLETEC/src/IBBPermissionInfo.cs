/*
 * Asks a COM object whether the current record may be saved, deleted, loaded or added. Each check
 * returns a bool and can write a reason code and a message back through two optional by-reference
 * parameters. The COM object behind the interface makes the decision.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(4288), Guid("E5A4B18D-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBPermissionInfo
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030000)]
        bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        /// <summary>
        /// CanLoad alone takes an integer id, which names the record to check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        bool CanLoad([In] int lID, [In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
    }
}
