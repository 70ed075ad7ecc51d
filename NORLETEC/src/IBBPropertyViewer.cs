/*
 * Declares the COM interface that shows a property form for a data object. Init takes a session
 * context, ShowPropertyForm takes the data object and an optional form to center on, and CloseDown
 * takes nothing.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Runtime.CompilerServices;

    [Guid("E5A4B1B0-D001-11D3-90B5-00C04F37AA48"), TypeLibType(0x10C0), ComImport]
    public interface IBBPropertyViewer
    {
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        /// <summary>
        /// oFormToCenterOn is an optional in/out IDispatch reference. C# callers of COM interfaces
        /// may omit it, in which case Type.Missing is passed.
        /// </summary>
        [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowPropertyForm([In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oDataObject, [In, Out, MarshalAs(UnmanagedType.IDispatch), Optional] ref object oFormToCenterOn);
    }
}
