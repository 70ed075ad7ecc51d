/*
 * Creatable COM data class reached through _CEmpAttData and CEmpAttData. Init takes the session
 * context by ref, and a failing HRESULT from any member surfaces as an exception.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4CE9D1BA-A9BE-498D-9302-8B678317D765")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class CEmpAttDataClass : _CEmpAttData, CEmpAttData
    {
        // Methods
        [DispId(1610809354)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        [DispId(1610809355)]
        public virtual extern void CloseDown();
        [DispId(1610809356)]
        public virtual extern void ClearFilters();
    }
}
