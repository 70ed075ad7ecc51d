/*
 * Declares a dispatch-only COM interface whose single method, NewStatusMessage at DispId 1,
 * receives one message string marshalled as a BSTR. Because the interface is IDispatch-only, calls
 * reach it by DispId rather than by vtable slot.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("487053E7-68AA-406A-B57E-B968BFBBD969")]
 [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
 [TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface __CEmpEventGridHandler {
  [DispId(1)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void NewStatusMessage([In()] [MarshalAs(UnmanagedType.BStr)] string sMsg);
 }
}
