/*
 * Declares the COM interface of an exemptions object whose one named operation is Validate.
 * Validate is preceded by void entries that fill the earlier vtable slots, and it reports failure
 * only by throwing.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[TypeLibType(4304)]
	[Guid("ECCDA1C6-7E0D-4EB3-9BB6-79BAC6C2C474")]
	[ComImport]
	public interface _CPyexemptions
	{
		/// <summary>
		/// Missing7 through Missing18 are void PreserveSig entries with consecutive DispIds. They
		/// keep Validate at its native vtable position, so none of them can be removed or
		/// reordered.
		/// </summary>
		[DispId(1610743808)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		void Missing7();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743809)]
		void Missing8();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743810)]
		[TypeLibFunc(1)]
		void Missing9();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743811)]
		void Missing10();

		[TypeLibFunc(1)]
		[DispId(1610743812)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing11();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743813)]
		[TypeLibFunc(1)]
		void Missing12();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743814)]
		void Missing13();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743815)]
		[TypeLibFunc(1)]
		void Missing14();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743816)]
		void Missing15();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743817)]
		void Missing16();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1610743818)]
		void Missing17();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743819)]
		void Missing18();

		/// <summary>
		/// Validate returns nothing and lacks PreserveSig, so a failing HRESULT from the COM object
		/// reaches the caller as an exception. That exception is the only failure signal this call
		/// gives.
		/// </summary>
		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Validate();
	}
}
