/*
 * Declares a hidden dual COM interface with two calls. One reverses a posted application
 * identified by its ID, with a flag for the original applications; the other, Refresh, takes no
 * arguments.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("49809D55-F223-484A-9019-16239BBF091C")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBChargeApplicationsHidden
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027072)]
    void ReversePostedAppAndReapply([In] int lApplicationID, [In] bool bReverseOriginalApps);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1745027073)]
    void Refresh();
}
