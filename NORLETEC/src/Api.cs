/*
 * Declares COM interop types: enums whose numeric values cross the COM boundary as plain integers,
 * and ComImport interfaces that .NET code calls through runtime-callable wrappers. Each interface
 * carries a Guid, and the runtime binds it to the matching COM interface by that identifier. Calls
 * are then dispatched by the position of each declared method. The form interfaces each offer an
 * Init taking a session context, a show call and CloseDown. The status collection adds keyed
 * lookup, enumeration, removal and collection-level transaction calls.
 */
namespace NORLETEC {
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    /// <summary>
    /// The Guid identifies this enum in the type library. Members start at 1, so a
    /// default-initialised value of 0 matches none of them.
    /// </summary>
    [Guid("18022517-B85B-4CA3-ADE5-BAD9326D45BB")]
    public enum accountPrefs {
        accountCheckTabForData = 1,
        accountDefaultTab = 2,
        accountShowSaveDialog = 3,
    }
    
    /// <summary>
    /// Values are not unique across the enum: numbering restarts for each name prefix, and several
    /// members share a number. Because of this, Enum.ToString on a raw value such as 1 may return
    /// any of the names that share it.
    /// </summary>
    [Guid("F79FE703-EA3E-11D3-98C4-00902749CBBB")]
    public enum bbAttributeRecordTypes {
        bbAttributeType_GLAccount = 1,
        bbAttributeType_GLTransaction = 2,
        bbAttributeType_GLProject = 3,
        bbAttributeType_GLAction = 4,
        bbAttributeType_GLGrant = 5,
        /// <summary>
        /// The AP group restarts at 1, so bbAttributeType_APVendor equals
        /// bbAttributeType_GLAccount. A raw integer identifies a record type only when the caller
        /// already knows which prefix group applies.
        /// </summary>
        bbAttributeType_APVendor = 1,
        bbAttributeType_APInvoiceAndCreditMemo = 2,
        bbAttributeType_APPurchaseOrder = 3,
        bbAttributeType_APAction = 4,
        bbAttributeType_APProducts = 5,
        bbAttributeType_APRequisition = 6,
        bbAttributeType_APInvoice = 7,
        /// <summary>
        /// TypeLibVar(64) is the hidden flag. It hides this member from type library browsers, but
        /// C# code can still use it.
        /// </summary>
        [TypeLibVar(64)]
        bbAttributeType_ARCustomer = 1,
        bbAttributeType_ARDocument = 2,
        bbAttributeType_FAAsset = 1,
        bbAttributeType_FAAction = 2,
        bbAttributeType_FAAssetInventory = 3,
        bbAttributeType_PYEmployee = 1,
        bbAttributeType_PYAttend = 2,
        bbAttributeType_PYEvent = 3,
        bbAttributeType_PYAction = 4,
        bbAttributeType_PYCompType = 5,
        bbAttributeType_PYTaxes = 6,
        bbAttributeType_PYPosition = 7,
        bbAttributeType_PYEmployeeCompType = 8,
        bbAttributeType_PYTrackAction = 9,
        bbAttributeType_PYChecklistAction = 10,
        bbAttributeType_PYFlex = 11,
        bbAttributeType_PYCompensation = 12,
        bbAttributeType_PYTimeEntryDetail = 13,
        /// <summary>
        /// bbAttributeType_ARClient is 1, the same value as the hidden bbAttributeType_ARCustomer
        /// above. bbAttributeType_ARAction (3) and bbAttributeType_ARProductAndBillingItem (4)
        /// continue numbering after bbAttributeType_ARDocument (2).
        /// </summary>
        bbAttributeType_ARClient = 1,
        bbAttributeType_ARAction = 3,
        bbAttributeType_ARProductAndBillingItem = 4,
        bbAttributeType_Product = 5,
        bbAttributeType_EAStudent = 1,
        bbAttributeType_EAFacultyStaff = 2,
        bbAttributeType_EAOrganization = 3,
        bbAttributeType_EAAction = 4,
        bbAttributeType_EACourse = 5,
        bbAttributeType_EARoom = 6,
        bbAttributeType_EAApplicant = 7,
        bbAttributeType_EAIndividual = 8,
        bbAttributeType_EAFinancialAid = 9,
        bbAttributeType_EAEducation = 10,
        bbAttributeType_EAAddress = 11,
        bbAttributeType_EAClass = 12,
        bbAttributeType_SBStudent = 1,
        /// <summary>
        /// bbAttributeType_SBParentGuardian is hidden and equals bbAttributeType_SBIndividual (both
        /// 4). A C# switch with case labels for both names fails to compile as a duplicate case.
        /// </summary>
        [TypeLibVar(64)]
        bbAttributeType_SBParentGuardian = 4,
        bbAttributeType_SBIndividual = 4,
        bbAttributeType_SBOrganization = 3,
        bbAttributeType_SBTransaction = 2,
        bbAttributeType_SBBillingItem = 5,
        bbAttributeType_SBAction = 6,
    }
    
