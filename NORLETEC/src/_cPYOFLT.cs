/*
 * Declares a hidden dual COM interface whose only callable member is Validate. Validate takes no
 * parameters, returns nothing, and is forwarded by the runtime to the unmanaged object.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[Guid("EC0B91E6-A1B8-41A5-B8D3-72CD8FA6EFDD")]
[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[ComImport]
public interface _cPYOFLT
{
	/// <summary>
	/// Missing7 through Missing15 fill nine vtable slots in order, each restricted and PreserveSig,
	/// so Validate lands at the native position the object expects. Dropping or moving any one of
	/// them would make a call to Validate invoke a different method.
	/// </summary>
	[PreserveSig]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743808)]
	[TypeLibFunc(1)]
	void Missing7();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743809)]
	[TypeLibFunc(1)]
	[PreserveSig]
	void Missing8();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743810)]
	[TypeLibFunc(1)]
	[PreserveSig]
	void Missing9();

	[PreserveSig]
	[DispId(1610743811)]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	void Missing10();

	[PreserveSig]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743812)]
	void Missing11();

	[DispId(1610743813)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[TypeLibFunc(1)]
	[PreserveSig]
	void Missing12();

	[DispId(1610743814)]
	[TypeLibFunc(1)]
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[PreserveSig]
	void Missing13();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743815)]
	[TypeLibFunc(1)]
	[PreserveSig]
	void Missing14();

	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610743816)]
	[TypeLibFunc(1)]
	[PreserveSig]
	void Missing15();

	/// <summary>
	/// Validate has no PreserveSig, unlike the members above, so a failure HRESULT from the object
	/// surfaces as an exception instead of being discarded.
	/// </summary>
	[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
	[DispId(1610809404)]
	void Validate();
}
