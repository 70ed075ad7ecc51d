/*
 * Declares a dual COM interface with its own Guid and twelve restricted void members that take no
 * parameters. Their DispIds run from 1610743808 to 1610743819, and they fill vtable slots 7 to 18
 * in declaration order. Since calls may bind by slot or by ID, every declaration must keep its
 * position and DispId.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 /// <summary>
 /// The interface is hidden, dual, IDispatch-based and non-extensible. With no InterfaceType given,
 /// the default dual layout applies.
 /// </summary>
 [ComImport()]
 [Guid("11DB92DD-BA4B-45CA-AB8A-5FEA85EF1B4A")]
 [TypeLibType(((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual) | TypeLibTypeFlags.FHidden) | TypeLibTypeFlags.FNonExtensible)]
 public interface _cFLIEY_DIST {
  /// <summary>
  /// This member sits at slot 7, the first after IUnknown and IDispatch. PreserveSig means its
  /// HRESULT is not raised as an exception.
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
  /// This last member has DispId 1610743819 at slot 18.
  /// </summary>
  [DispId(1610743819)]
  [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
  [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
  void Missing18();
 }
}
