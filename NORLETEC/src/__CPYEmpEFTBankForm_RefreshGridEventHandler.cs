/*
 * Defines a delegate matching __CPYEmpEFTBankForm.RefreshGrid, with one int passed in.
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CPYEmpEFTBankForm_RefreshGridEventHandler([In()] int lCurrentEFTBankID);
}
