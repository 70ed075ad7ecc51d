/*
 * Declares a dual COM interface for year-to-date tax figures. Calls go to the COM object through
 * the runtime wrapper, and each member is bound by its declaration order and DispId, so neither
 * may change.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("1BA6A7EA-FC53-4952-992F-6724DA5B8596")]
	[TypeLibType(4304)]
	[ComImport]
	public interface _CPYYTDTax
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		void Init([In][Out][MarshalAs(UnmanagedType.Interface)]ref IBBSessionContext oSessionContext);

		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();

		/// <summary>
		/// Amounts come back as COM CURRENCY, so each decimal carries at most four fractional
		/// digits.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal Payments([In] EPYYTDTaxTypes eTaxType);

		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal AdjustedGross([In] EPYYTDTaxTypes eTaxType);

		[DispId(1610809354)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetYearStartAndEndDate([In] int lYear);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Currency)]
		[DispId(1610809355)]
		decimal PaymentsPerLaborState([In] EPYYTDTaxTypes eTaxType);
	}
}
