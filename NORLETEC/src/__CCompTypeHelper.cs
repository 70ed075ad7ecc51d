/*
 * Declares a dispatch-only COM interface with three methods: Status, CompTypeChanged and
 * CategoryChanged, at DispIds 1 to 3. Calls reach them through IDispatch, so the DispIds, not the
 * order of declaration, decide which method runs.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("F07E9F94-7AC0-4C1C-A9A8-519C718CA30F")]
 [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
 [TypeLibType((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface __CCompTypeHelper {
  [DispId(1)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Status([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sStatusMsg);

  [DispId(2)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void CompTypeChanged();

  /// <summary>
  /// lNewCategory is marked In and Out, so a value the implementer writes back reaches the caller.
  /// </summary>
  [DispId(3)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void CategoryChanged([In()] [Out()] ref int lNewCategory);
 }
}
