/*
 * Declares the COM interface of one attendance-detail record. It offers an indexed field accessor
 * and checks that report why an add, delete, save or load is refused. Members without PreserveSig
 * turn a failing HRESULT into an exception. The leading void entries fill earlier vtable slots so
 * that the named members reach their native positions.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[TypeLibType(4304)]
	[ComImport]
	[Guid("D6318CFD-2E67-4F26-BE61-C5426098E098")]
	public interface _CPYattenddetail
	{
		/// <summary>
		/// Missing7 through Missing27 are void PreserveSig entries with DispIds rising by one. They
		/// take, in order, the vtable slots before StaticEntryField, so removing or reordering any
		/// of them shifts every later member onto the wrong native slot.
		/// </summary>
		[TypeLibFunc(1)]
		[DispId(1610743808)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing7();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743809)]
		void Missing8();

		[DispId(1610743810)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing9();

		[DispId(1610743811)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing10();

		[DispId(1610743812)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing11();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743813)]
		[TypeLibFunc(1)]
		void Missing12();

		[TypeLibFunc(1)]
		[DispId(1610743814)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing13();

		[DispId(1610743815)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing14();

		[DispId(1610743816)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[TypeLibFunc(1)]
		void Missing15();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743817)]
		void Missing16();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743818)]
		void Missing17();

		[DispId(1610743819)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing18();

		[TypeLibFunc(1)]
		[DispId(1610743820)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing19();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743821)]
		void Missing20();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		[DispId(1610743822)]
		void Missing21();

		[DispId(1610743823)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing22();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743824)]
		[TypeLibFunc(1)]
		void Missing23();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743825)]
		void Missing24();

		[DispId(1610743826)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing25();

		[DispId(1610743827)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing26();

		[DispId(1610743828)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void Missing27();

		/// <summary>
		/// This getter and the setter below form one indexed property. Both share a DispId, take
		/// the field constant as their index and carry an int value, so the pair has to stay
		/// together and in this order.
		/// </summary>
		[DispId(1745027131)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int get_StaticEntryField([In] EPYTIMEBATCHATTDETAILSFields lFieldConstant);

		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1745027131)]
		void set_StaticEntryField([In] EPYTIMEBATCHATTDETAILSFields lFieldConstant, [In] int __MIDL_4753);

		/// <summary>
		/// The bool result is the check's answer. The optional ref pair is in/out, so the COM
		/// object can write back a reason code and a BSTR message, and callers may leave both out.
		/// </summary>
		[DispId(1610809405)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CanAdd([In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [In][MarshalAs(UnmanagedType.BStr)][Out][Optional]ref string sDeniedMsg);

		[DispId(1610809406)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CanBeDeleted([In][Out][Optional] ref bbCantSaveReasons lDeniedReason, [In][MarshalAs(UnmanagedType.BStr)][Out][Optional]ref string sDeniedMsg);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809407)]
		bool CanBeSaved([In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [In][MarshalAs(UnmanagedType.BStr)][Out][Optional]ref string sDeniedMsg);

		/// <summary>
		/// CanLoad takes the record id first. The reason code and message follow in the same in/out
		/// optional form as the other checks.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809408)]
		bool CanLoad([In] int lID, [In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [In][MarshalAs(UnmanagedType.BStr)][Out][Optional]  ref string sDeniedMsg);
	}
}
