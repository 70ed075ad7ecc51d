/*
 * Adds an entry to a COM collection under a string key, passed as a BSTR, and returns the new
 * entry as an IBBDataObject.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(0x12d0), Guid("04B38160-CBE3-444D-A19C-6486F9E5C278")]
    public interface IBBPersistCollection
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        IBBDataObject Add([In, MarshalAs(UnmanagedType.BStr)] string sKey);
    }
}
