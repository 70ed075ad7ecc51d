/*
 * Declares a COM interface with only two set-only members, SectionType as an int and
 * ValueSetPrefix as a BSTR, so nothing written through it can be read back.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E9423E9F-98E9-4C02-8849-BBF6F208AD0C")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBReportColumnTabHelper
    {
        /// <summary>
        /// This property has no getter, so callers must track the value they wrote if they need it
        /// again.
        /// </summary>
        [DispId(1745027072)]
        int SectionType
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027073)]
        string ValueSetPrefix
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }
    }
}
