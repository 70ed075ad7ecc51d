/*
 * Creatable COM filter form whose Init takes a session context, an EPY7EmpAttendanceFilterType and
 * an optional data object, with all but the filter type passed by ref.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("6ABB5D29-0A3B-4EF9-96A2-8EFB90A871BD")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComImport]
    public class CEmpAttFilterFormClass : _CEmpAttFilterForm, CEmpAttFilterForm
    {
        // Methods
        [DispId(1610809347)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] EPY7EmpAttendanceFilterType lFilterType, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObj);
        [DispId(1610809348)]
        public virtual extern void CloseDown();
        /// <summary>
        /// Returns a bool from the COM form. Without PreserveSig, a failing HRESULT raises an
        /// exception instead of returning false.
        /// </summary>
        [DispId(1610809349)]
        public virtual extern bool ShowForm();
    }
}
