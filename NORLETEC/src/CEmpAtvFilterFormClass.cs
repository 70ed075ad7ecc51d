/*
 * Creatable COM filter form whose Init takes a session context, an EPY7EmpActivityFilterType and
 * an optional data object, with all but the filter type passed by ref.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("452D6CD8-BF16-4510-9BFB-B202944C2A82")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class CEmpAtvFilterFormClass : _CEmpAtvFilterForm, CEmpAtvFilterForm
    {
        // Methods
        [DispId(1610809348)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] EPY7EmpActivityFilterType lFilterType, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObj);
        [DispId(1610809349)]
        public virtual extern void CloseDown();
        /// <summary>
        /// Returns the COM form's bool. A failing HRESULT surfaces as an exception rather than as
        /// false.
        /// </summary>
        [DispId(1610809350)]
        public virtual extern bool ShowForm();
    }
}
