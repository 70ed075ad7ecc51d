/*
 * Declares a dual COM interface with five write and setup calls whose dispatch ids run from 1 to
 * 5. Strings such as the country code and the check date cross as BSTRs.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("725068A5-11C4-424A-AC77-FC15EC68C267")]
public interface IBBIATEFT
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1)]
    void WriteIATCompany([In, MarshalAs(UnmanagedType.BStr)] string sISOcountryCode, [In, MarshalAs(UnmanagedType.BStr)] string sCheckDate);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(2)]
    void WriteIATCotrol();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(3)]
    void setTranTypeandID([In] int lTranType, [In] int lCheckid, [In, Optional, MarshalAs(UnmanagedType.BStr)] string ISOCountry);

    /// <summary>
    /// lFilenumber is an optional in/out short, so the component can write a value back into the
    /// caller's variable.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(4)]
    void WriteIATHeader([In, Optional, MarshalAs(UnmanagedType.BStr)] string sCheckDate, [In, Out, Optional] ref short lFilenumber);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(5)]
    void WriteIATDetails([In] short iFilenumber, [In] int lID, [In] int lEftBankID);
}
