/*
 * COM grid handler that also raises events. ComSourceInterfaces names __CEmpEventGridHandler as
 * its outgoing interface, and implementing __CEmpEventGridHandler_Event lets managed code
 * subscribe with delegates.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [ComSourceInterfaces("NORLETEC.__CEmpEventGridHandler\0\0")]
    [Guid("E29A0B97-44C4-411B-8AD2-2EAE5D022DA7")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class CEmpEventGridHandlerClass : _CEmpEventGridHandler, CEmpEventGridHandler, __CEmpEventGridHandler_Event
    {
        // Methods
        [PreserveSig, DispId(1610743808), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();
        [PreserveSig, DispId(1610743809), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();
        [PreserveSig, DispId(1610743810), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();
        /// <summary>
        /// Returns the int the COM object gives for row lRow. Without PreserveSig, a failing
        /// HRESULT surfaces as an exception.
        /// </summary>
        [DispId(1610809371)]
        public virtual extern int GetEventsID([In] int lRow);
    }
}
