/*
 * Defines a delegate with the RefreshGrid signature: one int passed in by value.
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CPYEmpAttPlanForm_RefreshGridEventHandler([In()] int lCurrentEmpAttRecID);
}
