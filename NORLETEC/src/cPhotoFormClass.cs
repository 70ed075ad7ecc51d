/*
 * Wraps a COM photo form whose three extern members are forwarded to the COM object: Init with a
 * session context, ShowPhotoForm with a data object and an optional form to center on, and
 * CloseDown. It does not implement IBBUIForm.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("1CC2034C-65BE-4C95-9229-022E9AF0F818")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class cPhotoFormClass : _cPhotoForm, cPhotoForm
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030000)]
        public virtual extern void CloseDown();
        [DispId(0x60030001)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// oDataObject is passed by value, while oFormToCenterOn is an optional by-ref IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        public virtual extern void ShowPhotoForm([In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oDataObject, [Optional, In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
}
