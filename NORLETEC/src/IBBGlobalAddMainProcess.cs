namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport]
[Guid("76C0316F-DF0D-4585-BA56-6F6C985E99D5")]
[TypeLibType((short)4288)]
public interface IBBGlobalAddMainProcess
{
	/// <summary>
	/// The object array defaults to a SAFEARRAY of VARIANTs passed by reference and marked In and
	/// Out, so the COM side may replace or resize the caller's array.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809344)]
	void AddToReport([In][MarshalAs(UnmanagedType.BStr)] string sDatasetName, [In][Out] ref object[] vColumnNamesValues);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1610809345)]
	void AddToExceptionQuery([In] int lID);
}
