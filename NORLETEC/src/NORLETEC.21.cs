/*
 * Declares COM interfaces that let managed code call scheduling, search-screen and search-criteria
 * objects implemented outside .NET. The runtime dispatches each call through the declared DispIds
 * and marshaling attributes. IBBSearchCriteriaData.Init receives an IBBSearchScreen, and both Init
 * methods take the same session context type, so the search objects share that context. Because
 * these are ComImport interfaces, the order of members in each one fixes its vtable layout, and
 * reordering members would send calls to the wrong slots.
 */
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// DefaultMember("Item") makes Item the member that late-bound callers reach when they index
    /// the collection directly. The interface re-declares GetEnumerator, so foreach works on it
    /// through IEnumerable.
    /// </summary>
    [ComImport, TypeLibType((short)4288), Guid("202D4029-F76F-4EB4-9252-3380856C15F2"), DefaultMember("Item")]
    public interface IBBScheduleDetails : IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard COM enumeration slot. The custom marshaler wraps the returned
        /// IEnumVARIANT as a managed IEnumerator.
        /// </summary>
        [TypeLibFunc((short)64), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// Count is a method in this interface, not a property, so callers must write Count() with
        /// parentheses.
        /// </summary>
        [DispId(0x6003000b)]
        int Count();
        [DispId(0x68030008)]
        bool Dirty { [DispId(0x68030008)] get; }
        [DispId(0x6003000e)]
        bool IsMember([In] int lID);
        /// <summary>
        /// vIndex is passed as a VARIANT, so the same call can accept any value the COM side uses
        /// as an index or key. DispId 0 matches the DefaultMember declared on the interface.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject Item([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
        [DispId(0x6003000f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        [DispId(0x68030007)]
        IBBMetaField MetaField { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x68030007)] get; }
        /// <summary>
        /// The COM CURRENCY result arrives as a decimal, which keeps the fixed-point value exact
        /// instead of converting it to floating point.
        /// </summary>
        [DispId(0x6003001b)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal TotalDistributed();
        /// <summary>
        /// Add takes no arguments and returns the new element as an IBBDataObject. The caller fills
        /// in the element after it has been added.
        /// </summary>
        [DispId(0x6003001c)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject Add();
        [DispId(0x6003001d)]
        void Remove([In][MarshalAs(UnmanagedType.Struct)] object vIndex);
    }

    /// <summary>
    /// Each method answers a yes/no question about a scenario setup, except
    /// GetWhatExistsForRestore, which returns a string.
    /// </summary>
    [ComImport, TypeLibType((short)4288), Guid("D635A371-0E54-4E92-94AF-C98791194EC2")]
    public interface IBBSchedulingScenario
    {
        [DispId(0x68030001)]
        bool GradesExistForScenarioSetup();
        [DispId(0x68030002)]
        bool AttendanceExistsForScenarioSetup();
        [DispId(0x68030003)]
        bool LineItemsExistForScenarioSetup();
        [DispId(0x68030004)]
        bool ClassAssignmentsExistForScenarioSetup();
        /// <summary>
        /// The four flags have the same subjects as the four Exist methods above, and the result
        /// comes back as a BSTR.
        /// </summary>
        [DispId(0x68030005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetWhatExistsForRestore([In] bool bHasAttendance, [In] bool bHasGrades, [In] bool bHasLineItems, [In] bool bHasClassAssignments);
        [DispId(0x68030006)]
        bool TimeTableConfigurationHasChanged();
    }

    /// <summary>
    /// Exposes the ID numbers of a school object as an IBBDataCollection.
    /// </summary>
    [ComImport, Guid("A6D306F7-4CF0-4017-94D1-50484CB38AD3"), TypeLibType((short)4288)]
    public interface IBBSchoolObjectEx
    {
        [DispId(0x68030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataCollection IDNumbers();
    }

    [ComImport, TypeLibType((short)4304), Guid("E5A4B1C0-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBSearchCriteriaData
    {
        [DispId(0x60030001)]
        void CloseDown();
        [DispId(0x68030000)]
        IBBDataObject DataObject { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x68030000)] get; }
        /// <summary>
        /// Both oSQL and bExactMatch are passed by reference, so the callee can change or replace
        /// the caller's variables.
        /// </summary>
        [DispId(0x60030002)]
        void AddCriteria([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oSQL, [In] ref bool bExactMatch);
        /// <summary>
        /// The session context and the search screen are passed by reference as interface pointers.
        /// This is how a criteria object is tied to a specific IBBSearchScreen.
        /// </summary>
        [DispId(0x60030003)]
        void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSearchScreen oSearch);
        [DispId(0x60030004)]
        void ResetCriteria();
        [DispId(0x60030005)]
        bool FiltersApplied();
        [DispId(0x60030006)]
        bool IncludeDeleted { [DispId(0x60030006)] [param: In] set; }
    }

    /// <summary>
    /// Holds the search-type setup, the results of the user's selection and the search SQL
    /// builders. Init and CloseDown take the session context in and release it.
    /// </summary>
    [ComImport, TypeLibType((short)4288), Guid("E5A4B19C-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBSearchScreen
    {
        /// <summary>
        /// C# cannot declare a named property that takes a parameter, so an indexer renamed to
        /// AllowAddNew stands in for one. SearchType is optional, so the indexer can also be used
        /// without it.
        /// </summary>
        [IndexerName("AllowAddNew"), DispId(0x68030008)]
        bool this[[In, Optional] bbSearchTypes SearchType] { [DispId(0x68030008)] get; [DispId(0x68030008)] [param: In] set; }
        [DispId(0x68030007)]
        bool AllowOpenAsList { [TypeLibFunc((short)0x40), DispId(0x68030007)] get; [TypeLibFunc((short)0x40), DispId(0x68030007)] [param: In] set; }
        /// <summary>
        /// MoreSearchTypes is a ref array, so callers pass an array variable even when they have no
        /// extra types to add.
        /// </summary>
        [DispId(0x6003000c)]
        void AddSearchType([In] bbSearchTypes lSearchType, [In, Out] ref object[] MoreSearchTypes);
        [DispId(0x6003000d)]
        void ClearSearchTypes();
        [DispId(0x68030006)]
        bbSearchTypes DefaultSearchType { [DispId(0x68030006)] [param: In] set; }
        [DispId(0x6003000f)]
        [TypeLibFunc((short)0x40)]
        int GetSearchQueryID([In] int lUserID, [In] bbSearchTypes SearchType, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sQueryName);
        [DispId(0x68030005)]
        IBBDataObject SelectedDataObject { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x68030005)] get; }
        [DispId(0x68030004)]
        bbDataObjConstants SelectedDataObjectConstant { [DispId(0x68030004)] get; }
        [DispId(0x60030010)]
        [TypeLibFunc((short)0x40)]
        void SetSearchQueryID([In] int lUserID, [In] bbSearchTypes SearchType, [In] int lQID);
        [DispId(0x68030003)]
        int SelectedID { [DispId(0x68030003)] get; }
        [DispId(0x68030002)]
        bbSearchScreenOption SelectedOption { [DispId(0x68030002)] get; }
        [DispId(0x68030001)]
        bbSearchTypes SelectedSearchType { [DispId(0x68030001)] get; }
        [DispId(0x60030011)]
        bool ShowSearchForm();
        [DispId(0x60030012)]
        void Init([In][Out][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext sc);
        [DispId(0x60030013)]
        void CloseDown();
        /// <summary>
        /// This method and get_CustomProperty share one DispId. Together they form a single
        /// property indexed by name, split into two methods because C# cannot express that property
        /// directly.
        /// </summary>
        [DispId(0x68030000)]
        void set_CustomProperty([In, MarshalAs(UnmanagedType.BStr)] string sPropertyName, [In, MarshalAs(UnmanagedType.Struct)] object vValue);
        [DispId(0x68030000)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_CustomProperty([In, MarshalAs(UnmanagedType.BStr)] string sPropertyName);
        /// <summary>
        /// lNonIDFieldCount is both optional and passed by reference, so the callee can write a
        /// count back to the caller.
        /// </summary>
        [DispId(0x60030018)]
        [TypeLibFunc((short)0x40)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SearchSQL([In][Out, Optional] ref int lNonIDFieldCount);
        [DispId(0x68030009)]
        void GLAddAcctType([In] bbGLAcctTypes AcctType, [In, Out] ref object[] MoreGLAcctTypes);
        [DispId(0x6803000a)]
        void GLAddAcctCategory([In] bbGLAcctCategories AcctCategory, [In, Out] ref object[] MoreGLAcctCategories);
        [DispId(0x68030020)]
        bool SearchOnLoad { [DispId(0x68030020)] [param: In] set; [DispId(0x68030020)] get; }
        [DispId(0x60030021)]
        void ExcludeIDsADD([In] int lID, [In, Optional] bbSearchTypes SearchType);
        [DispId(0x60030022)]
        void ExcludeIDsClear([In, Optional] bbSearchTypes SearchType);
        [DispId(0x68030023)]
        RecordFinderLimits LimitFlags { [DispId(0x68030023)] [param: In] set; [DispId(0x68030023)] get; }
        [DispId(0x60030024)]
        [TypeLibFunc((short)0x40)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSearchDataProgID([In] bbSearchTypes lst);
        [DispId(0x60030025)]
        void ResetSearchToDefaults([In] int lUserID, [In] bbSearchTypes lst);
        /// <summary>
        /// Every reference parameter can be replaced by the callee. The bool result is returned in
        /// addition to the SQL text that comes back through SQLstmt.
        /// </summary>
        [DispId(0x60030026)]
        [TypeLibFunc((short)0x40)]
        bool BuildSearchSQL([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oSQL, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oQhdr, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string SQLstmt, [In, Optional, DefaultParameterValue(false)] bool bIgnoreAskFields, [In][Out, MarshalAs(UnmanagedType.IDispatch), Optional] ref object AskFieldsCollection);
        [DispId(0x60030027)]
        [TypeLibFunc((short)0x40)]
        void GetSQLComponents([In] bbSearchTypes lSearchType, [In] int lSearchQID, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oSqlStmt, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oQueryHeader);
        [DispId(0x68030028)]
        bool AllowMultiSelect { [DispId(0x68030028)] [param: In] set; [DispId(0x68030028)] get; }
        [DispId(0x68030029)]
        int Count { [DispId(0x68030029)] get; }
        /// <summary>
        /// Returns the selected ID at position lItem. Count is given next to it so callers can walk
        /// through the selection one item at a time.
        /// </summary>
        [DispId(0x68030030)]
        int get_SelectedIDs([In] int lItem);
    }
}
