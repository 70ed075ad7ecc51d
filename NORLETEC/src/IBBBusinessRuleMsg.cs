/*
 * Declares a dual COM interface that is set up with Init, taking a session context, and closed
 * with CloseDown. GetBusinessRuleMessages returns business-rule messages for a record ID and an
 * operation type as an IBBStandardCollection.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("E5A4B1CB-D001-11d3-90B5-00C04F37AA48")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBBusinessRuleMsg
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809344)]
    void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IBBStandardCollection GetBusinessRuleMessages([In] int lRecordID, [In] bbBR_OperationType lOperation);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void CloseDown();
}
