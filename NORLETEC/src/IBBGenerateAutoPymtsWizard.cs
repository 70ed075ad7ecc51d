namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport]
[Guid("D46B4F5F-84B4-4107-9F9E-56A2AB10AE5F")]
[TypeLibType((short)4288)]
public interface IBBGenerateAutoPymtsWizard
{
	/// <summary>
	/// The session context is passed by reference and marked In and Out, so the COM side may
	/// replace the caller's reference on return.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809344)]
	void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In] EEltelixSystems lSystem, [In] ESTL_GenerateAutoPaymentsParentProcesses lParentProcess);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809345)]
	void CloseDown();

	/// <summary>
	/// System and ParentProcess have getters only, so .NET code can read these values but cannot
	/// set them directly.
	/// </summary>
	[DispId(1745027074)]
	EEltelixSystems System
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027074)]
		get;
	}

	[DispId(1745027075)]
	ESTL_GenerateAutoPaymentsParentProcesses ParentProcess
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027075)]
		get;
	}

	[DispId(1745027076)]
	int ProcessRecordID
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
	bbMetaObjects ProcessRecordType
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027077)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027077)]
		[param: In]
		set;
	}

	[DispId(1745027078)]
	int AutoPaymentPlanID
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027078)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027078)]
		[param: In]
		set;
	}

	[DispId(1745027079)]
	EST_APScheduleType AutoPaymentPlanSchedType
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
	/// The get_ and set_ methods share one dispatch ID and form one string-indexed COM property;
	/// the key comes first and the value comes second.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027080)]
	[SpecialName]
	[return: MarshalAs(UnmanagedType.BStr)]
	string get_StatementTemporaryTable([In][MarshalAs(UnmanagedType.BStr)] string sEquivDBTableName);

	/// <summary>
	/// The new table name travels as a BSTR by reference marked In only, so the caller's string is
	/// not rewritten.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1745027080)]
	[SpecialName]
	void set_StatementTemporaryTable([In][MarshalAs(UnmanagedType.BStr)] string sEquivDBTableName, [In][MarshalAs(UnmanagedType.BStr)] ref string sTemporaryTable);
}
