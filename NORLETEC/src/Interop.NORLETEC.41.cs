/*
 * Declares the managed views of COM interfaces that a COM library implements, so .NET code can
 * call its objects directly. Four of them are collections with a shared core of members (an
 * enumerator, a meta-field, a parent, a dirty flag and transaction calls) plus per-interface
 * extras such as Init, Refresh, Save and Validate. The rest are small single-purpose interfaces
 * for flags, filter strings and parameterized getters. No member here has a managed body. Every
 * call is forwarded by the runtime to the underlying COM object, which holds all state and
 * enforces any call order.
 */
namespace NORLETEC
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// A filter-value collection without the Init, Refresh, Save, Validate, CloseDown or RemoveAll
    /// members of IBBFilterValueCollection. The Guid is the interface ID the runtime asks the COM
    /// object for when this interface is cast to. It must match the COM type library exactly, or
    /// the cast fails with InvalidCastException.
    /// </summary>
    [Guid("8A66DC23-E493-4B62-A4D6-F59AAB666C08"), TypeLibType((short) 0x10c0), ComImport]
    public interface IBBFilterValueColAPI : IEnumerable
    {
        /// <summary>
        /// DispId -4 is the standard enumerator ID. The custom marshaler wraps the COM IEnumVARIANT
        /// in a managed IEnumerator, which lets a foreach over the collection work. The member is
        /// redeclared with new so this marshaling applies instead of the plain IEnumerable
        /// signature.
        /// </summary>
        [DispId(-4), TypeLibFunc((short) 0x40), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// A property's get and set share one DispId. These IDs are compared against the COM type
        /// library when calls are dispatched by ID, so they must not be edited independently of it.
        /// </summary>
        [DispId(0x6003000d)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The interface enforces no pairing of Begin with Commit or Rollback. Whatever happens on
        /// a Commit or Rollback with no Begin, or on a nested Begin, is decided by the COM object.
        /// InTransaction reads that object's current state.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void BeginCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void RollbackCollectionTransaction();
        /// <summary>
        /// The setter's In attribute passes the value one way only. A VARIANT_BOOL is not used here
        /// because no MarshalAs is given, so the default bool marshaling for the interface applies.
        /// </summary>
        [DispId(0x68030001)]
        bool Dirty { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030003)]
        IBBTopObject Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030004)]
        bool InTransaction { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get; }
        /// <summary>
        /// Returns an interface pointer wrapped in a runtime-callable wrapper. The new element's
        /// lifetime is tied to that wrapper and the COM object, not to this collection's managed
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValue Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        int Count();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)] [return: MarshalAs(UnmanagedType.VariantBool)]
        bool IsMember([In] int lFilterValueID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValue Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vFiltervalueOrID);
    }

    /// <summary>
    /// The fullest collection interface in this group. Its extra members are Init, Refresh, Save,
    /// Validate, CloseDown and RemoveAll, and its Parent and InTransaction use different DispIds
    /// from IBBFilterValueColAPI. Because no InterfaceType attribute is given, the interface
    /// defaults to dual. Early-bound calls then use vtable slots taken from declaration order, so
    /// members must not be reordered, inserted or removed.
    /// </summary>
    [Guid("0206E8B2-676D-497D-A117-F181BADBCDA0"), TypeLibType((short) 0x10c0), ComImport]
    public interface IBBFilterValueCollection : IEnumerable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc((short) 0x40)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        [DispId(0x6003000d)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void BeginCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void RollbackCollectionTransaction();
        [DispId(0x68030001)]
        bool Dirty { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In] set; }
        [DispId(0x6803001b)]
        IBBTopObject Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x6803001d)]
        bool InTransaction { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)] get; }
        /// <summary>
        /// Takes no arguments. Its DispId uses the same high range as the property IDs in this
        /// interface, unlike the other methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)]
        void RemoveAll();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValue Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        int Count();
        /// <summary>
        /// Both arguments are passed by ref with In and Out. The COM object can replace either
        /// reference during the call, and the caller's variables then hold whatever it stored.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBTopObject oParent);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)] [return: MarshalAs(UnmanagedType.VariantBool)]
        bool IsMember([In] int lFilterValueID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValue Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Takes the parent by ref, like Init, so the variable passed in may come back pointing at
        /// a different object.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBTopObject oParent);
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vFiltervalueOrID);
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        void Save();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        void Validate();
    }

    /// <summary>
    /// Mirrors IBBFilterValueCollection, except that Parent, Init and Refresh use IBBDataObject
    /// instead of IBBTopObject. RemoveAll comes earlier in the member list, which gives it a
    /// different vtable slot than in IBBFilterValueCollection. The two interfaces cannot be swapped
    /// by casting.
    /// </summary>
    [Guid("DC3CF424-9D86-42C2-A441-E96B517E75EB"), TypeLibType((short) 0x10c0), ComImport]
    public interface IBBFilterValueCollectionFromChild : IEnumerable
    {
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        [DispId(0x6003000d)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void BeginCollectionTransaction();
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void RollbackCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)]
        void RemoveAll();
        [DispId(0x68030001)]
        bool Dirty { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In] set; }
        /// <summary>
        /// The parent is typed as IBBDataObject here. A caller holding an IBBTopObject must query
        /// for this interface type, since the two are distinct COM interfaces.
        /// </summary>
        [DispId(0x6803001b)]
        IBBDataObject Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x6803001d)]
        bool InTransaction { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)] get; }
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValue Add();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        int Count();
        /// <summary>
        /// The same by-ref contract as IBBFilterValueCollection.Init, but the parent argument must
        /// be an IBBDataObject.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        void Init([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBSessionContext oSessionContext, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent);
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.VariantBool)]
        bool IsMember([In] int lFilterValueID);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValue Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh([In, MarshalAs(UnmanagedType.Interface), Out] ref IBBDataObject oParent);
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vFiltervalueOrID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000b)]
        void Save();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        void Validate();
    }

    /// <summary>
    /// A collection of IBBFilter items with the same shared core as the filter-value collections.
    /// Add and Item return IBBFilter rather than IBBFilterValue.
    /// </summary>
    [Guid("19EA019A-341F-4A3C-9A68-DCC873495164"), ComImport, TypeLibType((short) 0x10c0)]
    public interface IBBFiltersAPI : IEnumerable
    {
        [TypeLibFunc((short) 0x40), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        [DispId(0x6003000d)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000f)]
        void BeginCollectionTransaction();
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001a)]
        void RollbackCollectionTransaction();
        [DispId(0x68030001)]
        bool Dirty { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030003)]
        IBBTopObject Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030004)]
        bool InTransaction { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get; }
        /// <summary>
        /// Returns the COM-created filter as an interface wrapper. It is marshaled as an interface
        /// pointer because of UnmanagedType.Interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilter Add();
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        int Count();
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.VariantBool)]
        bool IsMember([In] int lFiltersID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilter Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        void Remove([In, MarshalAs(UnmanagedType.Struct)] object vFilterOrID);
    }

    /// <summary>
    /// Exposes a single read-only flag. There is no setter, so the value can only be changed on the
    /// COM side.
    /// </summary>
    [Guid("5E9B0EB2-1BC3-475C-99CA-08F469949307"), ComImport, TypeLibType((short) 0x10c0)]
    public interface IBBFinishForm
    {
        [DispId(0x68030000)]
        bool ViewResults { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; }
    }

    /// <summary>
    /// Its TypeLibType value differs from the other interfaces in this group, and all three members
    /// are parameterized getters.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10d0), Guid("04079941-38E2-11D5-A676-00C04F5C8C0F")]
    public interface IBBGACD
    {
        /// <summary>
        /// COM properties that take arguments cannot be declared as C# properties. They appear as
        /// get_ methods, and SpecialName marks them so languages that understand parameterized
        /// properties can call them as such.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003), SpecialName]
        bool get_IsGACDField([In] int lFieldConstant);
        /// <summary>
        /// Receives a BSTR from the COM object, which the marshaler copies into a .NET string and
        /// frees.
        /// </summary>
        [SpecialName, DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)]
        string get_ChildOverrideObjDesc([In] int lChildID);
        /// <summary>
        /// Returns the int exactly as the COM object gives it. Any meaning of its bits is defined
        /// by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006), SpecialName]
        int get_GACDAvailableOptions([In] int lFieldConstant);
    }

    /// <summary>
    /// A single boolean property that can be both read and written.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10c0), Guid("11AA1834-64C8-49E6-8D36-BE49239DC209")]
    public interface IBBGLAcctNumHandler
    {
        [DispId(0x68030000)]
        bool AccessFromFast { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
    }

    /// <summary>
    /// Groups three string filters with two boolean switches. A single method follows, and it is
    /// the only member that is not a property.
    /// </summary>
    [Guid("BA5B2D2D-971C-475C-8932-8D10AE38A4C0"), ComImport, TypeLibType((short) 0x10c0)]
    public interface IBBGLBudgetScenario2
    {
        /// <summary>
        /// Strings are marshaled as BSTR in both directions. Assigning null passes a null BSTR, and
        /// how the COM object treats that is up to it.
        /// </summary>
        [DispId(0x68030000)]
        string FilterByAccount { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030001)]
        string FilterByProject { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030002)]
        string FilterByTCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(0x68030003)]
        bool AdjustProjectsOnly { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In] set; }
        [DispId(0x68030004)]
        bool AdjustTCodesOnly { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] [param: In] set; }
        /// <summary>
        /// Takes and returns nothing. Any effect is visible only through the COM object's own
        /// state.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void ReleaseBudgets();
    }
}
