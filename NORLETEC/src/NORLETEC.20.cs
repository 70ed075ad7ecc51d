/*
 * Declares COM interop interfaces through which .NET code calls query, queue and reconciliation
 * objects described by an external type library. No member has a body: each interface is ComImport
 * with a Guid, and every member is InternalCall, so the runtime routes the call to the COM object.
 * Two interfaces take a session context by reference in Init and offer a CloseDown, and the query
 * members pass query ids, bbQueryTypes and bbSearchTypes between them. Values typed object travel
 * as VARIANTs and strings as BSTRs, so the attributes on each parameter set the wire format.
 */
namespace NORLETEC
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;
	/// <summary>
	/// Exposes one query row through get-only properties and a Field accessor. Member declaration
	/// order sets the vtable slot order the COM object expects, so inserting or reordering members
	/// here would send calls to the wrong slot.
	/// </summary>
	[Guid("E5A4B16E-D001-11d3-90B5-00C04F37AA48")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBQueryRow
	{
		[DispId(0x68030005)]
		bool EOF
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030005)]
			get;
		}
		[DispId(0x68030004)]
		bool BOF
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030004)]
			get;
		}
		[DispId(0x68030003)]
		int FieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030003)]
			get;
		}
		/// <summary>
		/// Index is marshalled as a VARIANT, so any boxed value is passed through as it is.
		/// IndexerName makes .NET expose this indexer as FieldName instead of Item, and the result
		/// is converted from a BSTR.
		/// </summary>
		[IndexerName("FieldName")]
		[DispId(0x68030002)]
		string this[[In][MarshalAs(UnmanagedType.Struct)] object Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030002)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		/// <summary>
		/// set_Field and get_Field share one dispatch id, forming the put and get halves of one
		/// parameterized COM property that C# cannot declare directly. SpecialName marks them as
		/// accessors, __MIDL_0170 carries the value being put, and keeping the setter ahead of the
		/// getter keeps their slots in order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030001)]
		void set_Field([In][MarshalAs(UnmanagedType.Struct)] object Index, [In][MarshalAs(UnmanagedType.Struct)] object __MIDL_0170);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030001)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object get_Field([In][MarshalAs(UnmanagedType.Struct)] object Index);
		[DispId(0x68030000)]
		int InstanceHandle
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030000)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030006)]
		void StopCallingMacro();
		[DispId(0x68030007)]
		int RowNum
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030007)]
			get;
		}
		[DispId(0x68030008)]
		string QueryName
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030008)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
		[DispId(0x68030009)]
		int QueryID
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030009)]
			get;
		}
		[DispId(0x6803000A)]
		bbQueryTypes QueryType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x6803000A)]
			get;
		}
	}
	/// <summary>
	/// Query service. Init receives the session context by reference, so the COM side may replace
	/// the caller's reference. The other members translate between bbSearchTypes, bbQueryTypes and
	/// bbDataObjConstants, or find and describe queries by id.
	/// </summary>
	[TypeLibType(4288)]
	[ComImport]
	[Guid("9ED810D7-B934-48B7-9BE5-EB6AB4364068")]
	public interface IBBQueryServerAPI
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030001)]
		void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext qsc);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030002)]
		void CloseDown();
		/// <summary>
		/// The three [In][Out] strings are written back to the caller. The two optional vendor
		/// strings are ref but only [In], so the marshaller does not copy changes to them back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030003)]
		void GetViewToJoinOn([In] int lQueryID, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sViewName, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sIDFieldName, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sOrderBy, [In] bbQueryTypes lValidQueryType, [In] bool bIgnoreQueryOrder, [Optional][In][MarshalAs(UnmanagedType.BStr)] ref string sThirdPartyVendorName, [Optional][In][MarshalAs(UnmanagedType.BStr)] ref string sSerialNumber);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030004)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetQuerySQLString([In] int lQueryID, [Optional][In][MarshalAs(UnmanagedType.BStr)] ref string sThirdPartyVendorName, [Optional][In][MarshalAs(UnmanagedType.BStr)] ref string sSerialNumber);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030005)]
		bbDataObjConstants MapSearchTypeToDataConst([In] bbSearchTypes SearchType);
		/// <summary>
		/// Returns a bool and reports type, format and name through the by-reference arguments.
		/// lSearchType is optional but in/out, so a caller who passes it gets the updated value
		/// back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030006)]
		bool GetQueryTypeFormatandName([In] int lQueryID, [In][Out] ref bbQueryTypes lQType, [In][Out] ref int lQFormat, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sQName, [In][Out][Optional] ref bbSearchTypes lSearchType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030007)]
		bool RecordIsInQuery([In] int lQueryID, [In] int lRecordID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030008)]
		int NumRecordsInQuery([In] int lQueryID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030009)]
		bbQueryTypes MapSearchTypeToQueryType([In] bbSearchTypes SearchType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030010)]
		bbSearchTypes MapQueryTypeToSearchType([In] bbQueryTypes lQueryType);
		/// <summary>
		/// ValidQueryTypes goes across as a SAFEARRAY by reference. A caller who omits the trailing
		/// arguments gets an empty caption, false for both flags and false for bShowAggregates.
		/// bNoRelevant is also marked [Out], so its value is written back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030011)]
		bool LookupQuery([In] ref Array ValidQueryTypes, [In][Out] ref int lSelectedQueryid, [In][Out] ref int lSelectedQueryType, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sSelectedQueryName, [In][MarshalAs(UnmanagedType.IDispatch)] object frmMain, [Optional][In][MarshalAs(UnmanagedType.BStr)][DefaultParameterValue("")] string sCaption, [Optional][In][DefaultParameterValue(false)] bool bNoAllowAddnew, [Optional][In][DefaultParameterValue(false)][Out] ref bool bNoRelevant, [In] bool bShowAggregates = false);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030012)]
		int LookupQueryIDByName([In][MarshalAs(UnmanagedType.BStr)] string sName);
		/// <summary>
		/// Read-write property. Both accessors share one dispatch id, and the getter is declared
		/// before the setter to match the get/put slot order.
		/// </summary>
		[DispId(0x60030013)]
		EEltelixSystems ActiveSystem
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60030013)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60030013)]
			[param: In]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030014)]
		void OrganizeCategories([In][MarshalAs(UnmanagedType.IDispatch)] object frm, [In][Out] ref bool bNeedsRefresh);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030015)]
		bool ChangeCategory([In] int lQueryID, [In][MarshalAs(UnmanagedType.IDispatch)] object frm);
	}
	/// <summary>
	/// Both properties declare only a setter, so .NET code can assign these switches but never read
	/// them back.
	/// </summary>
	[Guid("30345DA8-09DE-4579-A8C8-2AD1BBF0BB1B")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBQueryServerEx
	{
		[DispId(0x68030000)]
		bool NotFromQuery
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030000)]
			[param: In]
			set;
		}
		[DispId(0x68030001)]
		bool ResetASKQueryParameters
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030001)]
			[param: In]
			set;
		}
	}
	/// <summary>
	/// SearchType is ref but only [In]: it is passed by pointer without copy-back. Omitted trailing
	/// arguments default to others-may-execute and others-may-modify true, hidden false, lIncludeIn
	/// 0, bForceOverWrite false and lQueryCategory 1.
	/// </summary>
	[Guid("F06587FF-F821-458D-B717-411D040D477A")]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBQueryStaticEx
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030000)]
		bool CreateWithoutPrompt([In] ref bbSearchTypes SearchType, [In][MarshalAs(UnmanagedType.BStr)] string sFromProcessName, [In][MarshalAs(UnmanagedType.BStr)] string sQName, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string sDescription, [In] bool bOthersMayExecute = true, [In] bool bOthersMayModify = true, [In] bool bHidden = false, [In] int lIncludeIn = 0, [In] bool bForceOverWrite = false, [In] int lQueryCategory = 1);
	}
	/// <summary>
	/// ComConversionLoss records that some of the type library's information could not be expressed
	/// in this declaration. Every member here is a setter or the two-argument indexer, so queued
	/// processing is configured by assignment.
	/// </summary>
	[Guid("F4976512-F7B7-4a98-B1DF-2CDCB3622DC9")]
	[ComConversionLoss]
	[TypeLibType(4288)]
	[ComImport]
	public interface IBBQueueProcess
	{
		[DispId(0x68030000)]
		bool QueueMode
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030000)]
			[param: In]
			set;
		}
		/// <summary>
		/// A property put written as a SpecialName method because its BSTR value is passed by
		/// reference, so callers must pass a string variable with ref.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030001)]
		void set_ControlRepPrinter([In][MarshalAs(UnmanagedType.BStr)] ref string value);
		[DispId(0x68030002)]
		int ControlRepCopies
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030002)]
			[param: In]
			set;
		}
		[DispId(0x68030003)]
		int System
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030003)]
			[param: In]
			set;
		}
		/// <summary>
		/// Get and set share one dispatch id and carry VARIANT values. lCreateQueryFieldConstant
		/// defaults to 0, so this[id] reads or writes with 0 as the second argument.
		/// </summary>
		[IndexerName("ParametersQuery")]
		[DispId(0x68030004)]
		object this[[In] Ebbrep_QueryParameters ParameterID, [In] int lCreateQueryFieldConstant = 0]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030004)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x68030004)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}
	}
	/// <summary>
	/// Runs, prints, emails, exports and refreshes queries by id, with each of these reporting
	/// success as a bool. Init takes the session context by reference, as in IBBQueryServerAPI.
	/// </summary>
	[TypeLibType(4288)]
	[ComConversionLoss]
	[Guid("8834EA6C-7950-4E5E-A937-D31C31C67858")]
	[ComImport]
	public interface IBBQueueQuery
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030001)]
		bool RunQuery([In] int lQueryID);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030002)]
		bool PrintQuery([In] int lQueryID, [In][MarshalAs(UnmanagedType.BStr)] string sPrinter, [In] int lCopies);
		/// <summary>
		/// Shares its trailing parameters with ExportQuery. oSQL and oQhdr are passed as IDispatch,
		/// bNoCSVHeader defaults to false and SepChar to a comma, while QuoteChar is optional with
		/// no declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030003)]
		bool EmailQuery([In] int lQueryID, [In] int ExportFormat, [In][MarshalAs(UnmanagedType.BStr)] string sFileName, [In][MarshalAs(UnmanagedType.BStr)] string sMsg, [In][MarshalAs(UnmanagedType.BStr)] string sMailto, [In][MarshalAs(UnmanagedType.BStr)] string sMailCC, [In][MarshalAs(UnmanagedType.BStr)] string sMailSubject, [Optional][In] bool bHandleErrors, [Optional][In][MarshalAs(UnmanagedType.IDispatch)] object oSQL, [Optional][In][MarshalAs(UnmanagedType.IDispatch)] object oQhdr, [Optional][In][DefaultParameterValue(false)] bool bNoCSVHeader, [Optional][In][DefaultParameterValue(",")][MarshalAs(UnmanagedType.BStr)] string SepChar, [Optional][In][MarshalAs(UnmanagedType.BStr)] string QuoteChar);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030004)]
		bool ExportQuery([In] int lQueryID, [In] int ExportFormat, [In][MarshalAs(UnmanagedType.BStr)] string sFileName, [Optional][In] bool bHandleErrors, [Optional][In][MarshalAs(UnmanagedType.IDispatch)] object oSQL, [Optional][In][MarshalAs(UnmanagedType.IDispatch)] object oQhdr, [Optional][In][DefaultParameterValue(false)] bool bNoCSVHeader, [Optional][In][DefaultParameterValue(",")][MarshalAs(UnmanagedType.BStr)] string SepChar, [Optional][In][MarshalAs(UnmanagedType.BStr)] string QuoteChar);
		/// <summary>
		/// sErrMsg is in/out, so text the COM object places there reaches the caller. frm,
		/// cAskFields and oSQL are IDispatch pointers passed by value, so the callee cannot replace
		/// the caller's references.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030005)]
		bool RefreshSingleStaticQuery([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sErrMsg, [In] int qid, [In][Out][MarshalAs(UnmanagedType.IDispatch)] object frm, [In] bool bShowMsg, [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)] object cAskFields, [Optional][In][Out][MarshalAs(UnmanagedType.IDispatch)] object oSQL, [Optional][In] bool bFromQueue);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030006)]
		void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030007)]
		void CloseDown();
		/// <summary>
		/// A write-only put declared as a SpecialName method because its BSTR value is passed by
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x60030008)]
		void set_EmailFrom([In][MarshalAs(UnmanagedType.BStr)] ref string value);
	}
	/// <summary>
	/// Each service and machine operation reports its outcome only as a bool, with no error detail
	/// returned.
	/// </summary>
	[TypeLibType(4288)]
	[Guid("96CC74DB-D64A-4f35-9CEC-294BC970B32B")]
	[ComImport]
	public interface IBBQueueUtility
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030000)]
		bool AddServiceMachine([In][MarshalAs(UnmanagedType.BStr)] string sMachine);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030001)]
		bool RemoveServiceMachine([In][MarshalAs(UnmanagedType.BStr)] string sMachine);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030002)]
		bool InstallService();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030003)]
		bool UninstallService();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030004)]
		bool StartService();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030005)]
		bool CheckServiceisInstalled();
		/// <summary>
		/// Returns a VARIANT, so the .NET result is typed object and callers must test its runtime
		/// type before use.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x68030006)]
		[return: MarshalAs(UnmanagedType.Struct)]
		object AllServiceMachines();
	}
	/// <summary>
	/// Holds a single member, called with dispatch id 1.
	/// </summary>
	[TypeLibType(4288)]
	[Guid("1B2457EF-7B00-46E5-8175-C4533EC662B4")]
	[ComImport]
	public interface IBBReconciliationImport
	{
		/// <summary>
		/// TypeLibFunc carries this function's flags from the type library, and the result is
		/// marshalled as a plain 32-bit int.
		/// </summary>
		[TypeLibFunc(0x41)]
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int GetDistributionSecondaryAccountField();
	}
}
