/*
 * Binds a COM interface with Init, CloseDown and ShowForm. Here Init takes the filter type as a
 * plain int, and ShowForm takes an int EmpID.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [TypeLibType(4304)]
    [Guid("A96236CD-36D6-48FE-B430-3BD923C55F34")]
    [ComImport]
    public interface _CFlexFilterForm
    {
        [DispId(0x60030003)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] int lFilterType, [In][Out][OptionalAttribute][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObj);

        [DispId(0x60030004)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CloseDown();

        /// <summary>
        /// The bool result is the method's retval, marshaled as VARIANT_BOOL. It is returned only
        /// after the HRESULT has been checked.
        /// </summary>
        [DispId(0x60030005)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ShowForm([In] int EmpID);
    }
}
