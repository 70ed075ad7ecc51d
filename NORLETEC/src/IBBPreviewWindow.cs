/*
 * Exposes a single write-only AutoMaximize flag on a COM preview window. With no getter, the
 * current value cannot be read back through this interface.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("5B8BC3EA-EFD5-4249-83B4-0FEB92B533A2"), TypeLibType(0x10d0), ComImport]
    public interface IBBPreviewWindow
    {
        [DispId(0x68040001)]
        bool AutoMaximize { [param: In] [DispId(0x68040001), MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
