/*
 * Declares managed views of COM interfaces so .NET code can call objects exposed by a COM type
 * library. Each interface is marked ComImport with a fixed Guid, and every member is declared
 * InternalCall, so calls have no managed body and the runtime's COM interop forwards them to the
 * underlying object. Members carry DispIds so late-bound IDispatch callers reach the same entries.
 * Properties that take arguments appear as paired get_/set_ methods or as renamed indexers.
 * Object-typed values cross the boundary as VARIANTs and strings as BSTRs.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.InteropServices;
    using System.Collections;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// TypeLibType 4304 is 0x10D0, which combines the TypeLibTypeFlags FDispatchable,
    /// FNonExtensible, FDual and FHidden.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(4304)))]
    [Guid("8ED3E990-912D-11DB-B606-0800200C9A66")]
    public interface IBBFastSupport {
        
        /// <summary>
        /// The getter and setter share DispId 1, so COM sees them as one read-write property.
        /// </summary>
        [DispId(1)]
        bool ObjectIsInFastMode {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The element is marshaled as an IDispatch pointer, so the argument must be a COM object
        /// that implements IDispatch; a plain managed object will not satisfy that.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LoadFromXMLElement([In()] [MarshalAs(UnmanagedType.IDispatch)] object oXMLElement, [In()] bool bDeep);
        
        /// <summary>
        /// The element is passed as IDispatch, as in LoadFromXMLElement, and the interop layer
        /// treats the parameter as both in and out.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SaveToXMLElement([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] object oXMLElement, [In()] bool bDeep);
        
        /// <summary>
        /// IndexerName makes the indexer's property "StorageValue" rather than the default "Item".
        /// Values on both sides are marshaled as VARIANT, so any VARIANT-compatible value can be
        /// read or stored per field constant.
        /// </summary>
        [IndexerName("StorageValue")]
        [DispId(4)]
        object this[[In()] int lFieldConstant] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// C# cannot declare a named property that takes arguments. This property is therefore
        /// exposed as two SpecialName methods that share DispId 5, and COM treats them as one
        /// put/get pair keyed by the field constant.
        /// </summary>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName()]
        void set_DisplayValue([In()] int lFieldConstant, [In()] [MarshalAs(UnmanagedType.Struct)] object __MIDL_1814);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName()]
        object get_DisplayValue([In()] int lFieldConstant);
        
        /// <summary>
        /// This is a read-only property with an argument, so it is exposed as a get_ method with no
        /// setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        [SpecialName()]
        bool get_FieldCanBeSelected([In()] int lFieldConstant);
        
        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ApplyDefaultsBasedOnField([In()] int lFieldConstant, [In()] bool bApplyToChildObjects);
        
        [DispId(8)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ObjectContainsData([In()] bool bDeep);
        
        /// <summary>
        /// DispId 10 is shared by both accessors of this read-write integer property.
        /// </summary>
        [DispId(10)]
        int ReferenceNumber {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(10)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(10)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The returned pointer is marshaled as IDispatch. bDontCreate is optional; when the caller
        /// omits it, false is passed.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object ChildObject([In()] int lChildID, [In()] [Optional()] [DefaultParameterValue(false)] bool bDontCreate);
    }
    
    /// <summary>
    /// This interface has a single read-only property whose value is marshaled as a COM interface
    /// pointer.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(4304)))]
    [Guid("1A676E91-4004-49A2-A0DE-BC8D23923C7D")]
    public interface IBBFastSupportsExtensions {
        
        [DispId(1)]
        IBBFastObjectExtensions ObjectExtensions {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
    
    /// <summary>
    /// The interface holds one parameterized property with two arguments. Its accessors share one
    /// DispId, and both take the item type and a BSTR key before the value.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(4304)))]
    [Guid("7BAD050B-23F6-4DEB-84D7-43A3F4DF9497")]
    public interface IBBFenestra {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName()]
        object get_Proprietas([In()] eFenestraItems lPropType, [In()] [MarshalAs(UnmanagedType.BStr)] string sLicKey);
        
        /// <summary>
        /// The new value is passed by reference as a VARIANT, so callers must supply a variable
        /// rather than a literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [SpecialName()]
        void set_Proprietas([In()] eFenestraItems lPropType, [In()] [MarshalAs(UnmanagedType.BStr)] string sLicKey, [In()] [MarshalAs(UnmanagedType.Struct)] ref object __MIDL_1020);
    }
    
    /// <summary>
    /// TypeLibType 4288 is 0x10C0: dispatchable, non-extensible and dual, but without the hidden
    /// flag that 4304 adds.
    /// </summary>
    [ComImport()]
    [Guid("62AB9E1F-EBB2-4A31-A9D8-A84D321F9883")]
    [TypeLibType(((short)(4288)))]
    public interface IBBFieldDefaultsSystemMask {
        
        [DispId(1745027073)]
        int ActiveSystemMask {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In()]
            set;
        }
    }
    
    [ComImport()]
    [Guid("E5A4B1E0-D001-11D3-90B5-00C04F37AA48")]
    [TypeLibType(((short)(4288)))]
    public interface IBBFieldDefer {
        
        /// <summary>
        /// Both methods take no result back, so any failure reported by the COM object surfaces as
        /// an exception from the interop call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        void DeferFields();
        
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RequestException([In()] int lFieldConstant);
    }
    
    [ComImport()]
    [Guid("C89CB872-2BE5-4D32-9BEB-14153EBE8716")]
    [TypeLibType(((short)(4288)))]
    public interface IBBFieldDeferEx {
        
        /// <summary>
        /// This read-only indexer is renamed "FieldIsDeferred" and returns a flag for each field
        /// constant.
        /// </summary>
        [IndexerName("FieldIsDeferred")]
        [DispId(1610809344)]
        bool this[[In()] int lFieldConstant] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809344)]
            get;
        }
    }
    
    [ComImport()]
    [TypeLibType(((short)(4288)))]
    [Guid("E61A99A0-B41E-11D4-A70A-00B0D0273C9F")]
    public interface IBBFieldsDefaults {
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        [SpecialName()]
        bool get_ChildCanBeDefaulted([In()] int lChildObject);
    }
    
    [ComImport()]
    [TypeLibType(((short)(4288)))]
    [Guid("1516DFCE-0731-4B9B-AC9E-03608674647E")]
    public interface IBBFieldsDefaultsEx {
        
        /// <summary>
        /// Both members of this interface are read-only: one plain property and one indexer renamed
        /// "FieldCanBeHidden".
        /// </summary>
        [DispId(1745027073)]
        bool ObjectSupportsHiddenDefaults {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            get;
        }
        
        [IndexerName("FieldCanBeHidden")]
        [DispId(1745027074)]
        bool this[[In()] int lFieldConstant] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            get;
        }
        
        /// <summary>
        /// The argument is a child object number, not a field constant, so this member is exposed
        /// as a get_ method and not as a second indexer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        [SpecialName()]
        bool get_ChildFieldsCanbeHidden([In()] int lChildObject);
    }
    
    [ComImport()]
    [TypeLibType(((short)(4288)))]
    [Guid("BF5FBD5A-111C-4BE1-82D2-85CC650FA38D")]
    public interface IBBFilter {
        
        /// <summary>
        /// The indexer is renamed "Fields" and keyed by EFilterFields. Values are read and written
        /// as VARIANT.
        /// </summary>
        [IndexerName("Fields")]
        [DispId(1745027072)]
        object this[[In()] EFilterFields cmp] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// FilterValues is a method, not a property, so callers invoke it with parentheses to get
        /// the value collection interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBFilterValueColAPI FilterValues();
    }
    
    [ComImport()]
    [TypeLibType(((short)(4304)))]
    [Guid("3A3A0B91-5D6A-11D4-906D-00C04F6501E7")]
    public interface IBBFilterHelper {
        
        /// <summary>
        /// This read-only indexer, renamed "Label", takes optional arguments. bPlural defaults to
        /// true, while bFormCaption and bRightListBoxCaption default to false, so
        /// helper.Label[type] uses the plural form with no caption variants.
        /// </summary>
        [IndexerName("Label")]
        [DispId(1610809344)]
        string this[[In()] bbFilterTypes FilterType, [In()] [Optional()] [DefaultParameterValue(true)] bool bPlural, [In()] [Optional()] [DefaultParameterValue(false)] bool bFormCaption, [In()] [Optional()] [DefaultParameterValue(false)] bool bRightListBoxCaption] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809344)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [SpecialName()]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        int get_IncludeOptionMask([In()] bbFilterTypes FilterType);
        
        /// <summary>
        /// The three results come back through [In, Out] ref parameters. Callers pass initialized
        /// variables, and the COM object overwrites them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        void LookupType([In()] bbFilterTypes FilterType, [In()] [Out()] ref bbFilterLookupTypes LookupType, [In()] [Out()] ref int lTable, [In()] [Out()] ref bool bHasShortDesc);
        
        [SpecialName()]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        bool get_AllowInactiveEntries([In()] bbFilterTypes FilterType);
        
        [SpecialName()]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        bbGlobalAttributeTypes get_GlobalAttributeType([In()] bbFilterTypes FilterType);
        
        /// <summary>
        /// Both descriptions are returned through ref BSTR parameters. Their incoming values are
        /// also marshaled to the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void GetDescForSearchType([In()] bbSearchTypes SearchType, [In()] int lRecordID, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sShortDesc, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sLongDesc);
        
        /// <summary>
        /// The session context is passed by reference as an interface pointer, so the callee may
        /// replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void Init([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        void CloseDown();
        
        [DispId(1610809352)]
        [SpecialName()]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_GetIDFromShortDesc([In()] bbSearchTypes SearchType, [In()] [MarshalAs(UnmanagedType.BStr)] string sShortDesc);
        
        /// <summary>
        /// Five values, three strings and a flag before the OR clause and NONE clause, return
        /// through ref parameters. sCustomTableName is optional and has no declared default value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        void GetFilterTypeInfo([In()] bbFilterTypes FilterType, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sField, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sRangeField, [In()] [Out()] ref bool bTreatRangeAsString, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sOrClause, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNoneClause, [In()] [Optional()] [MarshalAs(UnmanagedType.BStr)] string sCustomTableName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDescriptionForRange([In()] bbFilterTypes FilterType, [In()] int lID, [In()] [MarshalAs(UnmanagedType.BStr)] string sDesc);
        
        /// <summary>
        /// The attribute table and parent field names are returned through ref BSTR parameters for
        /// the given global attribute type.
        /// </summary>
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetAttributeInfo([In()] bbGlobalAttributeTypes lGlobalAttributeType, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sAttributeTable, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sParentField);
    }
    
    [ComImport()]
    [Guid("1FAE6EB6-E287-438C-B0BF-5AD62B1A7145")]
    [TypeLibType(((short)(4288)))]
    public interface IBBFilterTypeAPI {
        
        [DispId(1745027099)]
        bbFilterIncludeOptions IncludeOption {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027099)]
            get;
        }
        
        [DispId(1745027088)]
        int SelectedValueCount {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            get;
        }
        
        [DispId(1745027090)]
        bbGlobalAttributeTypes GlobalAttributeType {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027090)]
            get;
        }

        /// <summary>
        /// Six values for the entry at lIndex are returned by reference. The last is marked
        /// Optional; because this is a ComImport interface, C# callers may omit that ref argument.
        /// </summary>
        [DispId(1610809386)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetAttributeData([In()] int lIndex, [In()] [Out()] ref int lAction, [In()] [Out()] ref int lCategory, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sFromValue, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sToValue, [In()] [Out()] ref int lTableEntriesID, [In()] [Out()] [Optional()] ref int lToTableEntriesID);
    }
    
    [ComImport()]
    [TypeLibType(((short)(4288)))]
    [Guid("A9A7FD67-0437-4061-92B4-A18BC2AFD554")]
    public interface IBBFilterTypeHelper {
        
        /// <summary>
        /// The collection is marshaled as an interface pointer in both directions, so it can be
        /// read or replaced.
        /// </summary>
        [DispId(1745027076)]
        IBBFilterTypesAPI FilterTypes {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027077)]
        void LoadFilterTypesFromDO();
    }
    
    [ComImport()]
    [Guid("1517E192-5F9C-404E-85F5-22516D0AE2D1")]
    [TypeLibType(((short)(4288)))]
    public interface IBBFilterTypesAPI : System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM, and TypeLibFunc 64 is the hidden flag. The custom marshaler
        /// wraps the COM IEnumVARIANT as a managed IEnumerator. The new modifier replaces the
        /// inherited IEnumerable member so foreach over the collection goes through this call.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(((short)(64)))]
        new System.Collections.IEnumerator GetEnumerator();
        
        [DispId(1745027072)]
        int Count {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
        }
        
        /// <summary>
        /// There is no IndexerName, so this indexer keeps the default name "Item". The index is
        /// marshaled as a VARIANT, which lets callers pass any VARIANT-compatible key, such as a
        /// number or a string.
        /// </summary>
        [DispId(1610809345)]
        IBBFilterTypeAPI this[[In()] [MarshalAs(UnmanagedType.Struct)] object vIndex] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809345)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
    
    [ComImport()]
    [Guid("592C9A47-D0D5-4542-9B76-5CB9E28C0608")]
    [TypeLibType(((short)(4288)))]
    public interface IBBFilterValue {
        
        /// <summary>
        /// The indexer is renamed "Fields" and keyed by EFILTERVALUESFIELDS. It reads and writes
        /// VARIANT values, like IBBFilter's indexer.
        /// </summary>
        [IndexerName("Fields")]
        [DispId(1745027072)]
        object this[[In()] EFILTERVALUESFIELDS cmp] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
    }
}
