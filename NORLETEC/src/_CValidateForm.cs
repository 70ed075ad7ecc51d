/*
 * Declares the dual COM interface of an object that is displayed through ShowForm. It receives a
 * session context through Init, holds a data object and a delete-only flag as properties, and has
 * a separate CloseDown call. Three restricted members with no parameters come first and take
 * vtable slots 7 to 9, so the property accessors begin at slot 10. Moving any declaration shifts
 * every later slot.
 */
namespace NORLETEC {
 /// <summary>
 /// It carries the same flags as the other dual interfaces in this namespace: hidden, dual,
 /// IDispatch-based and non-extensible. No InterfaceType is given, so the default dual layout
 /// applies.
 /// </summary>
 [System.Runtime.InteropServices.ComImport()]
 [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
 [System.Runtime.InteropServices.Guid("25B19EE8-627F-4F99-8675-9D0365A5E46D")]
 public interface _CValidateForm {
  /// <summary>
  /// These three members are restricted and PreserveSig. Unlike the members declared below them, a
  /// failing HRESULT here is not raised as an exception.
  /// </summary>
  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.InteropServices.DispId(1610743808)]
  [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
  void Missing7();

  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.InteropServices.DispId(1610743809)]
  [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
  void Missing8();

  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.InteropServices.DispId(1610743810)]
  [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
  void Missing9();

  /// <summary>
  /// This getter, at slot 10, shares DispId 1745027074 with set_EmployeePayTypeObject. Over
  /// IDispatch, the get and the put are told apart by the invoke kind, not by the ID. The result is
  /// marshalled as a COM interface pointer.
  /// </summary>
  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.CompilerServices.SpecialName()]
  [System.Runtime.InteropServices.DispId(1745027074)]
  [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
  IBBDataObject get_EmployeePayTypeObject();

  /// <summary>
  /// The new value is passed by reference with both In and Out, so the COM object may replace the
  /// caller's reference before the call returns.
  /// </summary>
  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.CompilerServices.SpecialName()]
  [System.Runtime.InteropServices.DispId(1745027074)]
  void set_EmployeePayTypeObject([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject __MIDL_4585);

  /// <summary>
  /// DeleteOnly uses DispId 1745027073, one below EmployeePayTypeObject, yet its accessors occupy
  /// slots 12 and 13, after that property's slots. Dispatch ID and slot order are independent of
  /// each other.
  /// </summary>
  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.CompilerServices.SpecialName()]
  [System.Runtime.InteropServices.DispId(1745027073)]
  bool get_DeleteOnly();

  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.CompilerServices.SpecialName()]
  [System.Runtime.InteropServices.DispId(1745027073)]
  void set_DeleteOnly([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool __MIDL_4587);

  /// <summary>
  /// Without PreserveSig, a failing HRESULT from CloseDown, Init or ShowForm surfaces as an
  /// exception in managed code.
  /// </summary>
  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.InteropServices.DispId(1610809348)]
  void CloseDown();

  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.InteropServices.DispId(1610809349)]
  void Init([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] NORLETEC.IBBSessionContext oSC);

  /// <summary>
  /// bModal defaults to false. oFormToCenterOn is marshalled as IDispatch and oMoveServer as an
  /// interface pointer. Both are optional and passed by reference, so the callee may change them.
  /// </summary>
  [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
  [System.Runtime.InteropServices.DispId(1610809350)]
  void ShowForm([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(false)] bool bModal, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] bool bDoNotCloseDataObject, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref NORLETEC.IBBMoveServer oMoveServer);
 }
}
