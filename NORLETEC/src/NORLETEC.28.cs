/*
 * Declares COM interop wrappers and enumerations in the NORLETEC namespace, with no logic in
 * managed code. Both classes are ComImport stubs: every member is extern with InternalCall, so the
 * runtime forwards each call to the COM object behind the class GUID. cSocTaxWH_DistClass exposes
 * a data object whose fields are reached by an integer field constant, through a default indexer
 * and many per-field metadata accessors. cpyEmpDedFormClass exposes a form with Init, data object
 * properties and several ShowForm variants. The enums give named integer values that travel across
 * the COM boundary as plain ints.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so late-bound callers see
    /// only the listed interfaces. Members declared here as public virtual are the ones reached
    /// through a class-typed reference.
    /// </summary>
    [Guid("6242620F-CAB8-45BA-837B-D95598D0CED5")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class cSocTaxWH_DistClass : _cSocTaxWH_Dist, cSocTaxWH_Dist, IBBPermissionInfo, IBBMetaField, IBBDataObject {
        /// <summary>
        /// DispId 0 makes this indexer the default member of IBBDataObject, so a late-bound call
        /// such as obj(field) reaches it. Values travel as object (VARIANT), so the caller casts
        /// the result to the field's real type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// This and the following Missing slots hold restricted dispatch IDs 0x60020000 through
        /// 0x6002000b in order and take no arguments. With PreserveSig and a void return, no
        /// failure code is turned into an exception. Keep the declaration order unchanged, because
        /// the position of each slot fixes the interface layout.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020000)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020001)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing8();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();

        [DispId(0x60020003)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing10();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020004)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing11();

        [DispId(0x60020005)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing12();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020006)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();

        [DispId(0x60020007)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing14();

        [DispId(0x60020008)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing15();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x60020009)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x6002000a)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing17();

        [DispId(0x6002000b)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing18();

        /// <summary>
        /// Returns whether the save is allowed. The reason and message are ref [In][Out], so the
        /// COM side can write back into the caller's variables, and the message is marshaled as a
        /// BSTR. CanBeDeleted, CanLoad and CanAdd below share this pattern; CanLoad also takes the
        /// record ID by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeSaved([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In] int lID, [In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr)] [In] [Out] [Optional] ref string sDeniedMsg);

        /// <summary>
        /// The return is marshaled as a VARIANT (UnmanagedType.Struct), so the default can be of
        /// any type the field holds, and the caller must cast it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

        /// <summary>
        /// Unlike its neighbours, this accessor is keyed by an EBBSpecialFields value rather than a
        /// field constant. It returns an int of the same type as the lFieldConstant arguments taken
        /// elsewhere in this class.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_Required([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);

        /// <summary>
        /// Takes the name as a BSTR and returns an int of the same type as the field constants that
        /// other members take. Without PreserveSig, any failure HRESULT from the COM side is raised
        /// as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([MarshalAs(UnmanagedType.BStr)] [In] string sName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);

        /// <summary>
        /// A set_ method pairs with the get_ method of the same name above it, forming one indexed
        /// COM property with lFieldConstant as the index. The UserHidden and UserLookup pairs below
        /// follow the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);

        /// <summary>
        /// Both the index and the new text cross the boundary, the text as a BSTR. Reading back
        /// through get_DisplayText uses the same field constant.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr)] [In] string __MIDL_0528);

        /// <summary>
        /// Takes no arguments and returns nothing. A failure can only reach the caller as an
        /// exception, not as a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);

        /// <summary>
        /// The bounds are 32-bit ints. A field whose range exceeds Int32 cannot be expressed
        /// exactly through this and get_MaxNumericValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);

        /// <summary>
        /// Keyed by two values, a field constant and an EBBFieldProperties member, so editability
        /// is answered per property of a field rather than per field alone.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

        /// <summary>
        /// Indexed by a child ID, not by a field constant like the surrounding accessors. The
        /// description returns as a BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_Sequence([In] int lFieldConstant);

        /// <summary>
        /// When bNonModal is omitted it defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] bool bNonModal = false);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();

        /// <summary>
        /// Flagged as restricted and hidden in the type library, so object browsers hide it,
        /// although the managed method remains public.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden)]
        public virtual extern void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);

        /// <summary>
        /// This and the two methods after it take no arguments. Any state that links a begin call
        /// to its commit or rollback lives in the COM object, not in this wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();
    }
    
    /// <summary>
    /// FCanCreate marks the class as creatable from its GUID. Several interface members are
    /// declared twice, once as public virtual for the class's own interface and once as an explicit
    /// IBBUIForm implementation, so the method that runs depends on the static type of the
    /// reference.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("FD30B485-7991-4859-A7AC-EC8EB3EE6E9A")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class cpyEmpDedFormClass : _cpyEmpDedForm, cpyEmpDedForm, IBBUIForm, IBBPropBag {

        /// <summary>
        /// Restricted dispatch slots 0x60020000 through 0x60020005 occupy the first six positions;
        /// as in the data object class, PreserveSig with a void return means no failure code
        /// becomes an exception.
        /// </summary>
        [DispId(0x60020000)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020001)]
        public virtual extern void Missing8();

        [DispId(0x60020002)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();

        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(0x60020003)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing10();

        [DispId(0x60020004)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing11();

        [DispId(0x60020005)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing12();

        /// <summary>
        /// The getter and the setter below share DispId 0x68030006, which makes them the two halves
        /// of one dispatch property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030006)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_DeductionObject();

        /// <summary>
        /// The value is passed by ref, so the caller must supply a variable rather than an
        /// expression. The COM side may replace the reference the caller holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030006)]
        [SpecialName]
        public virtual extern void set_DeductionObject([MarshalAs(UnmanagedType.Interface)] [In] [Out] ref IBBDataObject __MIDL_4565);

        /// <summary>
        /// Reached through a class-typed or public-interface reference; a call through an IBBUIForm
        /// reference goes to the explicit IBBUIForm.CloseDown instead.
        /// </summary>
        [DispId(0x6003000c)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CloseDown();

        /// <summary>
        /// Takes the session context by value. The overload further down takes it by ref, so C#
        /// chooses between them by whether the caller writes ref.
        /// </summary>
        [DispId(0x6003000d)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([MarshalAs(UnmanagedType.Interface)] [In] IBBSessionContext oSC);

        /// <summary>
        /// bModal defaults to false through DefaultParameterValue. oFormToCenterOn travels as
        /// IDispatch, and both ref parameters can be written back by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003000f)]
        public virtual extern void ShowForm([In] [Optional] [DefaultParameterValue(false)] bool bModal, [MarshalAs(UnmanagedType.IDispatch)] [In] [Out] [Optional] ref object oFormToCenterOn, [In] [Optional] bool bDoNotCloseDataObject, [MarshalAs(UnmanagedType.Interface)] [In] [Out] [Optional] ref IBBMoveServer oMoveServer);

        /// <summary>
        /// Returns a bool from the COM side; unlike ShowForm, it takes only the object to center
        /// on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030010)]
        public virtual extern bool ShowFormOKCancel([MarshalAs(UnmanagedType.IDispatch)] [In] [Out] [Optional] ref object oFormToCenterOn);

        /// <summary>
        /// Carries no DispId attribute, unlike the DeductionObject pair; the getter and
        /// set_DataObject together form the DataObject property.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern IBBDataObject get_DataObject();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_DataObject([MarshalAs(UnmanagedType.Interface)] [In] [Out] ref IBBDataObject __MIDL_0637);

        /// <summary>
        /// An explicit implementation, so it is callable only through an IBBUIForm reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.CloseDown();

        /// <summary>
        /// The by-ref overload of Init; the COM side may write back into the caller's context
        /// variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([MarshalAs(UnmanagedType.Interface)] [In] [Out] ref IBBSessionContext oSC);

        /// <summary>
        /// Same signature as the public ShowForm, reached only through IBBUIForm.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.ShowForm([In] [Optional] [DefaultParameterValue(false)] bool bModal, [MarshalAs(UnmanagedType.IDispatch)] [In] [Out] [Optional] ref object oFormToCenterOn, [In] [Optional] bool bDoNotCloseDataObject, [MarshalAs(UnmanagedType.Interface)] [In] [Out] [Optional] ref IBBMoveServer oMoveServer);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBUIForm.ShowFormOKCancel([MarshalAs(UnmanagedType.IDispatch)] [In] [Out] [Optional] ref object oFormToCenterOn);

        /// <summary>
        /// Returns a bool and takes only the object to center on, the same parameter shape as
        /// ShowFormOKCancel.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool ShowFormDeleteOnly([MarshalAs(UnmanagedType.IDispatch)] [In] [Out] [Optional] ref object oFormToCenterOn);

        /// <summary>
        /// Takes no arguments and returns nothing; whatever state it affects is held in the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Reset();
    }
    
    /// <summary>
    /// Members start at 1, so default(eARAALegendItems), which is 0, matches no named member. The
    /// same holds for the other legend enums that follow.
    /// </summary>
    [Guid("8EAA3B03-3E56-4696-8AFE-BE6900322201")]
    public enum eARAALegendItems {
        
        ARAALegendItemsPrimary = 1,
        
        ARAALegendItemsShip_to = 2,
        
        ARAALegendItemsBill_to = 3,
    }
    
    [Guid("C72D5D52-0466-4F78-AEC7-792252E0D46E")]
    public enum eARCRALegendItems {
        
        ARCRALegendItemsStatus = 1,
        
        ARCRALegendItemsMiscellaneous_entries = 2,
        
        ARCRALegendItemsPrint_status = 3,
    }
    
    [Guid("70AF47A9-A4C0-437C-8DA2-3C623C5EBBA3")]
    public enum eARIALegendItems {
        
        ARIALegendItemsStatus = 1,
        
        ARIALegendItemsPrint_Status = 2,
    }
    
    [Guid("AFC04971-C8E1-4C72-B850-87D2113DF985")]
    public enum eARRIALegendItems {
        
        ARRIALegendItemsType = 1,
        
        ARRIALegendItemsStatus = 2,
        
        ARRIALegendItemsActiveInactive = 3,
        
        ARRIALegendItemsMiscellaneous_Entries = 4,
    }
    
    [Guid("26E1AA39-CAEA-4BCB-961E-D67C6ABAD121")]
    public enum eARRefALegendItems {
        
        ARRefALegendItemsStatus = 1,
    }
    
    /// <summary>
    /// The two child kinds are numbered 1 and 2; a zero value names neither.
    /// </summary>
    [Guid("95144AE0-4A0D-4FE7-AA09-85A7DC71A71A")]
    public enum eARTransactionChildren {
        
        ARTRANSACTIONS_child_OWNERASSIGNEDDISTRIBUTION = 1,
        
        ARTRANSACTIONS_child_GLDistribution = 2,
    }
    
    [Guid("7251BF02-29FC-44C9-8C30-697B4C6F0BA3")]
    public enum eApplicationListItemsRules {
        
        ApplicationListItem_Warning_CreditGenerated = 1,
    }
    
    /// <summary>
    /// Both members equal 1, so this enum holds a single distinct value.
    /// </summary>
    [Guid("DB1F9CDC-FDE7-4C1E-AEC2-EAB7C9DC39EE")]
    public enum eAssetListPrefMiscEnt {
        
        TransactionActivityMisc = 1,
        
        /// <summary>
        /// Because it shares the value 1 with TransactionActivityMisc, a switch cannot hold case
        /// labels for both members, and converting 1 back to a name may yield either of them.
        /// </summary>
        TransactionActivityMiscMax = 1,
    }
    
    /// <summary>
    /// Values run from 1 to 3, with Max repeating the last one so that a loop from 1 to
    /// TransactionActivityPostMax visits each status once.
    /// </summary>
    [Guid("48C36EF5-CB30-474D-B2E1-3D3B0987B3DF")]
    public enum eAssetListPrefPostStatus {
        
        TransactionActivityPostDoNotPost = 1,
        
        TransactionActivityPostPosted = 2,
        
        TransactionActivityPostNotYetPosted = 3,
        
        /// <summary>
        /// Equal to TransactionActivityPostNotYetPosted, so it adds no new status and only marks
        /// the upper bound.
        /// </summary>
        TransactionActivityPostMax = 3,
    }
    
    /// <summary>
    /// Numbered densely from 0 to 18, so default(eBBHostedDocRequests) is eBBReq_InitVBA, and any
    /// int from 0 to 18 casts to a named member.
    /// </summary>
    [Guid("D9A57069-1C62-11D4-BED6-00E0290ECEF9")]
    public enum eBBHostedDocRequests {
        
        eBBReq_InitVBA = 0,
        
        eBBReq_InitOLEDrag = 1,
        
        eBBReq_ProgressMax = 2,
        
        eBBReq_ProgressPos = 3,
        
        eBBReq_RefreshHeader = 4,
        
        eBBReq_StatusMsg = 5,
        
        eBBReq_GetHwnd = 6,
        
        eBBReq_HTMLTip = 7,
        
        eBBReq_GetFriendlyImage = 8,
        
        eBBReq_GetFriendlyText = 9,
        
        eBBReq_SetHelpFile = 10,
        
        eBBReq_SetHelpContextID = 11,
        
        eBBReq_GetHelpFile = 12,
        
        eBBReq_GetHelpContextID = 13,
        
        eBBReq_GetLinkData = 14,
        
        eBBReq_ReloadActiveSystem = 15,
        
        eBBReq_Shutdown = 16,
        
        eBBReq_ShowHideShortcutImgs = 17,
        
        eBBReq_SetHTMLPath = 18,
    }
    
    /// <summary>
    /// Only the values 0 and 1 are named; the default value 0 is eBBTyp_HTML.
    /// </summary>
    [Guid("D9A57068-1C62-11D4-BED6-00E0290ECEF9")]
    public enum eBBHostedDocumentTypes {
        
        eBBTyp_HTML = 0,
        
        eBBTyp_AxDoc = 1,
    }
}
