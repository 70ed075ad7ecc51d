namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport]
[Guid("58D8D888-1047-44CC-99A9-6F73E99F30AD")]
[TypeLibType((short)4288)]
public interface IBBGSTVendorSummary
{
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241475)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal InvoicesTotal();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241476)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal InvoicesGST();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241477)]
	[return: MarshalAs(UnmanagedType.Currency)]
	decimal InvoicesRebate();

	/// <summary>
	/// The counts come back as 32-bit ints, unlike the decimal amounts above, which use CURRENCY
	/// marshalling.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241478)]
	int InvoiceTotalCount();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241479)]
	int InvoiceGSTCount();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(1771241480)]
	int InvoiceRebateCount();
}
