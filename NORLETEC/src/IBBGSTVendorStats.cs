namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Each total is returned as COM CURRENCY, so values keep four decimal places.
/// </summary>
[ComImport]
[Guid("60417121-0917-49A2-B401-E45F9D22AF6D")]
[TypeLibType((short)4288)]
public interface IBBGSTVendorStats
{
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241472)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal NetPurchases();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241473)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal GSTOnPurchases();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241474)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal RebateOnPurchases();
}
