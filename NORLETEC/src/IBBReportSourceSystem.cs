/*
 * Binds a COM object that exposes one read-write integer, SystemMask, to managed code through
 * dispatch calls.
 */
namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;
  [ComImport, TypeLibType(4288), Guid("DACDD6DF-3091-4F34-AFD2-79D8C8C95757")]
  public interface IBBReportSourceSystem
  {
    // @Member   'SystemMask' is the property returning the int
    [DispId(1745027072)]
    int SystemMask
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			// The getter and setter share one dispatch ID, as COM property pairs do.
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
			set;
		}
  }
}
