/*
 * Declares managed views of COM interfaces so .NET code can call objects that live in a COM type
 * library, covering keyed collections, progress reporting and several small callback contracts.
 * Each interface is marked ComImport with a fixed Guid, so casting a COM object to one succeeds
 * only if the object answers QueryInterface for that IID. Every member is a runtime stub that
 * forwards the call to the COM object. With no InterfaceType attribute the interfaces are treated
 * as dual, so calls go through vtable slots taken from declaration order. A progress client
 * receives its progress sink through StartProcess and reports into it, and the two collection
 * interfaces share the same Add, Item, Key and Remove shape.
 */
namespace NORLETEC
{
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    /// <summary>
    /// Members bind to vtable slots in the order written, so reordering, inserting or deleting a
    /// member shifts every later slot and sends calls to the wrong COM method; this holds for every
    /// interface here. TypeLibType 0x10d0 differs from the 0x10c0 used elsewhere here only by the
    /// hidden flag.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10d0), Guid("EB43898D-AC94-4FEE-A18F-D518E12E3AE1")]
    public interface IBBSharedObjectParent
    {
        /// <summary>
        /// IndexerName makes this indexer compile to an accessor named get_System instead of
        /// get_Item, while C# callers still write obj[childType]; it is read-only.
        /// </summary>
        [IndexerName("System")]
        [DispId(0x68030001)]
        EEltelixSystems this[[In] bbMetaObjects ChildType] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] get; }
        /// <summary>
        /// These getters take the child type as an ordinary argument rather than being indexed
        /// properties, so each call is a separate round trip to the COM object for one
        /// bbMetaObjects value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030002)]
        string get_DBTableName([In] bbMetaObjects ChildType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)]
        int get_SecurityModule([In] bbMetaObjects ChildType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030004)]
        int get_SecurityOption([In] bbMetaObjects ChildType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030005)]
        bbMetaObjects get_MetaObjectID([In] bbMetaObjects ChildType);
        /// <summary>
        /// This is the only member of this interface that takes no child type argument.
        /// </summary>
        [DispId(0x68030006)]
        bbMetaObjects TopMetaObjectID { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030006)] get; }
        /// <summary>
        /// The property name goes out as a BSTR and the result comes back as a VARIANT marshaled to
        /// object, so callers must check or cast it; its runtime type depends on what the COM
        /// object returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030007)]
        object get_Property([In] bbMetaObjects ChildType, [In, MarshalAs(UnmanagedType.BStr)] string sPropertyName);
    }

    /// <summary>
    /// Every method returns void and takes at most one argument, so this sink only receives strings
    /// and counts and never hands a value back to the caller.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10c0), Guid("B294CF45-FF4D-437F-81C9-D7ABDCF42213")]
    public interface IBBSimpleProgress
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)]
        void StepProcessing([In, MarshalAs(UnmanagedType.BStr)] string sStepDesc);
        /// <summary>
        /// Counts and item numbers are 32-bit ints, so a value above Int32.MaxValue cannot be
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)]
        void ItemCount([In] int lCount);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        void ItemProcessing([In] int lItem);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)]
        void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)]
        void GroupProcessing([In, MarshalAs(UnmanagedType.BStr)] string sGroupDesc);
    }

    [ComImport, TypeLibType((short) 0x10c0), Guid("4CFF86BA-0032-4943-8D63-A8CA75882B6B")]
    public interface IBBSimpleProgressClient
    {
        /// <summary>
        /// bResumeProcess is passed by reference in both directions: the callee sees the caller's
        /// initial value, and the caller's variable holds whatever the COM object writes into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)]
        void CancelQuery([In, Out] ref bool bResumeProcess);
        /// <summary>
        /// The sink is marshaled as a plain COM interface pointer, so a managed class implementing
        /// IBBSimpleProgress passed here reaches the COM side through a COM callable wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)]
        void StartProcess([In, MarshalAs(UnmanagedType.Interface)] IBBSimpleProgress oProgressForm);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        bool ProcessSuccessful();
        /// <summary>
        /// A string return with no MarshalAs is marshaled as a BSTR by default, matching the
        /// explicit BStr arguments elsewhere in this file.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)]
        string ErrorMessage();
    }

    [ComImport, TypeLibType((short) 0x10d0), Guid("D0C4DB67-D32F-4FE8-8096-BB4084B68C82")]
    public interface IBBSortHandlerFormulas
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        string SuppressionFormula([In] int lGroupID);
    }

    /// <summary>
    /// The dispatch ID is fixed by this attribute, so late-bound callers that invoke by ID keep
    /// working even if the C# method is renamed, and break if the ID is changed.
    /// </summary>
    [ComImport, Guid("6781E588-9752-43C6-A8D2-0102FD6ED79C"), TypeLibType((short) 0x10c0)]
    public interface IBBSortHandlerGroupEvents
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030333)]
        void ToggleGroupingControls([In] bool bAllowGrouping);
    }

    /// <summary>
    /// Inheriting IEnumerable lets foreach run over the COM collection. The enumerator comes from
    /// the hidden GetEnumerator member, which carries dispatch ID -4, the standard ID for a
    /// collection's new-enum member.
    /// </summary>
    [ComImport, TypeLibType(0x10c0), Guid("2D4AE16F-32C4-11D2-BCBF-00E0290E133D")]
    public interface IBBSortedCollection : IEnumerable
    {
        /// <summary>
        /// Item is an in/out VARIANT passed by reference, so the caller must supply a variable and
        /// the COM side may change its contents. Key and SortKey are separate BSTR arguments,
        /// matching the separate Key indexer and SortKey accessors below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030007)]
        void Add([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Item, [In, MarshalAs(UnmanagedType.BStr)] string Key, [In, MarshalAs(UnmanagedType.BStr)] string SortKey);
        [DispId(0x68030006)]
        bbCompareMethods CompareMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030006)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030006)] set; }
        [DispId(0x68030005)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030005)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030008)]
        bool Exists([In, MarshalAs(UnmanagedType.BStr)] string Key);
        /// <summary>
        /// get_Item, let_Item and set_Item share one dispatch ID, so late-bound callers reach them
        /// as the get, let and set forms of a single Item property. let_Item takes the new value by
        /// value, while set_Item takes it by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030004)]
        object get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030004)]
        void let_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_0030);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030004)]
        void set_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0030);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030009)]
        object Items();
        /// <summary>
        /// EnumeratorToEnumVariantMarshaler wraps the IEnumVARIANT returned by the COM object as a
        /// managed IEnumerator, so foreach yields each VARIANT as an object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-4), TypeLibFunc(0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        IEnumerator GetEnumerator();
        /// <summary>
        /// IndexerName renames the accessors to get_Key and set_Key, so obj[index] in C# reads or
        /// writes the string key for that index, not the item; items go through get_Item and
        /// set_Item.
        /// </summary>
        [IndexerName("Key")]
        [DispId(0x68030003)]
        string this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)]
        object Keys();
        [DispId(0x68030002)]
        bbCompareMethods SortCompareMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030002)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030002)] set; }
        /// <summary>
        /// SortKey is exposed as explicit get_ and set_ methods because it needs an index argument,
        /// and C# allows only one indexer per signature, which the Key indexer already uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        string get_SortKey([In, MarshalAs(UnmanagedType.Struct)] object Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        void set_SortKey([In, MarshalAs(UnmanagedType.Struct)] object Index, [In, MarshalAs(UnmanagedType.BStr)] string __MIDL_0040);
        [DispId(0x68030000)]
        bbSortOrders SortOrder { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] set; }
        /// <summary>
        /// Items, Keys and SortKeys all return a bare object (a VARIANT), so the caller must check
        /// the concrete shape the COM object hands back before using it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000b)]
        object SortKeys();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000d)]
        void RemoveAll();
        [DispId(0x6803000e)]
        EBBSortTypes SortType { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000e)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6803000e)] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000f)]
        void ReSort();
    }

    [ComImport, TypeLibType((short) 0x10c0), Guid("F2E57511-EB33-11D4-92A0-00C04F648983")]
    public interface IBBSpecializedAddress
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        string SpecializedAddressTabCaption();
    }

    [ComImport, Guid("E5A4B193-D001-11D3-90B5-00C04F37AA48"), TypeLibType((short) 0x10c0)]
    public interface IBBSpecificRule
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)]
        int Count();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)]
        string Description([In] int lRuleNumber);
        /// <summary>
        /// lInvalidField is passed by reference and marked Optional, so late-bound COM callers may
        /// omit it, but C# callers must still pass an int variable, which the callee may write
        /// into.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
    }

    /// <summary>
    /// This interface has the same shape as IBBSortedCollection minus the sort members, but its
    /// dispatch IDs are numbered differently, so a call made by ID against one does not work
    /// against the other.
    /// </summary>
    [ComImport, TypeLibType(0x10c0), Guid("46E1D224-10EC-11D2-BC9B-00E0290E133D")]
    public interface IBBStandardCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)]
        void Add([In, Out, MarshalAs(UnmanagedType.Struct)] ref object Item, [In, MarshalAs(UnmanagedType.BStr)] string Key);
        [DispId(0x68030003)]
        bbCompareMethods CompareMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030003)] set; }
        [DispId(0x68030002)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030002)] get; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030005)]
        bool Exists([In, MarshalAs(UnmanagedType.BStr)] string Key);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        object get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        void let_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_0018);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)]
        void set_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0018);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030006)]
        object Items();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(0x40), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        IEnumerator GetEnumerator();
        /// <summary>
        /// As in the sorted collection, the C# indexer reads and writes the key string rather than
        /// the stored item.
        /// </summary>
        [IndexerName("Key")]
        [DispId(0x68030000)]
        string this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] set; }
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030007)]
        object Keys();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030008)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030009)]
        void RemoveAll();
    }

    /// <summary>
    /// Both methods take the same EGridActions value, so a caller can test an action with
    /// GridAllowsAction before calling PerformGridAction; nothing in the interface enforces that
    /// order.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10d0), Guid("E5A4B1E2-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBStandardGrid
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)]
        bool GridAllowsAction([In] EGridActions lAction);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)]
        void PerformGridAction([In] EGridActions lAction);
    }

    [ComImport, Guid("41079A31-791C-11D4-A6C1-00B0D0273C9F"), TypeLibType((short) 0x10c0)]
    public interface IBBState
    {
        /// <summary>
        /// The state comes back as a VARIANT marshaled to object, so its runtime type depends on
        /// what the COM object returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)]
        object get_StateData();
        /// <summary>
        /// StateData has only method forms, and the setter takes its VARIANT by reference in both
        /// directions, so the caller must pass a variable and may find it changed after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)]
        void set_StateData([In, MarshalAs(UnmanagedType.Struct), Out] ref object __MIDL_0186);
    }
}
