/*
 * Declares a .NET proxy for a COM class with three extern members forwarded to the COM object.
 * Init takes the session context and the IBBDataObject by value, not by ref as the filter forms
 * do.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [ComImport, TypeLibType((short)2), Guid("F6D72F65-CFB0-4311-A8CD-5E27FE8F5804"), ClassInterface((short)0)]
    public class CFlexFilterValidateClass : _CFlexFilterValidate, CFlexFilterValidate
    {
        [DispId(0x6003000c)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [MarshalAs(UnmanagedType.Interface), In] IBBDataObject oFlex);
        [DispId(0x6003000d)]
        public virtual extern void CloseDown();
        [DispId(0x6003000e)]
        public virtual extern void ClearFilters();
    }
}
