/*
 * Declares a dual COM interface with its own Guid. It has twelve restricted void members that take
 * no parameters, carry DispIds 1610743808 through 1610743819 and fill vtable slots 7 to 18 in
 * declaration order. Both vtable and dispatch binding depend on that layout, so no member may be
 * reordered, removed or inserted.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 /// <summary>
 /// The flags are dispatchable, dual, hidden and non-extensible. No InterfaceType attribute is
 /// given, so the default dual layout, starting after the seven IUnknown and IDispatch slots,
 /// applies.
 /// </summary>
 [ComImport()]
 [Guid("ECE50D1E-D57E-4743-97D9-FB0322ECB5E6")]
 [TypeLibType(((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual) | TypeLibTypeFlags.FHidden) | TypeLibTypeFlags.FNonExtensible)]
 public interface _cAICTax_Dist {
  /// <summary>
  /// Each member is PreserveSig with a void return, so no HRESULT from it is checked or raised as
  /// an exception. Being restricted, each is also not meant to be called from macro languages.
  /// </summary>
  [DispId(1610743808)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing7();

  [DispId(1610743809)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing8();

  [DispId(1610743810)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing9();

  [DispId(1610743811)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing10();

  [DispId(1610743812)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing11();

  [DispId(1610743813)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing12();

  [DispId(1610743814)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing13();

  [DispId(1610743815)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing14();

  [DispId(1610743816)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing15();

  [DispId(1610743817)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing16();

  [DispId(1610743818)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing17();

  /// <summary>
  /// This final member has DispId 1610743819 and sits at vtable slot 18.
  /// </summary>
  [DispId(1610743819)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing18();
 }
}
