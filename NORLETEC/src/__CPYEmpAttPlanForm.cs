/*
 * Declares a dispatch-only COM interface with one method, RefreshGrid at DispId 1, which takes a
 * single int by value. PreserveSig keeps its HRESULT from being raised as an exception.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("F62BE30F-C121-4287-9396-88C4AFC0FAD4")]
 [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
 [TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface __CPYEmpAttPlanForm {
  [DispId(1)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void RefreshGrid([In()] int lCurrentEmpAttRecID);
 }
}
