namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;
  /// <summary>
  /// TypeLibType 4288 marks a dual, dispatchable interface whose members can also be called through
  /// IDispatch by DispId.
  /// </summary>
  [ComImport, Guid("C00649FA-5BEC-4ED4-8D7D-5C1976FDC9FD"), TypeLibType(4288)]
  public interface IBBReportSortExtended
  {
    // @Member   'AllowGrouping' is the property returning the Boolean
    [IndexerName("AllowGrouping")]
    [DispId(1745027073)]
    bool this[[In, MarshalAs(UnmanagedType.BStr)] string ValueSet]
		{
			// Exposed as an indexer named AllowGrouping, keyed by the ValueSet string.
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'SortOptionsStaticTable' is the property returning the Ebbrep_ReportStaticTables
    [DispId(1745027074)]
    Ebbrep_ReportStaticTables get_SortOptionsStaticTable([In, MarshalAs(UnmanagedType.BStr)] string ValueSet);

    // @Member   'ColumnName' is the property returning the string
    [DispId(1745027075)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_ColumnName([In, MarshalAs(UnmanagedType.BStr)] string ValueSet, [In] int ColumnNumber, [In, Out, Optional] ref int ColumnWidthOffset);

    // @Member   'SuppressBlanksNRows' is the property returning the int
    [DispId(1745027076)]
    int get_SuppressBlanksNRows([In, MarshalAs(UnmanagedType.BStr)] string ValueSet);
  }
}
