/*
 * Declares a dual COM interface with an EmployeeObj data-object property, an Init that takes a
 * session context, CloseDown and ShowForm. No restricted members come before them, so
 * get_EmployeeObj takes vtable slot 7 and ShowForm takes slot 11.
 */
namespace NORLETEC {
 using System.Runtime.CompilerServices;
 using System.Runtime.InteropServices;

 [ComImport()]
 [Guid("A4C9E59D-7644-4B78-8A37-DEB34D3BD454")]
 [TypeLibType(((TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual) | TypeLibTypeFlags.FNonExtensible) | TypeLibTypeFlags.FHidden)]
 public interface _cEmpI9infoForm {
  /// <summary>
  /// The getter and setter share DispId 1745027074. The setter takes the object by reference,
  /// marked In and Out.
  /// </summary>
  [DispId(1745027074)]
  [MethodImpl(MethodImplOptions.InternalCall)]
  [SpecialName()]
  [return: MarshalAs(UnmanagedType.Interface)]
  NORLETEC.IBBDataObject get_EmployeeObj();

  [DispId(1745027074)]
  [MethodImpl(MethodImplOptions.InternalCall)]
  [SpecialName()]
  void set_EmployeeObj([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref NORLETEC.IBBDataObject __MIDL_4531);

  [DispId(1610809348)]
  [MethodImpl(MethodImplOptions.InternalCall)]
  void Init([In()] [MarshalAs(UnmanagedType.Interface)] NORLETEC.IBBSessionContext oSC);

  [DispId(1610809349)]
  [MethodImpl(MethodImplOptions.InternalCall)]
  void CloseDown();

  /// <summary>
  /// ShowForm's DispId is 1610809351, skipping 1610809350. bModal defaults to false, and both
  /// by-reference arguments are optional.
  /// </summary>
  [DispId(1610809351)]
  [MethodImpl(MethodImplOptions.InternalCall)]
  void ShowForm([In()] [Optional()] [DefaultParameterValue(false)] bool bModal, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Interface)] ref NORLETEC.IBBMoveServer oMoveServer);
 }
}
