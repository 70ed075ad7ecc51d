/*
 * Wraps a creatable COM object that takes a session context through Init, exposes a time batch
 * object and a time batch collection as read-write properties, opens a form chosen by an integer
 * with ShowForm, and has a CloseDown call.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// FCanCreate marks the class creatable, so new on this ComImport type asks COM for the object
    /// whose CLSID is this Guid.
    /// </summary>
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("DE32A853-5972-4501-ADAC-463EE4D631AB")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CPYLoadFormsClass : _CPYLoadForms, CPYLoadForms
    {
        /// <summary>
        /// oSC is passed by ref, so the COM object may replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        public virtual extern void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        public virtual extern void CloseDown();

        /// <summary>
        /// SpecialName marks these as property accessors; get and set share DispId 1745027074, as
        /// the TimeBatchCollection pair shares 1745027073.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBTopObject get_TimeBatch();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027074)]
        public virtual extern void set_TimeBatch([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBTopObject __MIDL_4801);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBTopCollection get_TimeBatchCollection();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027073)]
        public virtual extern void set_TimeBatchCollection([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBTopCollection __MIDL_4803);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        public virtual extern bool ShowForm([In] int lShowForm);
    }
}
