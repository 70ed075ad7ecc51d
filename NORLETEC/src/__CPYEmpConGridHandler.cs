/*
 * Declares a dispatch-only COM interface with the same shape as __CEmpEventGridHandler but a
 * different Guid. NewStatusMessage, at DispId 1, receives a BSTR message, and only the Guid tells
 * the two interfaces apart.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("3477EED5-C969-4C66-8748-5DBDD59F4009")]
 [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
 [TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface __CPYEmpConGridHandler {
  [DispId(1)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void NewStatusMessage([In()] [MarshalAs(UnmanagedType.BStr)] string sMsg);
 }
}
