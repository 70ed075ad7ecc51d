/*
 * Creatable COM data class reached through _CEmpAtvData and CEmpAtvData. Init takes the session
 * context by ref, and none of its members is PreserveSig, so failures become exceptions.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("5876FE4B-C31F-4948-BF3E-B6C1F00D434B")]
    [ComImport]
    public class CEmpAtvDataClass : _CEmpAtvData, CEmpAtvData
    {
        // Methods
        [DispId(1610809362)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
        [DispId(1610809363)]
        public virtual extern void CloseDown();
        [DispId(1610809364)]
        public virtual extern void ClearFilters();
    }
}
