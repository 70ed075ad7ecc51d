/*
 * Declares a .NET proxy for a COM form class whose three extern members the runtime forwards to
 * the COM object. Init takes the session context and an optional data object by reference, plus an
 * EPY7EventFilterType value.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [ComImport, TypeLibType((short)2), Guid("F0FC6C99-AEB0-43FA-8E74-38FF780FFAE7"), ClassInterface((short)0)]
    public class CEventFilterFormClass : _CEventFilterForm, CEventFilterForm
    {
        [DispId(0x60030003)]
        public virtual extern void Init([Out, In, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In] EPY7EventFilterType lFilterType, [Optional, MarshalAs(UnmanagedType.Interface), Out, In] ref IBBDataObject oDataObj);
        [DispId(0x60030004)]
        public virtual extern void CloseDown();
        [DispId(0x60030005)]
        public virtual extern bool ShowForm();
    }
}
