/*
 * Declares a dispatch-only COM interface with the same shape as __CPYEmpAttPlanForm but its own
 * Guid. RefreshGrid, at DispId 1, takes one int by value and returns nothing.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("ED73E2AD-503A-49BC-B89F-1A759815D098")]
 [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
 [TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface __CPYEmpAttRecForm {
  [DispId(1)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void RefreshGrid([In()] int lCurrentEmpAttRecID);
 }
}
