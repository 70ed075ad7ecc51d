/*
 * Declares a dual COM collection of IBBCheck items. It supports foreach through the standard
 * new-enum DispId, lookup by a VARIANT key, a count and a MetaField. Init loads it from a session
 * context and a check type, with an optional filter, custom where clause and read-only flag, and
 * CloseDown takes no arguments.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("02164BB1-2556-11D5-92DF-00C04F648983")]
[InterfaceType(ComInterfaceType.InterfaceIsDual)]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
[ComImport]
public interface IBBChecks : System.Collections.IEnumerable
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809351)]
    void CloseDown();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809352)]
    int Count();

    /// <summary>
    /// vIndex is passed as a VARIANT, so the kind of key depends on the value the caller boxes.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809353)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IBBCheck Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);

    [DispId(1745027075)]
    IBBMetaField MetaField
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        get;
    }

    /// <summary>
    /// DispId -4 is the COM DISPID_NEWENUM. The custom marshaler wraps the returned IEnumVARIANT as
    /// an IEnumerator so foreach works over the collection.
    /// </summary>
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [TypeLibFunc(64)]
    [DispId(-4)]
    System.Collections.IEnumerator GetEnumerator();

    /// <summary>
    /// eFilter defaults to tvf_Check_All and bReadOnly to false. sCustomWhereClause is optional but
    /// has no stated default.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809358)]
    void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In] EST_CheckTypes lCheckType, [In][Optional][DefaultParameterValue(TopViewFilter_Check.tvf_Check_All)] TopViewFilter_Check eFilter, [In][Optional][MarshalAs(UnmanagedType.BStr)] string sCustomWhereClause, [In][Optional][DefaultParameterValue(false)] bool bReadOnly);
}
