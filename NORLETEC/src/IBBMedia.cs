/*
 * Declares a COM interface with one member, a read-write indexer named Fields that gets and sets
 * VARIANT values keyed by an EMediaFields value.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	[Guid("E5A4B1B1-D001-11D3-90B5-00C04F37AA48")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBMedia
	{
		[IndexerName("Fields")]
		[DispId(1745027072)]
		object this[[In] EMediaFields cmp]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027072)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}
	}
}
