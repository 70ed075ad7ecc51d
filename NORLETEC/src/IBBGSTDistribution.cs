namespace NORLETEC;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport]
[System.Runtime.InteropServices.Guid("A2247FEE-7B26-4C20-ADE4-C53B32BD9AD6")]
[TypeLibType((short)4288)]
public interface IBBGSTDistribution
{
	/// <summary>
	/// Both SpecialName methods share one dispatch ID and so form a single COM property. The setter
	/// takes its bool by reference but marked In only, so the caller's variable is not updated.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027162)]
	bool get_TaxDistribution();

	[MethodImpl(MethodImplOptions.InternalCall)]
	[SpecialName]
	[DispId(1745027162)]
	void set_TaxDistribution([In] ref bool bTaxDistribution);

	[DispId(1745027163)]
	IBBTaxParent TaxParent
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027163)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}
}
