/*
 * Declares a dual COM interface through which managed code drives an external processing
 * component. The COM object implements every member, and the Guid and DispId attributes keep
 * early-bound and late-bound calls on the same members. Init receives a session context and a
 * system value, SetQuery and Process supply the work, and four integer getters report counts.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[Guid("29391C23-B18C-44F5-83FC-7FA3FB8689A3")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IBBGlobalAddProcess
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809344)]
    void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In] EEltelixSystems lSystem);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void CloseDown();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    bool HasRightsToProcess();

    /// <summary>
    /// The result arrives as a VARIANT, so the caller gets whatever the component placed in it and
    /// must check its runtime type.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object ObjectTypes();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void Process([In, MarshalAs(UnmanagedType.IDispatch)] object oObjectSource, [In, MarshalAs(UnmanagedType.Interface)] IBBProcessCallback oProcessCallback, [In, MarshalAs(UnmanagedType.Interface)] IBBGlobalAddMainProcess oReportProcess, [In] bool bValidateOnly);

    /// <summary>
    /// oFilters may be omitted. C# then passes Type.Missing, which reaches the component as a
    /// missing-parameter VARIANT.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    void SetQuery([In] int lQueryID, [In] int lQueryType, [In, Optional, MarshalAs(UnmanagedType.IDispatch)] object oFilters);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809350)]
    int GetProcessCount();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809351)]
    int GetProcessedRecordsCount();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809352)]
    int GetExceptionRecordsCount();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809353)]
    int GetSuccessItemsCount();
}
