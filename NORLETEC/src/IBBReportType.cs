namespace NORLETEC
{
  using System;
  using System.Runtime.InteropServices;
  using System.Runtime.CompilerServices;

  /// <summary>
  /// Member declaration order follows the vtable layout of the COM interface, so members must not
  /// be reordered even though the DispIds are not sequential.
  /// </summary>
  [ComImport, Guid("1AEB1863-D5CA-11D3-90BA-00C04F37AA48"), TypeLibType(4288)]
  public interface IBBReportType
  {
    // @Member   'ClassName' is the property returning the string
    [DispId(1745027081)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ClassName
		{
			// Each getter carries the same DispId as its property so IDispatch calls resolve to
			// it.
			[DispId(1745027081)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

    // @Member   'ClassNameWithOutServer' is the property returning the string
    [DispId(1745027080)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ClassNameWithOutServer
		{
			[DispId(1745027080)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

    // @Member   'ReportInstances' is the property returning the IBBReportInstances
    [DispId(1745027079)]
    [return: MarshalAs(UnmanagedType.Interface)]
    IBBReportInstances ReportInstances
		{
			[DispId(1745027079)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

    // @Member   'Description' is the property returning the string
    [DispId(1745027078)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string get_Description([In, Out] ref bool UseHTMLFormat);

    // @Member   'CategoryID' is the property returning the int
    [DispId(1745027077)]
    int CategoryID
		{
			[DispId(1745027077)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'ActionMask' is the property returning the int
    [DispId(1745027076)]
    int ActionMask
		{
			[DispId(1745027076)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    /// <summary>
    /// Optional flags default to false when omitted, and SessionContext is passed by reference, so
    /// the component may replace the caller's reference.
    /// </summary>
    [DispId(1610809354)]
    void Init([In, Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext, [In] Ebbrep_ReportTypes ReportTypeID, [In] bool ShowOnlyMyReports = false, [In] bool QueMode = false);

    // @Member   'ReportName' is the property returning the string
    [DispId(1745027075)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ReportName
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

    // @Member   'ReportID' is the property returning the int
    [DispId(1745027074)]
    int ReportID
		{
			[DispId(1745027074)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'SystemMask' is the property returning the int
    [DispId(1745027090)]
    int SystemMask
		{
			[DispId(1745027090)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'ProductMask' is the property returning the int
    [DispId(1745027073)]
    int ProductMask
		{
			[DispId(1745027073)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'IsCannedReport' is the property returning the Boolean
    [DispId(1745027072)]
    bool IsCannedReport
		{
			[DispId(1745027072)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'IsMailReport' is the property returning the Boolean
    [DispId(1745027088)]
    bool IsMailReport
		{
			[DispId(1745027088)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'Attributes' is the property returning the int
    [DispId(1745027089)]
    int Attributes
		{
			// TypeLibFunc 64 marks the member hidden in the type library, so browsers do not list
			// it, but it can still be called.
			[TypeLibFunc(64)]
			[DispId(1745027089)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'Priority' is the property returning the int
    [DispId(1745027091)]
    int Priority
		{
			// Hidden in the type library like Attributes, but still callable.
			[TypeLibFunc(64)]
			[DispId(1745027091)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    // @Member   'OmitFromSecurity' is the property returning the Boolean
    [DispId(1745027092)]
    bool OmitFromSecurity
		{
			[DispId(1745027092)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

    /// <summary>
    /// The DispId differs in range from the property DispIds, which places this among the methods
    /// rather than the properties.
    /// </summary>
    [DispId(1610743824)]
    bool SecurityOnly();
  }
}
