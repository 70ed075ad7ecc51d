namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Interface carrying a source record ID, a system mask and a reversal flag for a general ledger
/// posting.
/// </summary>
[ComImport]
[Guid("086452E9-670F-41D8-AA88-3BD7DAFF5278")]
[TypeLibType((short)4288)]
public interface IBBGLReversalPost
{
	[DispId(1745027072)]
	string SourceRecordID
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027072)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	[DispId(1745027073)]
	int SystemMask
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027073)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027073)]
		[param: In]
		set;
	}

	[DispId(1745027074)]
	bool IsReversal
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027074)]
		get;
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027074)]
		[param: In]
		set;
	}
}
