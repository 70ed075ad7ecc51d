/*
 * Declares COM interop interfaces for most-recently-used lists, macro properties, invoice line
 * items, record locks, mail header formats and mail-merge reports. Each interface is marked
 * ComImport and has no managed implementation: a COM object is cast to it, and the runtime
 * forwards every member call to that object, converting arguments as the MarshalAs attributes
 * direct (BStr for strings, VARIANT for object, CURRENCY for decimal). The two collections expose
 * an enumerator adapted from IEnumVARIANT, so foreach works on them. A line item hands out further
 * interfaces for its distributions, attributes and applied payments. None of these interfaces sets
 * InterfaceType, so each is treated as dual, and early-bound calls go through vtable slots taken
 * in declaration order. Reordering members or accessors therefore sends calls to the wrong COM
 * method.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	#pragma warning disable 1591

	/// <summary>
	/// Item carries DispId 0, the standard default-value member, and DefaultMember names it for
	/// reflection and late binding. GetEnumerator is redeclared with new because a member inherited
	/// from a managed base interface gets no slot in this interface's COM vtable.
	/// </summary>
	[DefaultMember("Item")]
	[Guid("71ED5302-F3A0-11D3-90D8-00C04F37AA48")]
	[TypeLibType((short)0x10C0)]
	[ComImport]
	public interface IBBMRUCollection : IEnumerable
	{
		/// <summary>
		/// The get and set share one DispId because a COM property is a single dispatch member with
		/// separate get and put entries. Each accessor still takes its own vtable slot in the order
		/// written.
		/// </summary>
		[DispId(0x68030000)]
		int MaxItems
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030000)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[DispId(0x68030000)]
			set;
		}

		/// <summary>
		/// Parameters marked [In][Out] by ref send the caller's value and copy back whatever the
		/// callee leaves there, so the caller's oSessionContext variable may refer to a different
		/// object after the call. When sSignature is omitted, "" is passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030001)]
		void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In][Out][Optional] ref int bbDataObjConst, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string sSignature);

		/// <summary>
		/// The item goes by ref in both directions, so the caller's variable can be replaced by the
		/// callee.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030002)]
		void Add([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBMRUItem oMRUitem);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030003)]
		void Clear();

		[DispId(0x60030004)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CloseDown();

		/// <summary>
		/// DispId -4 is the standard new-enum identifier. The custom marshaler wraps the returned
		/// IEnumVARIANT as an IEnumerator. It is named by an assembly-qualified string resolved at
		/// run time, so enumeration fails if that assembly cannot load.
		/// </summary>
		[TypeLibFunc((short)0x40)]
		[DispId(-4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// The index is a plain int, unlike the VARIANT index used by IBBLineItems.Item.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBMRUItem Item([In] int lIndex);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030005)]
		void Remove([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBMRUItem oMRUitem);
	}

	[Guid("71ED5301-F3A0-11D3-90D8-00C04F37AA48")]
	[TypeLibType((short)0x10D0)]
	[ComImport]
	public interface IBBMRUItem
	{
		[DispId(0x68030002)]
		string Description
		{
			[DispId(0x68030002)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(0x68030001)]
		string Value
		{
			[DispId(0x68030001)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(0x68030000)]
		string Signature
		{
			[DispId(0x68030000)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
	}

	[Guid("EA5D72A9-EF8B-4D70-8210-EFC30DD7162B")]
	[TypeLibType((short)0x10C0)]
	[ComImport]
	public interface IBBMacroProperties
	{
		/// <summary>
		/// IndexerName makes the C# indexer compile as a property named Description. C# code reads
		/// it as props[macroName], while other languages see Description(macroName).
		/// </summary>
		[IndexerName("Description")]
		[DispId(0x60030001)]
		string this[[In][MarshalAs(UnmanagedType.BStr)] string sMacroName]
		{
			[DispId(0x60030001)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// A SpecialName method stands in for a second parameterized COM property, which C# cannot
		/// declare as another indexer. Callers invoke it as a method taking the macro name.
		/// </summary>
		[DispId(0x60030002)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		string get_ImageFilePath([In][MarshalAs(UnmanagedType.BStr)] string sMacroName);

		/// <summary>
		/// The VARIANT result arrives as object, so callers must test its runtime type before using
		/// it.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(0x60030003)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		object get_SupportedMetaObjects([In][MarshalAs(UnmanagedType.BStr)] string sMacroName);
	}

	[Guid("2CACBA04-21E0-425F-B7F9-FECBB2695714")]
	[TypeLibType((short)0x10C0)]
	[ComImport]
	public interface IBBLineItems : IEnumerable
	{
		[DispId(0x68030002)]
		IBBDataObject Parent
		{
			[DispId(0x68030002)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Unlike IBBMRUCollection.Add, this takes no argument and returns the item the COM side
		/// creates.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030003)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBLineItem Add();

		/// <summary>
		/// Count is a method here, not a property, so callers must write Count().
		/// </summary>
		[DispId(0x60030004)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int Count();

		[DispId(0x68030001)]
		bool Dirty
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030001)]
			get;
		}

		[DispId(0x60030005)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool IsMember([In] int lID);

		/// <summary>
		/// vIndex travels as a VARIANT, so the callee receives whatever runtime type the caller
		/// boxed.
		/// </summary>
		[DispId(0x60030006)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IBBLineItem Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);

		[DispId(0x60030007)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object Keys();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc((short)0x40)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		[DispId(0x60030009)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Remove([In][MarshalAs(UnmanagedType.Struct)] object vKey);

		[DispId(0x68030000)]
		IBBMetaField MetaField
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x6003000A)]
		void BeginCollectionTransaction();

		[DispId(0x6003000B)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CommitCollectionTransaction();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x6003000C)]
		void RollbackCollectionTransaction();

		/// <summary>
		/// CURRENCY is a 64-bit integer scaled by 10,000, so at most four decimal places survive
		/// the trip. For example, 12.3456 travels as 123456, and a decimal outside that range
		/// cannot be converted.
		/// </summary>
		[DispId(0x6003000D)]
		[return: MarshalAs(UnmanagedType.Currency)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		decimal TotalAmountApplied();

		/// <summary>
		/// Both arguments are typed IBBDataObject rather than IBBLineItem; callers pass data
		/// objects, for example one taken from the InternalObject indexer.
		/// </summary>
		[DispId(0x6003000E)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CopyLineItem([In][MarshalAs(UnmanagedType.Interface)] IBBDataObject oSrcLineItem, [In][MarshalAs(UnmanagedType.Interface)] IBBDataObject oDstLineItem);
	}

	[Guid("81253659-9A01-4478-8BC8-6E816C2F47CA")]
	[TypeLibType((short)0x10C0)]
	[ComImport]
	public interface IBBLineItem
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030008)]
		void AutoApply();

		[DispId(0x60030009)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void UnapplyAll();

		[DispId(0x68030007)]
		IBBUICollection AppliedCreditsAndPayments
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030007)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x68030006)]
		IBBAttributesAPI Attributes
		{
			[DispId(0x68030006)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x68030005)]
		IBBDistributions Distribution
		{
			[DispId(0x68030005)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x68030004)]
		IBBDistributions MiscellaneousEntries
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030004)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x68030003)]
		IBBPayerDistributions PaymentDistribution
		{
			[DispId(0x68030003)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(0x6003000A)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void LoadDefaultsFromBillingItem();

		[DispId(0x6003000B)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RefreshUnitPriceFromProduct();

		[DispId(0x6003000C)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RecalculateExtendedAmount();

		[DispId(0x6003000D)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void RefreshBalanceField();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x6003000E)]
		void ApplyClientDefaults();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x6003000F)]
		[return: MarshalAs(UnmanagedType.Currency)]
		decimal CalculateSalesTaxAmount();

		/// <summary>
		/// IndexerName makes this string-keyed indexer compile as a property named InternalObject.
		/// C# callers write item[sLicKey].
		/// </summary>
		[IndexerName("InternalObject")]
		[DispId(0x68030002)]
		IBBDataObject this[[In][MarshalAs(UnmanagedType.BStr)] string sLicKey]
		{
			[TypeLibFunc((short)0x40)]
			[DispId(0x68030002)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// set_Fields and get_Fields are the two halves of one parameterized COM property sharing a
		/// DispId. The setter is declared first, and because vtable slots follow declaration order,
		/// swapping the pair would misroute calls. The value travels as a VARIANT, so the COM side
		/// decides which runtime types it accepts.
		/// </summary>
		[DispId(0x68030001)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_Fields([In] EARLINEITEMSFields lFieldConstant, [In][MarshalAs(UnmanagedType.Struct)] object __MIDL_1285);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030001)]
		[return: MarshalAs(UnmanagedType.Struct)]
		[SpecialName]
		object get_Fields([In] EARLINEITEMSFields lFieldConstant);

		/// <summary>
		/// Same accessor pattern as Fields, but the value is a plain int instead of a VARIANT.
		/// </summary>
		[DispId(0x68030000)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		void set_StaticEntryField([In] EARLINEITEMSFields lFieldConstant, [In] int __MIDL_1287);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030000)]
		int get_StaticEntryField([In] EARLINEITEMSFields lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc((short)0x40)]
		[DispId(0x68030034)]
		void RefreshPaymentDistribution([In][MarshalAs(UnmanagedType.BStr)] string sLicKey);

		/// <summary>
		/// The SB accessors repeat the Fields pattern keyed by ESBLINEITEMSFields. An
		/// EARLINEITEMSFields constant will not compile here, which keeps the two field sets apart.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030035)]
		void set_FieldsSB([In] ESBLINEITEMSFields lFieldConstant, [In][MarshalAs(UnmanagedType.Struct)] object __MIDL_1289);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(0x68030035)]
		object get_FieldsSB([In] ESBLINEITEMSFields lFieldConstant);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030036)]
		[SpecialName]
		void set_StaticEntryFieldSB([In] ESBLINEITEMSFields lFieldConstant, [In] int __MIDL_1291);

		[DispId(0x68030036)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int get_StaticEntryFieldSB([In] ESBLINEITEMSFields lFieldConstant);

		/// <summary>
		/// All eight trailing flags default to false, so a caller who needs only the last flag can
		/// pass it by name, for example bPrimaryIsDebit: true. Without that, all seven earlier
		/// flags must be spelled out. Plain bool parameters on COM interfaces marshal as
		/// VARIANT_BOOL.
		/// </summary>
		[DispId(0x60020017)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CopyGLDistribution([In][MarshalAs(UnmanagedType.Interface)] ref IBBDistributions oSourceDists, [In][MarshalAs(UnmanagedType.BStr)] string sDefaultAcct, [In] bool bCopyDBKeys = false, [In] bool bSkipSecondary = false, [In] bool bCopyAmount = false, [In] bool bStoreDBKeys = false, [In] bool bMarkAsExisting = false, [In] bool bHandleRounding = false, [In] bool bCopySecondaryTranDist = false, [In] bool bPrimaryIsDebit = false);
	}
	
	[Guid("E5A4B190-D001-11D3-90B5-00C04F37AA48")]
	[TypeLibType((short)0x12D0)]
	[ComImport]
	public interface IBBLockInfo
	{
		/// <summary>
		/// Both properties are readable and writable, each with a get slot followed by a set slot.
		/// </summary>
		[DispId(0x68030001)]
		bool LockPending
		{
			[DispId(0x68030001)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030001)]
			set;
		}

		[DispId(0x68030000)]
		int LockConnectionsID
		{
			[DispId(0x68030000)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030000)]
			set;
		}
	}
	
	/// <summary>
	/// These members carry no DispId attributes, so early-bound managed calls depend only on their
	/// declaration order.
	/// </summary>
	[Guid("FC73D4E9-A1DB-42F5-BF8A-4A24369E77E3")]
	[TypeLibType((short)0x1180)]
	[ComImport]
	public interface IBBMailHeaderInfo
	{
		/// <summary>
		/// The description string is the key that HeaderFormat and HeaderCodeTableID take to read
		/// back the format and code-table numbers.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AddHeaderInfo([In][MarshalAs(UnmanagedType.BStr)] string sHeaderDesc, [In] int lFmtDesc, [In] int lCodeTblID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		int HeaderFormat([In][MarshalAs(UnmanagedType.BStr)] string sHeaderDesc);

		[MethodImpl(MethodImplOptions.InternalCall)]
		int HeaderCodeTableID([In][MarshalAs(UnmanagedType.BStr)] string sHeaderDesc);
	}

	[TypeLibType((short)0x10C0)]
	[Guid("D716D53C-862C-4F1F-A8EB-B190A27D7543")]
	[ComImport]
	public interface IBBMailMergeReport
	{
		/// <summary>
		/// The first three properties take get and set; the remaining properties are read-only.
		/// </summary>
		[DispId(0x68030000)]
		bool MergeWizardMode
		{
			[DispId(0x68030000)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(0x68030000)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(0x68030001)]
		bool ExportCompleted
		{
			[DispId(0x68030001)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(0x68030001)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			set;
		}

		[DispId(0x68030002)]
		string ExportFileName
		{
			[DispId(0x68030002)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
			[DispId(0x68030002)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// SendePDF and the four Email*Field strings have getters only, so managed code can read
		/// but never assign them through this interface.
		/// </summary>
		[DispId(0x68030003)]
		bool SendePDF
		{
			[DispId(0x68030003)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(0x68030004)]
		string EmailSubjField
		{
			[DispId(0x68030004)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(0x68030005)]
		string EmailAddrField
		{
			[DispId(0x68030005)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(0x68030006)]
		string EmailTextField
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030006)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(0x68030007)]
		string EmailFromField
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[DispId(0x68030007)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// vFields goes as a VARIANT, so its runtime type is set by what the caller boxes into it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030008)]
		void GetNeededData([In][MarshalAs(UnmanagedType.Struct)] object vFields);
	}
}
