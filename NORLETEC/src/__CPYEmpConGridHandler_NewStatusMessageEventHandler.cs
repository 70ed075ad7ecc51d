/*
 * Defines a delegate matching __CPYEmpConGridHandler.NewStatusMessage, taking one BSTR-marshalled
 * string in.
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CPYEmpConGridHandler_NewStatusMessageEventHandler([In()] [MarshalAs(UnmanagedType.BStr)] string sMsg);
}
