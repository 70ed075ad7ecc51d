/*
 * Declares a dual COM interface for a budget tool. Init takes a session context by reference and
 * CloseDown takes no arguments. GetSummaryRowArray and GetActionDescription return data for a
 * fiscal year description and a form caption. SummaryGridCaption, NumSummaryRows and Cancelled are
 * read-only properties.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("AE747370-A5F7-11d4-92D5-00C04F20D32A")]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBBudgetTool
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

    /// <summary>
    /// Returns an untyped System.Array converted from a COM SAFEARRAY. Its element type and bounds
    /// aren't fixed here, so callers should read the bounds with GetLowerBound and GetUpperBound
    /// rather than assume they start at zero.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    Array GetSummaryRowArray([In][MarshalAs(UnmanagedType.BStr)] ref string sFiscalYearDesc);

    /// <summary>
    /// The caption is passed in and out by reference, so the method may change the caller's string
    /// as well as return a description.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetActionDescription([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sFormCaption);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void CloseDown();

    [DispId(1610809349)]
    string SummaryGridCaption
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        get;
    }

    [DispId(1610809350)]
    int NumSummaryRows
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        get;
    }

    [DispId(1610809351)]
    bool Cancelled
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        get;
    }
}
