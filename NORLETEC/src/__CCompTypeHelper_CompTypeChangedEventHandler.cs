/*
 * Defines a parameterless delegate matching __CCompTypeHelper.CompTypeChanged, kept out of COM by
 * ComVisible(false).
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CCompTypeHelper_CompTypeChangedEventHandler();
}