    /// <summary>
    /// Each value names the kind of data an attribute holds, numbered 1 to 7.
    /// </summary>
    [Guid("FFCF363C-CF87-11D3-90B4-00C04F37AA48")]
    public enum bbAttributeTypes {
        bbAttribute_TEXT = 1,
        bbAttribute_NUMBER = 2,
        bbAttribute_DATE = 3,
        bbAttribute_CURRENCY = 4,
        bbAttribute_BOOLEAN = 5,
        bbAttribute_TABLEENTRY = 6,
        bbAttribute_FUZZYDATE = 7,
    }
    
    [Guid("A5EE8B5C-D289-11D3-90B6-00C04F37AA48")]
    public enum bbBR_OperationType {
        bbbr_OpenAccount = 0,
        bbbr_OpenProject = 1,
    }

    [Guid("DB3E4C54-5DBF-41BA-8DED-86E5E481A405")]
    public enum bbBindAs {
        BindAs_String = 1,
        BindAs_Long = 2,
        BindAs_SmallInt = 3,
        BindAs_Binary = 4,
        BindAs_Memo = 5,
        BindAs_Time = 6,
        BindAs_DateTime = 7,
    }

    [Guid("FFCF3644-CF87-11D3-90B4-00C04F37AA48")]
    public enum bbBusinessRuleMsgStyle {
        bbMsgStyle_MessageBoxes = 0,
        bbMsgStyle_Grid = 1,
    }

    /// <summary>
    /// These are distinct codes, not combinable flags: 1 | 4 gives 5, the same as
    /// csrObjectVersionOutOfDate. Compare with equality, not bit tests. No member has the value 3.
    /// </summary>
    [Guid("A5EE8B56-D289-11D3-90B6-00C04F37AA48")]
    public enum bbCantSaveReasons {
        csrRecordIsLocked = 1,
        csrSecurity = 2,
        csrObjectInReadOnlyMode = 4,
        csrObjectVersionOutOfDate = 5,
    }

    /// <summary>
    /// BinaryCompare is 0, so it is also the value of a default-initialised variable of this enum.
    /// </summary>
    [Guid("29C43C51-3EA8-11D2-BCB1-00E0290E1347")]
    public enum bbCompareMethods {
        BinaryCompare = 0,
        TextCompare = 1,
    }

    /// <summary>
    /// Only one member is declared, with value 1; 0 matches no member.
    /// </summary>
    [Guid("006F6DA7-B245-4DDC-9C20-2D31CDBB62E5")]
    public enum bbDBTransactionEvents {
        bbDB_RollBack = 1,
    }
    
