/*
 * Exposes a COM collection of report types. Init takes a session context, a category and three
 * filter flags. Count, a keyed indexer and foreach enumeration give access to the IBBReportType
 * items, and SortOrder is read and written as a pair of methods.
 */
namespace NORLETEC
{
  using System;
  using System.Collections;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;
  using System.Collections.Generic;
  [ComImport, Guid("F9A38283-F913-11D3-9055-00C04F6501E7"), TypeLibType(4288)]
  public interface IBBReportTypes: IEnumerable
  {
    /// <summary>
    /// Dispatch ID -4 is the COM new-enum member. The custom marshaler turns the returned
    /// IEnumVARIANT into an IEnumerator, so foreach works.
    /// </summary>
    [DispId(-4)]
    [TypeLibFunc(64)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    IEnumerator GetEnumerator();

    // @Member   'SortOrder' is the property returning the Ebbrep_SortOrder
    [DispId(1745027073)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    Ebbrep_SortOrder get_SortOrder();

    /// <summary>
    /// The setter takes the new order by ref, so it is declared as a method sharing the getter's
    /// dispatch ID.
    /// </summary>
    [DispId(1745027073)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void set_SortOrder([In, Out] ref Ebbrep_SortOrder NewSortOrder);

    // @Member   'Count' is the property returning the int
    [DispId(1745027072)]
    int Count
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    [DispId(1610809350)]
    void Init([In, Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext, [In] Ebbrep_ReportCategories CategoryID, [In] bool QueMode = false, [In] bool ShowMembersBasedOnSecuritySettings = true, [In] bool ShowCannedReportTypesOnly = true);

    [DispId(1745027075)]
    IBBReportType this[[In, MarshalAs(UnmanagedType.Struct)] object vKey]
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

  }
}
