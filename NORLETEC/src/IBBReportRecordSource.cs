namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;

  /// <summary>
  /// The runtime binds calls to the COM object through this interface by its GUID, so the GUID and
  /// member order must stay as the component exposes them.
  /// </summary>
  [ComImport, TypeLibType(4288), Guid("2A1628E1-D537-11D4-91BE-00C04F37AA48")]
  public interface IBBReportRecordSource
  {
    // @Member   'ReportType' is the property returning the CrystalReportTypes
    [DispId(1745027076)]
    CrystalReportTypes ReportType
		{
			// Each accessor repeats the property's DispId, and late-bound callers reach it by that
			// number.
			[DispId(1745027076)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'SQL' is the property returning the string
    [DispId(1745027075)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_SQL([In] [Out] ref Array Arguments);

    // @Member   'DataArray' is the property returning the object
    [DispId(1745027074)]
    object DataArray
		{
			// UnmanagedType.Struct marshals the value as a VARIANT, so callers get whatever object
			// or array the component placed in it.
			[DispId(1745027074)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
		}

    // @Member   'AccessDBName' is the property returning the string
    [DispId(1745027073)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string AccessDBName
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

    // @Member   'AccessTableName' is the property returning the string
    [DispId(1745027072)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string AccessTableName
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

    // @Member   'ReportRecordSource' is the property returning the object
    [DispId(1745027077)]
    object ReportRecordSource
		{
			// Returned as IDispatch, so members of the result are reached by late binding unless
			// the caller casts it to a known interface.
			[DispId(1745027077)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

  }
}
