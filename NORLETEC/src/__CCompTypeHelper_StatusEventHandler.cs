/*
 * Defines a delegate matching __CCompTypeHelper.Status; its message passes by reference as a BSTR.
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CCompTypeHelper_StatusEventHandler([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sStatusMsg);
}
