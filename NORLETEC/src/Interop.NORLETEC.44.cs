/*
 * Declares managed views of COM interfaces so .NET code can call into a native component library
 * through runtime callable wrappers. Each interface is bound to its native counterpart by the GUID
 * in its Guid attribute and has no managed body: members marked InternalCall are routed by the
 * runtime through the COM vtable, while the DispId values serve callers that bind late through
 * IDispatch. Data crosses the boundary as BSTR strings, VARIANTs (object marked Struct) and
 * interface pointers. The interfaces also pass one another around; for example,
 * IBBObjectDispatcher takes IBBObjectListener references, and several members return IBBMetaField
 * or IBBDataObject.
 */
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Declaration order in a ComImport interface fixes its vtable slots, so reordering, inserting
    /// or removing a member makes calls land on the wrong native method. TypeLibType is a
    /// TypeLibTypeFlags bit set, and 4288 includes FDual and FDispatchable, so the interface can be
    /// reached both early-bound and through IDispatch.
    /// </summary>
    [ComImport, Guid("C8348440-B019-11D4-A705-00B0D0273C9F"), TypeLibType((short)4288)]
    public interface IBBMultiCommandHandler
    {
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        void AddCommands([In, MarshalAs(UnmanagedType.Interface)] ref IBBCommands oCommands);
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveCommands([In, MarshalAs(UnmanagedType.Interface)] ref IBBCommands oCommands);
        [DispId(0x60030002)]
        IBBCommandHandler CommandHandler { [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030003)]
        IBBCommands Commands { [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    /// <summary>
    /// 4304 is 4288 plus FHidden, which hides the interface in type-library browsers without
    /// changing how calls are made.
    /// </summary>
    [ComImport, Guid("12FDB80F-D390-4B76-98B4-47293C2B538D"), TypeLibType((short)4304)]
    public interface IBBMultiValueControls
    {
        /// <summary>
        /// The result is a VARIANT converted by the interop marshaler, so its runtime type is
        /// decided on the native side and callers must inspect or cast it.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetValueList([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        string GetValueDesc([In] int lFieldConstant, [In] int lItem);
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        int GetValueItem([In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr), In] string sDesc);
        /// <summary>
        /// IndexerName compiles this indexer as a parameterized property named FieldCaption, so
        /// obj[lFieldConstant] calls get_FieldCaption. A second int-keyed indexer would clash with
        /// it, which is why FieldAllowsMulti below is written as a plain method.
        /// </summary>
        [IndexerName("FieldCaption"), DispId(0x60030003)]
        string this[[In] int lFieldConstant] { [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// SpecialName together with the get_ prefix mirrors a COM parameterized getter. From C# it
        /// is called as a method, get_FieldAllowsMulti(lFieldConstant), not as a property.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_FieldAllowsMulti([In] int lFieldConstant);
        [DispId(0x60030005)]
        IBBMetaField MetaField { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    [ComImport, TypeLibType((short)4288), Guid("3235FC2B-19BF-45FE-8046-BDB937278F7B")]
    public interface IBBName
    {
        /// <summary>
        /// Indexer keyed by ENAMEFields, with both a getter and a setter passing VARIANTs. The
        /// compiler accepts any object on assignment, so whether a value of a given type is
        /// accepted is decided by the native setter.
        /// </summary>
        [DispId(0x68030000), IndexerName("Fields")]
        object this[[In] ENAMEFields cmp] { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }

    [TypeLibType((short)4288), ComImport, Guid("F060160B-3FE9-415A-93FD-BB6B220772A9")]
    public interface IBBNewExport
    {
        /// <summary>
        /// vExportTypes travels as a VARIANT, so the signature itself places no limit on which
        /// boxed type is passed.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void SetExportTypes([In, MarshalAs(UnmanagedType.Struct)] object vExportTypes);
    }

    [Guid("A3554C92-5BCB-4761-BB3B-00D640918A30"), TypeLibType((short)4288), ComImport]
    public interface IBBNewObjectID
    {
        [DispId(0x68030030)]
        int NewRecordID { [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    [TypeLibType((short)4288), Guid("E5A4B1A2-D001-11D3-90B5-00C04F37AA48"), ComImport]
    public interface IBBNotepad
    {
        [IndexerName("Fields"), DispId(0x68030000)]
        object this[[In] ENotepadFields cmp] { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }

    /// <summary>
    /// Inheriting IEnumerable lets foreach iterate this collection; the enumerator it uses comes
    /// from the GetEnumerator member below.
    /// </summary>
    [Guid("E5A4B1A4-D001-11D3-90B5-00C04F37AA48"), ComImport, TypeLibType((short)4288)]
    public interface IBBNotepadsAPI : IEnumerable
    {
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBNotepad Add();
        /// <summary>
        /// Count is a method here, so callers write Count(), unlike the Count property on
        /// IBBNotesExtended.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        int Count();
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsMember([In] int lNotepadId);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBNotepad Item([MarshalAs(UnmanagedType.Struct), In] object vIndex);
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM, the id COM reserves for a collection enumerator, and
        /// TypeLibFunc 0x40 is FHidden. The custom marshaler wraps the native IEnumVARIANT as an
        /// IEnumerator, and new hides the inherited IEnumerable declaration.
        /// </summary>
        [DispId(-4), TypeLibFunc((short)0x40), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([MarshalAs(UnmanagedType.Struct), In] object vNotepadOrID);
        [DispId(0x6003000d)]
        IBBMetaField MetaField { [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Begin, Commit and Rollback are independent COM calls, and nothing in this declaration
        /// ties a Begin to a later Commit or Rollback.
        /// </summary>
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        void BeginCollectionTransaction();
        [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall)]
        void CommitCollectionTransaction();
        [DispId(0x6003001a), MethodImpl(MethodImplOptions.InternalCall)]
        void RollbackCollectionTransaction();
        /// <summary>
        /// Read-write bool; as with the other bools in these interfaces, COM interop marshals it as
        /// VARIANT_BOOL by default.
        /// </summary>
        [DispId(0x68030001)]
        bool Dirty { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(0x68030003)]
        IBBTopObject Parent { [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030004)]
        bool InTransaction { [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    [TypeLibType((short)4288), ComImport, Guid("16B79167-41E1-4312-81AE-0E12CBCB8FAF")]
    public interface IBBNotesExtended
    {
        [DispId(0x68030000)]
        int Count { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// The indexer compiles as a parameterized property named DisplayText, read-only and keyed
        /// by a field constant.
        /// </summary>
        [IndexerName("DisplayText"), DispId(0x68030001)]
        string this[[In] int lFieldConstant] { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Written as a get_ method because C# can have only one int-keyed indexer per interface
        /// and DisplayText already takes that slot.
        /// </summary>
        [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_DBFieldName([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030003)]
        int get_NotesFieldConstant([In] int lFieldConstant);
    }

    [TypeLibType((short)4288), ComImport, Guid("C1A8AF2A-879A-4627-901F-321CC375EA45")]
    public interface IBBOLAEmail
    {
        [DispId(0x68030000)]
        bool EmailIsForWaitlist { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
        int CreateExportObject([In, MarshalAs(UnmanagedType.BStr)] string sSelectedIDs);
        [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)]
        void SetExportFilters([In] int eExportNodeAlias, [In] int eFilterType, [In, MarshalAs(UnmanagedType.BStr)] string sID);
        /// <summary>
        /// sIDsWithNoEmail is an [In, Out] ref BSTR, so a string written by the native method
        /// replaces the caller's variable once the call returns.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        void SubmitFromWaitlist([MarshalAs(UnmanagedType.Interface), In] IBBDataObject oOLAProvider, [MarshalAs(UnmanagedType.BStr), In] string sSelectedIDs, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sIDsWithNoEmail);
    }

    /// <summary>
    /// 4816 adds FHidden and FRestricted to 4288, which keeps this interface out of browsers and
    /// marks it as unavailable to macro-language callers.
    /// </summary>
    [ComImport, Guid("E5A4B1B9-D001-11D3-90B5-00C04F37AA48"), TypeLibType((short)4816)]
    public interface IBBObjectCooler
    {
        /// <summary>
        /// [Out, In] ref interface parameters let the callee hand back a different object. The
        /// caller must pass an assignable variable, and after the call that variable may hold
        /// another wrapper.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        bool ContainsObject([Out, In, MarshalAs(UnmanagedType.Interface)] ref IBBTopObject o);
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object CreateObject([In] bbDataObjConstants lDataConst, [In] int lID);
        [DispId(0x68030000)]
        int ObjectCount { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void AddObject([Out, In, MarshalAs(UnmanagedType.Interface)] ref IBBTopObject oDataObject);
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void ReleaseObject([MarshalAs(UnmanagedType.Interface), Out, In] ref IBBTopObject oDataObject);
    }

    [ComImport, Guid("E5A4B1BB-D001-11D3-90B5-00C04F37AA48"), TypeLibType((short)4816)]
    public interface IBBObjectDispatcher
    {
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        void AddListener([MarshalAs(UnmanagedType.Interface), Out, In] ref IBBObjectListener oObjectListener);
        /// <summary>
        /// The dispatcher's ObjectEvent returns bool, whereas the listener's version below reports
        /// through a ref bCancel. The two signatures differ and are not interchangeable.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        bool ObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbDataObjConstants lObjectType, [MarshalAs(UnmanagedType.Interface), In] IBBDataObject oDataObject);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveListener([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBObjectListener oObjectListener);
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        bool MetaObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbMetaObjects lObjectType, [In, MarshalAs(UnmanagedType.Interface)] IBBMetaField oMetaObject);
    }

    [Guid("E5A4B1BC-D001-11D3-90B5-00C04F37AA48"), ComImport, TypeLibType((short)4816)]
    public interface IBBObjectListener
    {
        /// <summary>
        /// bCancel is [In, Out], so a value the implementation assigns is copied back to the caller
        /// after the call.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        void ObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbDataObjConstants lObjectType, [In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oDataObject, [Out, In] ref bool bCancel);
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void MetaObjectEvent([In] bbObjectEvents lObjectEvent, [In] bbMetaObjects lObjectType, [MarshalAs(UnmanagedType.Interface), In] IBBMetaField oMetaObject, [In, Out] ref bool bCancel);
    }

    [ComImport, Guid("7CCE338A-9117-44A9-A6AA-6B4F7DEDC3AA"), TypeLibType((short)4288)]
    public interface IBBObjectWrapper
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
        int ParentFieldConstantToChild([In] int lParentFieldConstant, [In] bbMetaObjects lMetaID = 0);
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        int ChildFieldConstantToParent([In] int lChildFieldConstant, [In] bbMetaObjects lMetaID);
    }

    [Guid("63EF7594-E53F-11D3-BE94-00E0290ECEF9"), TypeLibType((short)4288), ComImport]
    public interface IBBOleSupport
    {
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        void OLECompleteDrag([In, Out] ref int Effect);
        /// <summary>
        /// Every argument is an [In, Out] ref, so callers must pass variables, and any of them, for
        /// example Effect, may be changed by the native method and seen afterwards.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        void OLEDragDrop([MarshalAs(UnmanagedType.Interface), In, Out] ref VBRUN.DataObject Data, [In, Out] ref int Effect, [In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref int x, [In, Out] ref int y);
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        void OLEDragOver([MarshalAs(UnmanagedType.Interface), Out, In] ref VBRUN.DataObject Data, [In, Out] ref int Effect, [Out, In] ref short Button, [Out, In] ref short Shift, [Out, In] ref int x, [In, Out] ref int y, [In, Out] ref short State);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        void OLEGiveFeedback([Out, In] ref int Effect, [In, Out] ref bool DefaultCursors);
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void OLESetData([MarshalAs(UnmanagedType.Interface), Out, In] ref VBRUN.DataObject Data, [Out, In] ref short DataFormat);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void OLEStartDrag([Out, In, MarshalAs(UnmanagedType.Interface)] ref VBRUN.DataObject Data, [In, Out] ref int AllowedEffects);
        /// <summary>
        /// The two strings go in as BSTRs, and only bCancelDrop is copied back to the caller.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void ShellFileDropping([In, MarshalAs(UnmanagedType.BStr)] string sFileDropped, [MarshalAs(UnmanagedType.BStr), In] string sAssociatedEXE, [Out, In] ref bool bCancelDrop);
    }

    [TypeLibType((short)4288), ComImport, Guid("1807809D-55EB-4815-A309-F566F429E091")]
    public interface IBBOverflowReportOptions
    {
        [DispId(0x68030001)]
        IBBDataObject PaymentOptions { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
    }

    [Guid("726D9017-861A-4BEB-A9B7-94D9247B5F40"), TypeLibType((short)4288), ComImport]
    public interface IBBOverwriteDistributePaymentsBusRule
    {
        /// <summary>
        /// DispId 1 is an explicit id, unlike the 0x6803xxxx ids used elsewhere. Late-bound callers
        /// look the property up by this number, so it must match the native type library.
        /// </summary>
        [DispId(1)]
        bool OverwriteRule { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
}
