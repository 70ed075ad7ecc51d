/*
 * Defines a delegate matching __CEmpEventGridHandler.NewStatusMessage, kept invisible to COM.
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CEmpEventGridHandler_NewStatusMessageEventHandler([In()] [MarshalAs(UnmanagedType.BStr)] string sMsg);
}
