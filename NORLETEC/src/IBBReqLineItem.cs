/*
 * Declares a COM interface whose only members are two parameterless calls without results,
 * Unreject and Cancel.
 */
namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;
  [ComImport, TypeLibType(4288), Guid("C2BD8076-C8BD-4950-AACF-18DC071AE2C6")]
  public interface IBBReqLineItem
  {
    [DispId(1745027073)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void Unreject();

    [DispId(1745027074)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void Cancel();
  }
}
