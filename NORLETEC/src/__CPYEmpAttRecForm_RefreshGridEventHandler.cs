/*
 * Defines a delegate matching __CPYEmpAttRecForm.RefreshGrid, excluded from COM by
 * ComVisible(false).
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CPYEmpAttRecForm_RefreshGridEventHandler([In()] int lCurrentEmpAttRecID);
}
