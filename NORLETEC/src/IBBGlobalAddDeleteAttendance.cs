namespace NORLETEC;

using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport]
[Guid("0898BA17-F558-4A56-A418-078A1D9AAAF1")]
[TypeLibType((short)4288)]
public interface IBBGlobalAddDeleteAttendance
{
	/// <summary>
	/// Both the preview argument and the result are marshalled with the default COM boolean
	/// mapping.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027074)]
	bool AddGlobalDayAttendance([In] bool bPreview);

	[DispId(1745027075)]
	int AttendanceCodeID
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		[param: In]
		set;
	}

	[DispId(1745027076)]
	int CallType
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027076)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027076)]
		[param: In]
		set;
	}

	[DispId(1745027077)]
	string Comments
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027077)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027077)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	/// <summary>
	/// ReportTempDB is split into SpecialName set_ and get_ methods sharing one dispatch ID. The
	/// setter takes its VARIANT by reference, so callers must pass a variable rather than a
	/// literal.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027078)]
	[SpecialName]
	void set_ReportTempDB([In][MarshalAs(UnmanagedType.Struct)] ref object oDB);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027078)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.Struct)]
	object get_ReportTempDB();

	[DispId(1745027079)]
	int SchoolID
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027079)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027079)]
		[param: In]
		set;
	}

	/// <summary>
	/// DateTime values cross the interop boundary as COM DATE values, a floating-point day count,
	/// so FromDate and ToDate carry no time-zone information.
	/// </summary>
	[DispId(1745027080)]
	DateTime FromDate
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027080)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027080)]
		[param: In]
		set;
	}

	[DispId(1745027081)]
	DateTime ToDate
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027081)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027081)]
		[param: In]
		set;
	}
}
