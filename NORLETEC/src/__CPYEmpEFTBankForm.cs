/*
 * Declares a dispatch-only COM interface whose single method, RefreshGrid at DispId 1, receives
 * lCurrentEFTBankID by value and returns nothing. Its HRESULT is not raised as an exception.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("E6462867-9C9D-45FF-B400-0B34AC88E892")]
 [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
 [TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface __CPYEmpEFTBankForm {
  [DispId(1)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void RefreshGrid([In()] int lCurrentEFTBankID);
 }
}
