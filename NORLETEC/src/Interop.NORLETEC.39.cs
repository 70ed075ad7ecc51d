/*
 * Declares COM interop interfaces for export groups, export rows, an export file writer, a report
 * opener and a foreign-key data helper. There is no managed implementation here: each call on
 * these interfaces goes through a runtime callable wrapper to a COM object and is matched by the
 * DispId on the member. IBBExportGroup links into a tree through ParentGroup, its Groups and
 * Fields collections and ParentExport. IBBExportRow gives indexed access to the current row's
 * fields together with EOF and BOF flags. Nothing is stored on the managed side, so any state
 * lives in the COM objects behind these interfaces.
 */
namespace NORLETEC {
    /// <summary>
    /// ComImport makes the runtime bind this interface to the COM type with the GUID below rather
    /// than to managed code. For dual or IUnknown-based calls, the vtable slots follow the order in
    /// which members are declared, so members must not be reordered, inserted or removed.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("5CA13B8E-2BEA-4325-9CD5-221029CF9B3C")]
    public interface IBBExportFilterHelper {
        /// <summary>
        /// Read-only integer reported by the COM object. The getter carries the same DispId as the
        /// property, so late-bound callers reach it through that DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        int QueryID {
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            get;
        }
    }
    /// <summary>
    /// Exposes one permission-style query that answers for a system mask and an export type.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("767BAD73-D10B-43A8-B562-6C53F1E3B6BD")]
    public interface IBBExportHelper {
        /// <summary>
        /// Both arguments are passed by value and the answer comes back as a bool. In COM interop a
        /// bool is marshalled by default as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool GetSecurityForExportType(EEltelixSystems lSystemMask, int lStaticEntryExportType);
    }
    /// <summary>
    /// Exposes one indexed, read-only lookup of a display type, keyed by an integer field constant.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("29867BC7-6A58-4154-BB22-06192C95DD99")]
    public interface IBBExportTableEntryField {
        /// <summary>
        /// IndexerName gives the C# indexer the member name DisplayType, so its accessor is emitted
        /// as get_DisplayType. COM callers still reach it through the DispId, whatever the name.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("DisplayType")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        ETableEntryShortLongDefault this[int lFieldConstant] {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
        }
    }
    /// <summary>
    /// One node of an export definition. Through ParentGroup, Groups, Fields and ParentExport it
    /// walks the tree of groups and fields. It can accept new leaves through AddField, and it
    /// exposes the sort settings that callers may change.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("9B1A42DB-4BC4-4302-A1D8-A9194A3CBEEE")]
    public interface IBBExportGroup {
        /// <summary>
        /// The criteria object is marshalled back as a COM interface pointer and wrapped, so each
        /// read may hand back a wrapper over the same COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        IBBExportCriteriaDetails CriteriaCollection {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// BStr marshalling converts the COM BSTR result into a managed string. The same conversion
        /// applies to DisplayText, Name and Key below.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        string FullPathDisplayText {
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// Named StaticProperty for the accessor. The GroupProperty value selects what is returned,
        /// and the result arrives as a VARIANT (UnmanagedType.Struct), so callers must cast the
        /// object to the type they expect.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("StaticProperty")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        object this[GroupProperty lGroupProperty] {
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        ExportNodeAlias Alias {
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        string DisplayText {
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// Fields and Groups both return the IBBSortedCollection interface. Code that walks the
        /// tree goes down through Groups and comes back up through ParentGroup.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        IBBSortedCollection Fields {
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        IBBSortedCollection Groups {
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        int InstanceNumber {
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            get;
        }
        /// <summary>
        /// The leaf is passed as an IDispatch pointer and is only read, as InAttribute marks. The
        /// bool answer is computed by the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        bool LeafWillMakeNewGroup([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.InAttribute()] object oLeaf);
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        string Name {
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        ExportNodeType NodeType {
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            get;
        }
        /// <summary>
        /// Read/write. The getter and the setter share one DispId, so late binding tells them apart
        /// by the invoke kind and not by the id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        int NumberToExport {
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            set;
        }
        /// <summary>
        /// Leads from a group to the export that owns it. Together with ParentGroup, it lets code
        /// climb from any node to the root.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        IBBExport ParentExport {
            [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        IBBExportGroup ParentGroup {
            [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        string Key {
            [System.Runtime.InteropServices.DispIdAttribute(1745027086)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// Takes its leaf the same way as LeafWillMakeNewGroup, as an input-only IDispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        bool LeafIsCompatible([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.InAttribute()] object oLeaf);
        /// <summary>
        /// Returns the result as an IDispatch-wrapped object typed only as object, so callers must
        /// cast it or use late binding to reach its members.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        object AddField([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.InAttribute()] object oLeaf);
        /// <summary>
        /// Takes no arguments. Any change it makes happens inside the COM object, so a managed
        /// reference kept to this group afterward still points at the same wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        void Remove();
        /// <summary>
        /// Sequence and the three sort members below are the settable members of this interface,
        /// along with NumberToExport. Each one pairs its getter and setter under a single DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        int Sequence {
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            set;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        int SpecificID {
            [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        int TotalFlatFields {
            [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
            get;
        }
        /// <summary>
        /// Returns nothing. Any failure reaches managed code only as an exception raised from the
        /// COM call's HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        void Validate();
        [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        int SortSpecialFieldNumber {
            [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027094)]
            set;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        int SortFieldNumber {
            [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027095)]
            set;
        }
        /// <summary>
        /// Uses the bbSortOrders enum, which marshals as its underlying integer value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        bbSortOrders SortOrder {
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027096)]
            set;
        }
    }
    /// <summary>
    /// A cursor over export rows. EOF and BOF mark its ends, RowNum gives its position, and it
    /// reads and writes field values through an index passed as a VARIANT.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("E5A4B16F-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBExportRow {
        /// <summary>
        /// The DispIds in this interface do not follow declaration order. The vtable order is set
        /// by declaration, and late binding by the DispId, so both must stay as they are.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        bool EOF {
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        bool BOF {
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        int FieldCount {
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get;
        }
        /// <summary>
        /// The index is passed in as a VARIANT, so a number or a string can be given. The result is
        /// converted from a BSTR to a string.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("FieldName")]
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        string this[[System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.InAttribute()] object Index] {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            get;
        }
        /// <summary>
        /// set_Field and get_Field stand in for one parameterized property and share DispId
        /// 1745027073. The setter is declared first, so it holds the earlier vtable slot. Both the
        /// index and the new value travel as VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        void set_Field([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.InAttribute()] object Index, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.InAttribute()] object __MIDL_0154);
        /// <summary>
        /// The getter returns a VARIANT as an object, so its runtime type depends on the field
        /// being read.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        object get_Field([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.InAttribute()] object Index);
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        int InstanceHandle {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
        }
        /// <summary>
        /// Takes no arguments and returns nothing. Its effect is handled entirely by the COM
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void StopCallingMacro();
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        int RowNum {
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        string ExportName {
            [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        int ExportID {
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            get;
        }
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        bbExportTypes ExportType {
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            get;
        }
    }
    /// <summary>
    /// Carries a different TypeLibType flag value and different DispIds from the other interfaces
    /// here, but it is bound the same way by GUID and by member order.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4304)]
    [System.Runtime.InteropServices.GuidAttribute("271EB4F2-E4DB-40BF-8B2C-0E02884D88F2")]
    public interface IBBExportFileWriter {
        /// <summary>
        /// All four arguments are ref with In and Out, so they are marshalled in both directions.
        /// The COM side can replace the object, change lID, set bCancel or swap the parent, and the
        /// caller sees those values once the call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        void WriteExportFileObject([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.Out] ref object oDO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out] ref int lID, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out] ref bool bCancel, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out] ref object oParent);
        /// <summary>
        /// A read-only property that returns an IBBDataObject interface pointer wrapped for managed
        /// use.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        IBBDataObject Import {
            [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
    /// <summary>
    /// Wraps a report that is set up through Init. It exposes preview, print, refresh and SQL
    /// access, and it can register event handlers.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("6C4F04BC-38E9-43CE-9A15-50678ECC5722")]
    public interface IBBFEOpenReport {
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void CloseDown();
        /// <summary>
        /// Only the session context and the file name are required. The four optional BSTR
        /// arguments may be left out, and bUpdateAllSubReports defaults to true when it is not
        /// given. oSC is in/out, so the callee may hand back a different session context.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        void Init([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out] ref IBBSessionContext oSC, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sReportFileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.In()] string sOpenUserName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.In()] string sOpenPassword, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.In()] string sThirdPartyVendor, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.In()] string sThirdPartySerialNumber, [System.Runtime.InteropServices.In()] bool bUpdateAllSubReports = true);
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        void Preview();
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        void PrintMe();
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        void RefreshData();
        /// <summary>
        /// The SQL text can be read and written as a BSTR. The getter and the setter share DispId
        /// 1745027072 and both carry BStr marshalling, one on the return value and one on the
        /// parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        string SQL {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The handler is passed by ref as a COM interface pointer with InAttribute only, so
        /// changes made by the callee are not copied back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        void AddEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.InAttribute()] ref IBBEventHandler oEventHandler);
    }
    /// <summary>
    /// Reads and writes field values through translation types and reports foreign-key metadata for
    /// each field. The integer field constant is the shared key across its members.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibTypeAttribute((short)4288)]
    [System.Runtime.InteropServices.GuidAttribute("55DFC0F0-FCE6-4EBE-A6EC-5E77C22CEBF5")]
    public interface IBBFKDataHelper {
        /// <summary>
        /// Setter half of the FieldValue parameterized property. It is declared before its getter,
        /// and both use DispId 1745027075. The value travels as an in/out VARIANT by ref, so the
        /// callee may change it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        void set_FieldValue(int lFieldConstant, EBBFKTranslationTypes lTranslationType, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out] ref object __MIDL_0925);
        /// <summary>
        /// Getter half of the same property. It takes the same field constant and translation type
        /// as the setter and returns the value as a VARIANT.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        object get_FieldValue(int lFieldConstant, EBBFKTranslationTypes lTranslationType);
        /// <summary>
        /// get_FieldIsForeignKey, get_FKMetaObjectID and get_FKObjectFieldConstant are declared as
        /// methods with get_ names. Each takes the field constant as an argument and carries its
        /// own DispId, counting down from 1745027074 to 1745027072.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        bool get_FieldIsForeignKey(int lFieldConstant);
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        bbMetaObjects get_FKMetaObjectID(int lFieldConstant);
        /// <summary>
        /// Unlike the two lookups above it, this one also takes a translation type, so the answer
        /// can vary by translation for the same field constant.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        int get_FKObjectFieldConstant(int lFieldConstant, EBBFKTranslationTypes lTranslationType);
    }
}
