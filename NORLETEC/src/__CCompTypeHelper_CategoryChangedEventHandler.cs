/*
 * Defines a delegate with the same by-reference int signature as
 * __CCompTypeHelper.CategoryChanged.
 */
namespace NORLETEC {
 using System.Runtime.InteropServices;

 [ComVisible(false)]
 public delegate void __CCompTypeHelper_CategoryChangedEventHandler([In()] [Out()] ref int lNewCategory);
}
