/*
 * Declares a COM collection of IBBMedia items that .NET code can index, enumerate with foreach and
 * change through add, remove and collection-transaction calls, all forwarded by the runtime to the
 * COM object behind it. No ComInterfaceType is given, so the interface defaults to dual and its
 * vtable slots follow declaration order; reordering members would send calls to the wrong native
 * method.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	[Guid("E5A4B1B3-D001-11D3-90B5-00C04F37AA48")]
	[TypeLibType(4288)]
	[DefaultMember("Item")]
	[ComImport]
	public interface IBBMediasAPI : IEnumerable
	{
		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBMedia Add();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		int Count();

		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool IsMember([In] int lMediaId);

		/// <summary>
		/// Dispatch id 0 is the COM default member, matching DefaultMember("Item"). vIndex travels
		/// as a VARIANT, so the COM side decides which index types it accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(0)]
		IBBMedia Item([MarshalAs(UnmanagedType.Struct)] [In] object vIndex);

		/// <summary>
		/// Dispatch id -4 is the standard COM new-enum id; the custom marshaler wraps the returned
		/// IEnumVARIANT as an IEnumerator, which is what lets foreach iterate the collection.
		/// </summary>
		[TypeLibFunc(64)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		void Remove([MarshalAs(UnmanagedType.Struct)] [In] object vMediaOrID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		void RollbackCollectionTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809358)]
		void CommitCollectionTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809359)]
		void BeginCollectionTransaction();

		[DispId(1745027075)]
		bool Dirty
		{
			[DispId(1745027075)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027075)]
			[param: In]
			set;
		}

		[DispId(1745027076)]
		IBBMetaField MetaField
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027076)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027073)]
		IBBDataObject Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027073)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1745027077)]
		bool InTransaction
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1745027077)]
			get;
		}
	}
}