    /// <summary>
    /// ComImport means no .NET implementation exists here. Calls reach the COM object through a
    /// wrapper created for the Guid below. Method declaration order fixes each slot position, so
    /// reordering, inserting or removing declarations shifts every later call onto the wrong slot.
    /// </summary>
    [ComImport()]
    [Guid("D0688232-4E5F-4D13-AB67-BEF55DA34B27")]
    [ComConversionLoss()]
    [TypeLibType(4304)]
    public interface _cPYTrackForm {
        /// <summary>
        /// TypeLibFunc(1) marks these methods restricted. PreserveSig with a void return means the
        /// runtime does not turn a failing HRESULT into an exception. They hold slot positions
        /// ahead of get_TrackObject, so they must stay in this order.
        /// </summary>
        [TypeLibFunc(1)]
        [DispId(1610743808)]
        [PreserveSig()]
        void Missing7();
        [TypeLibFunc(1)]
        [DispId(1610743809)]
        [PreserveSig()]
        void Missing8();
        [TypeLibFunc(1)]
        [DispId(1610743810)]
        [PreserveSig()]
        void Missing9();
        /// <summary>
        /// The getter and setter share one DispId, the usual pairing for a COM property. The setter
        /// takes its argument by ref, so the callee may replace the caller's reference.
        /// </summary>
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_TrackObject();
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_TrackObject([In()][Out()][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oTrackObject);
        [DispId(1610809352)]
        void CloseDown();
        [DispId(1610809353)]
        void Init([In()][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// bModal defaults to false. The optional ref parameters let late-bound callers omit the
        /// centring form and the move server.
        /// </summary>
        [DispId(1610809355)]
        void ShowForm([In()][Optional()][DefaultParameterValue(false)] bool bModal, [In()][Out()][Optional()][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In()][Optional()] bool bDoNotCloseDataObject, [In()][Out()][Optional()][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// The returned bool is the callee's result for the OK/Cancel dialog.
        /// </summary>
        [DispId(1610809356)]
        bool ShowFormOKCancel([In()][Out()][Optional()][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
    
    /// <summary>
    /// DefaultMember("Item") together with DispId 0 on Item makes Item the default member for
    /// late-bound callers. Deriving from IEnumerable, with the enumerator redeclared below, lets C#
    /// foreach walk the COM collection.
    /// </summary>
    [ComImport()]
    [Guid("886632DD-7B1C-4A54-A850-33727F42DE95")]
    [TypeLibType(4304)]
    [DefaultMember("Item")]
    public interface _cPYWHStatuses : IEnumerable {
        [TypeLibFunc(1)]
        [DispId(1610743808)]
        [PreserveSig()]
        void Missing7();
        [TypeLibFunc(1)]
        [DispId(1610743809)]
        [PreserveSig()]
        void Missing8();
        [TypeLibFunc(1)]
        [DispId(1610743810)]
        [PreserveSig()]
        void Missing9();
        [DispId(1610809352)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPywhstatus Add();
        [DispId(1610809353)]
        int Count();
        /// <summary>
        /// The session context and parent are passed by ref. sState is optional and marshaled as a
        /// BSTR.
        /// </summary>
        [DispId(1610809355)]
        void Init([In()][Out()][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In()][Out()][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent, [In()][Optional()][MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// vIndex is marshaled as a VARIANT. The callee decides whether it is read as a position or
        /// a key.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPywhstatus Item([In()][MarshalAs(UnmanagedType.Struct)] object vIndex);
        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        /// <summary>
        /// DispId -4 is the standard COM enumeration identifier. The custom marshaler wraps the
        /// returned IEnumVARIANT as an IEnumerator. The new keyword hides IEnumerable.GetEnumerator
        /// so this marshaled version is the one called.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(64)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
        [DispId(1610809357)]
        void Refresh([In()][Optional()][MarshalAs(UnmanagedType.BStr)] string sState);
        /// <summary>
        /// Like Item, the argument is a VARIANT; per its parameter name it is either a status
        /// object or a key.
        /// </summary>
        [DispId(1610809360)]
        void Remove([In()][MarshalAs(UnmanagedType.Struct)] object vStatusOrKey);
        [DispId(1610809365)]
        void BeginCollectionTransaction();
        [DispId(1610809366)]
        void CommitCollectionTransaction();
        [DispId(1610809367)]
        void RollbackCollectionTransaction();
    }
    
    [ComImport()]
    [Guid("19A76979-D871-4137-B3CA-255C4ECE4147")]
    [TypeLibType(4304)]
    public interface _cPhotoForm {
        [DispId(1610809344)]
        void CloseDown();
        [DispId(1610809345)]
        void Init([In()][Out()][MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        [DispId(1610809346)]
        void ShowPhotoForm([In()][MarshalAs(UnmanagedType.Interface)] IBBDataObject oDataObject, [In()][Out()][Optional()][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
    
    /// <summary>
    /// Only twelve restricted slots are declared, with nothing callable from .NET. Their order
    /// still matters to any member appended later.
    /// </summary>
    [ComImport()]
    [Guid("1156C455-EC4D-416E-9810-35517E4D079D")]
    [TypeLibType(4304)]
    public interface _cSocTaxET_Dist {
        [TypeLibFunc(1)]
        [DispId(1610743808)]
        [PreserveSig()]
        void Missing7();
        [TypeLibFunc(1)]
        [DispId(1610743809)]
        [PreserveSig()]
        void Missing8();
        [TypeLibFunc(1)]
        [DispId(1610743810)]
        [PreserveSig()]
        void Missing9();
        [TypeLibFunc(1)]
        [DispId(1610743811)]
        [PreserveSig()]
        void Missing10();
        [TypeLibFunc(1)]
        [DispId(1610743812)]
        [PreserveSig()]
        void Missing11();
        [TypeLibFunc(1)]
        [DispId(1610743813)]
        [PreserveSig()]
        void Missing12();
        [TypeLibFunc(1)]
        [DispId(1610743814)]
        [PreserveSig()]
        void Missing13();
        [TypeLibFunc(1)]
        [DispId(1610743815)]
        [PreserveSig()]
        void Missing14();
        [TypeLibFunc(1)]
        [DispId(1610743816)]
        [PreserveSig()]
        void Missing15();
        [TypeLibFunc(1)]
        [DispId(1610743817)]
        [PreserveSig()]
        void Missing16();
        [TypeLibFunc(1)]
        [DispId(1610743818)]
        [PreserveSig()]
        void Missing17();
        [TypeLibFunc(1)]
        [DispId(1610743819)]
        [PreserveSig()]
        void Missing18();
    }
    
    /// <summary>
    /// Same shape as the interface above: twelve restricted slots with identical DispIds and no
    /// callable members.
    /// </summary>
    [ComImport()]
    [Guid("64F518EB-43E7-43BE-A7E1-0B08FF51F975")]
    [TypeLibType(4304)]
    public interface _cSocTaxWH_Dist {
        [TypeLibFunc(1)]
        [DispId(1610743808)]
        [PreserveSig()]
        void Missing7();
        [TypeLibFunc(1)]
        [DispId(1610743809)]
        [PreserveSig()]
        void Missing8();
        [TypeLibFunc(1)]
        [DispId(1610743810)]
        [PreserveSig()]
        void Missing9();
        [TypeLibFunc(1)]
        [DispId(1610743811)]
        [PreserveSig()]
        void Missing10();
        [TypeLibFunc(1)]
        [DispId(1610743812)]
        [PreserveSig()]
        void Missing11();
        [TypeLibFunc(1)]
        [DispId(1610743813)]
        [PreserveSig()]
        void Missing12();
        [TypeLibFunc(1)]
        [DispId(1610743814)]
        [PreserveSig()]
        void Missing13();
        [TypeLibFunc(1)]
        [DispId(1610743815)]
        [PreserveSig()]
        void Missing14();
        [TypeLibFunc(1)]
        [DispId(1610743816)]
        [PreserveSig()]
        void Missing15();
        [TypeLibFunc(1)]
        [DispId(1610743817)]
        [PreserveSig()]
        void Missing16();
        [TypeLibFunc(1)]
        [DispId(1610743818)]
        [PreserveSig()]
        void Missing17();
        [TypeLibFunc(1)]
        [DispId(1610743819)]
        [PreserveSig()]
        void Missing18();
    }
    
    /// <summary>
    /// Same call pattern as _cPYTrackForm, but six restricted slots come first. That places
    /// get_DeductionObject and the later methods at different slot positions.
    /// </summary>
    [ComImport()]
    [Guid("B6DF2014-A652-41E1-BF29-2241F489A871")]
    [TypeLibType(4304)]
    public interface _cpyEmpDedForm {
        [TypeLibFunc(1)]
        [DispId(1610743808)]
        [PreserveSig()]
        void Missing7();
        [TypeLibFunc(1)]
        [DispId(1610743809)]
        [PreserveSig()]
        void Missing8();
        [TypeLibFunc(1)]
        [DispId(1610743810)]
        [PreserveSig()]
        void Missing9();
        [TypeLibFunc(1)]
        [DispId(1610743811)]
        [PreserveSig()]
        void Missing10();
        [TypeLibFunc(1)]
        [DispId(1610743812)]
        [PreserveSig()]
        void Missing11();
        [TypeLibFunc(1)]
        [DispId(1610743813)]
        [PreserveSig()]
        void Missing12();
        /// <summary>
        /// The getter and setter share a DispId. The setter passes the data object by ref, so the
        /// caller's variable may be replaced by the callee.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DeductionObject();
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_DeductionObject([In()][Out()][MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oDeductionObject);
        [DispId(1610809356)]
        void CloseDown();
        /// <summary>
        /// The session context is passed by value here, whereas _cPhotoForm.Init takes it by ref.
        /// </summary>
        [DispId(1610809357)]
        void Init([In()][MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        [DispId(1610809359)]
        void ShowForm([In()][Optional()][DefaultParameterValue(false)] bool bModal, [In()][Out()][Optional()][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In()][Optional()] bool bDoNotCloseDataObject, [In()][Out()][Optional()][MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        [DispId(1610809360)]
        bool ShowFormOKCancel([In()][Out()][Optional()][MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }
}
