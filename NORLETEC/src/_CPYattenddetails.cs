/*
 * Declares the COM collection interface over attendance-detail records. It creates, counts, looks
 * up, enumerates and removes members, brackets changes in collection transactions and repeats the
 * permission checks of a single record. Item sits at DispId 0 and is named as the default member,
 * so late-bound indexer access reaches it. GetEnumerator at DispId -4 lets foreach walk the items.
 * Void entries before Add keep the named members at their native vtable positions.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.CustomMarshalers;

namespace NORLETEC
{
	[Guid("49815172-412E-45F8-84C8-02D70D24D661")]
	[TypeLibType(4304)]
	[DefaultMember("Item")]
	[ComImport]
	public interface _CPYattenddetails : IEnumerable
	{
		/// <summary>
		/// Missing7 to Missing21 are void PreserveSig entries with consecutive DispIds. Declaration
		/// order fixes vtable position, so they must stay in place and in sequence.
		/// </summary>
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743808)]
		void Missing7();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743809)]
		[TypeLibFunc(1)]
		void Missing8();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743810)]
		void Missing9();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743811)]
		[TypeLibFunc(1)]
		void Missing10();

		[DispId(1610743812)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing11();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743813)]
		[TypeLibFunc(1)]
		void Missing12();

		[DispId(1610743814)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing13();

		[DispId(1610743815)]
		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing14();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743816)]
		[TypeLibFunc(1)]
		void Missing15();

		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743817)]
		[TypeLibFunc(1)]
		void Missing16();

		[DispId(1610743818)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[TypeLibFunc(1)]
		void Missing17();

		[TypeLibFunc(1)]
		[DispId(1610743819)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing18();

		[TypeLibFunc(1)]
		[DispId(1610743820)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing19();

		[TypeLibFunc(1)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[DispId(1610743821)]
		void Missing20();

		[TypeLibFunc(1)]
		[DispId(1610743822)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		void Missing21();

		/// <summary>
		/// Add returns a CPYattenddetail marshaled as a COM interface pointer.
		/// </summary>
		[DispId(1610809356)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPYattenddetail Add();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		int Count();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809360)]
		bool IsMember([In] int lID);

		/// <summary>
		/// vIndex travels as a VARIANT, so it can carry a number or a string. The COM object
		/// decides how to read it.
		/// </summary>
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		CPYattenddetail Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);

		/// <summary>
		/// Keys hands back a VARIANT whose content is chosen by the COM object. Callers receive a
		/// plain object and must check its runtime type before use.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809362)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object Keys();

		/// <summary>
		/// The custom marshaler turns the object's IEnumVARIANT into an IEnumerator, which lets
		/// this interface satisfy IEnumerable.
		/// </summary>
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(64)]
		IEnumerator GetEnumerator();

		/// <summary>
		/// Remove also takes a VARIANT, so one call can carry either a member object or a key.
		/// </summary>
		[DispId(1610809367)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Remove([In][MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);

		[DispId(1610809368)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RemoveAll();

		/// <summary>
		/// Begin, commit and rollback are separate calls. Pairing each begin with one commit or
		/// rollback is up to the caller and is enforced, if at all, by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809371)]
		void BeginCollectionTransaction();

		[DispId(1610809372)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CommitCollectionTransaction();

		[DispId(1610809373)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RollbackCollectionTransaction();

		[DispId(1610809384)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CanAdd([In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);

		[DispId(1610809385)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CanLoad([In] int lParentID, [In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [In][MarshalAs(UnmanagedType.BStr)][Out][Optional]ref string sDeniedMsg);

		[DispId(1610809386)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CanBeDeleted([In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)][Out][In][Optional]ref string sDeniedMsg);

		[DispId(1610809387)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CanBeSaved([In][Out][Optional]ref bbCantSaveReasons lDeniedReason, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)]ref string sDeniedMsg);
	}
}
