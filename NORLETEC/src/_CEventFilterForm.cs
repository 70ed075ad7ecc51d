/*
 * Binds a COM interface with Init, CloseDown and ShowForm. A failing HRESULT from any of them is
 * raised as COMException.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [TypeLibType(4304)]
    [Guid("0498B023-F813-4FD2-97A0-1DB68608BAB4")]
    [ComImport]
    public interface _CEventFilterForm
    {
        /// <summary>
        /// oSC and oDataObj are passed by reference in both directions, so the callee may replace
        /// either interface pointer, and the caller's variable then holds the new one.
        /// </summary>
        [DispId(0x60030003)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] EPY7EventFilterType lFilterType, [In][Out][OptionalAttribute][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDataObj);

        [DispId(0x60030004)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CloseDown();

        [DispId(0x60030005)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool ShowForm();
    }
}
