/*
 * Declares a COM callback that receives an integer code for the last user action when a form
 * unloads.
 */
namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;

  [ComImport, TypeLibType(4304), Guid("B7AD6FC1-08CD-11D4-9055-00C04F6501E7")]
  public interface IBBReportUINotifier
  {
    [DispId(1610809344)]
    void UserFormUnloaded([In] int LastUserActionTakenOnForm);
  }
}
