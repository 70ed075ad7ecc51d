/*
 * Declares a .NET proxy for a COM filter form whose extern members are forwarded to the COM
 * object. Unlike the event filter form, Init takes the filter type as a plain int, and ShowForm
 * takes an EmpID and returns a bool.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [ComImport, ClassInterface((short)0), TypeLibType((short)2), Guid("CFDADC23-EF70-428C-8B76-2FC116670664")]
    public class CFlexFilterFormClass : _CFlexFilterForm, CFlexFilterForm
    {
        [DispId(0x60030003)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface), Out] ref IBBSessionContext oSC, [In] int lFilterType, [Optional, MarshalAs(UnmanagedType.Interface), In, Out] ref IBBDataObject oDataObj);
        [DispId(0x60030004)]
        public virtual extern void CloseDown();
        [DispId(0x60030005)]
        public virtual extern bool ShowForm([In] int EmpID);
    }
}
