/*
 * Declares managed views of several COM interfaces so .NET code can call a COM component through
 * runtime-callable wrappers; no behaviour lives here, and every call is forwarded to the COM
 * object. The interfaces refer to one another: IBBMetaProvider hands out an IBBMetaField,
 * IBBMiscUI dialogs take IBBDataObject, IBBMetaField and IBBMoveServer references, and
 * IBBMoveServer answers record-navigation queries for the IBBMoveClient passed in. An
 * IBBSessionContext reaches the components through their Init methods. The GUIDs, DispIds and
 * member order must match the COM type library exactly, because casting to an interface queries
 * for its GUID and calls are bound by slot order and dispatch id.
 */
namespace NORLETEC {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Read-only description of one field. Every member is a getter only, so managed code can read
    /// these values but cannot change them through this interface.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("693AC1AC-BDF3-11DB-8314-0800200C9A66")]
    public interface IBBMetaInfo {
        
        /// <summary>
        /// The same DispId sits on the property and its accessor so late-bound and early-bound
        /// callers reach the same entry; the two must stay equal.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        object DefaultValue {
            // UnmanagedType.Struct marshals the object as a VARIANT, so the returned value can be
            // a number, string, null or another variant type, and callers must test the runtime
            // type before casting.
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// The EFormatDescriptors enum crosses the boundary as its underlying integer, so a value
        /// the enum does not name can still arrive and be held without error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        EFormatDescriptors FormatDescriptor {
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            get;
        }
        
        /// <summary>
        /// Plain int getters such as this one need no MarshalAs attribute, because a 32-bit integer
        /// has the same layout on both sides.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int MaxFieldLength {
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int TableNumber {
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        string Name {
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        bool Required {
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            get;
        }
        
        /// <summary>
        /// The minimum and maximum come back as two separate calls, and nothing here checks that
        /// the first is not greater than the second.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        int MinNumericValue {
            [System.Runtime.InteropServices.DispIdAttribute(7)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        int MaxNumericValue {
            [System.Runtime.InteropServices.DispIdAttribute(8)]
            get;
        }
        
        /// <summary>
        /// No member uses DispId 9. The ids need not be contiguous; they only have to match the
        /// library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        bool TableUsesShortDescription {
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        bool ValidForSystem {
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        bool ValidForObjectState {
            [System.Runtime.InteropServices.DispIdAttribute(12)]
            get;
        }
        
        /// <summary>
        /// The bbSearchTypes value returned here has the same type as the lSearchType argument of
        /// IBBMiscUI.PromptForDataObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        bbSearchTypes FieldSearchType {
            [System.Runtime.InteropServices.DispIdAttribute(13)]
            get;
        }
    }

    /// <summary>
    /// Lifecycle and access to one metadata object. Members are declared in vtable order, not
    /// DispId order; moving a member shifts every later slot and sends calls to the wrong method.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("E5A4B1C4-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBMetaProvider {
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        void CloseDown();
        
        /// <summary>
        /// oSC is In/Out by ref, so the component may replace the caller's session-context
        /// reference, and the caller's variable then points at whatever came back. lMetaConst
        /// selects which metadata object this provider serves.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        void Init([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC, [System.Runtime.InteropServices.InAttribute()] bbMetaObjects lMetaConst);
        
        /// <summary>
        /// Returns an interface pointer that the runtime wraps. Successive reads may or may not
        /// return the same wrapper, so compare results by behaviour rather than by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        IBBMetaField MetaObject {
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        IBBTopObject TopParent {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The only writable member here. Its getter and setter share one DispId, which is how COM
        /// pairs a property's get and put.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        bool OverrideSessionContext {
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }

    /// <summary>
    /// Entry points into dialogs and viewers of the COM component. Several methods take IDispatch
    /// or interface references by ref, so the component may hand back a different object in the
    /// caller's variable.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("E5A4B1B5-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBMiscUI {
        
        /// <summary>
        /// Session context is passed by ref as in IBBMetaProvider.Init, with the same consequence
        /// that the caller's reference may be swapped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        void Init([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSC);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void CloseDown();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        void ShowMiscForm([System.Runtime.InteropServices.InAttribute()] bbMiscForm lForm);
        
        /// <summary>
        /// bNonModal has a declared default of false, so a C# caller that omits it gets the modal
        /// behaviour the component associates with false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        void ShowDataObjectViewer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBDataObject DataObject, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bNonModal);
        
        /// <summary>
        /// Unlike ShowDataObjectViewer, the object argument here is ref In/Out, so a variable and
        /// not a plain expression must be passed, and it may be replaced on return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        void ShowMetaObjectViewer([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMetaField oMetaObject, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bNonModal);
        
        /// <summary>
        /// sSQL is both optional and ref. An omitted argument reaches the component as an absent
        /// value, while a supplied string may be overwritten with the text the component returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
        void ShowSQLDebugger([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSQL, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bNonModal);
        
        /// <summary>
        /// Returns an int and not an object, so the caller gets only a number and must fetch
        /// anything further through other calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        int PromptForDataObject([System.Runtime.InteropServices.InAttribute()] bbSearchTypes lSearchType, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sObjectNameCaption, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDescriptionCaption);
        
        /// <summary>
        /// The bool return reports the outcome, while sFoundName and lFoundID are ref In/Out and
        /// carry the found name and id back through the caller's variables. bPromptIfNoMatch
        /// defaults to true, so omitting it is not the same as passing false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        bool QuickFind([System.Runtime.InteropServices.InAttribute()] bbDataObjConstants lObjectType, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sSearchString, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sFoundName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int lFoundID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bPromptIfNoMatch);
        
        /// <summary>
        /// MainFrm is marshalled as IDispatch, so any COM-visible object can be passed; the callee
        /// sees only its dispatch interface, not its managed type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void ShowPassword([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object MainFrm);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void ShowAboutDialog([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object App);
        
        /// <summary>
        /// Trailing parameters are Optional without declared defaults, so omitted value types
        /// arrive as 0 or false: for example an omitted lCallingHwnd is 0 and bDeleteOnly is false.
        /// The eCheckPermissionInfo parameter shares its name with its enum type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void ShowUIForDataObject([System.Runtime.InteropServices.InAttribute()] bbDataObjConstants lDataObjectType, [System.Runtime.InteropServices.InAttribute()] int lID, [System.Runtime.InteropServices.InAttribute()] bool bModal, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int lCallingHwnd, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object FormToCenterOn, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] eCheckPermissionInfo eCheckPermissionInfo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] bool bDeleteOnly);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        void ShowPrintSetup([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object FormToCenterOn);
        
        /// <summary>
        /// lMsgStyle defaults to bbBusinessRuleMsgStyle.bbMsgStyle_MessageBoxes, so callers passing
        /// only the id and operation get that style.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void ShowBusRuleMsgs([System.Runtime.InteropServices.InAttribute()] int lConstitID, [System.Runtime.InteropServices.InAttribute()] bbBR_OperationType lBusinessRuleOperation, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(bbBusinessRuleMsgStyle.bbMsgStyle_MessageBoxes)] bbBusinessRuleMsgStyle lMsgStyle);
        
        /// <summary>
        /// Takes the data object itself by ref instead of a type plus id as in ShowUIForDataObject,
        /// and drops the permission argument while keeping the other optional trailing parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void ShowUIForDataObjectO([System.Runtime.InteropServices.InAttribute()] bbDataObjConstants lDataObjectType, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject o, [System.Runtime.InteropServices.InAttribute()] bool bModal, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int lCallingHwnd, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object FormToCenterOn, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] bool bDeleteOnly);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        int SelectCompany();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        void ShowDataObjectViewer2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject oDataObject);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        void ShowDataObjectCollection([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBUICollection oCollection);
        
        /// <summary>
        /// Same parameters as ShowUIForDataObjectO, with one more optional bool at the end. Placing
        /// it last keeps earlier slots and argument positions unchanged, so a further variant
        /// belongs after it too.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        void ShowUIForDataObjectO2([System.Runtime.InteropServices.InAttribute()] bbDataObjConstants lDataObjectType, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBDataObject o, [System.Runtime.InteropServices.InAttribute()] bool bModal, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int lCallingHwnd, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oFormToCenterOn, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] bool bDeleteOnly, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] bool bCloseDownDataObject);
    }
    
    /// <summary>
    /// Per-user preference set for one module, read through indexed accessors. Several indexed
    /// properties appear as explicit get_/set_ methods because C# allows only one indexer per
    /// interface.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("E5A4B1D3-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBModulePreference {
        
        /// <summary>
        /// Load and Save take no arguments, so what they read or write depends entirely on the
        /// state the component holds, including the session and user given to Init.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void Load();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void Save();
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        int NumPrefs {
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            get;
        }
        
        /// <summary>
        /// The single C# indexer is exported under the name PropertyName, so other COM languages
        /// see a property of that name and not Item. Its int lIndex is not range-checked on the
        /// managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [System.Runtime.CompilerServices.IndexerName("PropertyName")]
        string this[[System.Runtime.InteropServices.InAttribute()] int lIndex] {
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// A parameterized COM property shown as a method. Its DispId is the property's id, so
        /// late-bound callers use it as a property read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_PropertyDesc([System.Runtime.InteropServices.InAttribute()] int lIndex);
        
        /// <summary>
        /// bForDisplay selects between two forms of the choices; both come back inside one VARIANT,
        /// so the caller must inspect what it received.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_PropertyChoices([System.Runtime.InteropServices.InAttribute()] int lIndex, [System.Runtime.InteropServices.InAttribute()] bool bForDisplay);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_PropertyDefault([System.Runtime.InteropServices.InAttribute()] int lIndex);
        
        /// <summary>
        /// get_Fields and set_Fields share DispId 1745027075, making them the get and put halves of
        /// one indexed property; keep them paired if either changes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_Fields([System.Runtime.InteropServices.InAttribute()] int lIndex);
        
        /// <summary>
        /// The new value is passed by ref as a VARIANT, so a variable is required, and the
        /// component could write a value back into it. The parameter keeps its generated name
        /// __MIDL_0761.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        void set_Fields([System.Runtime.InteropServices.InAttribute()] int lIndex, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object __MIDL_0761);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        int ModuleNumber {
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            get;
        }
        
        /// <summary>
        /// Returns a plain int per index, so any cell-type codes are numbers the caller must
        /// interpret.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        int get_PropertyCellType([System.Runtime.InteropServices.InAttribute()] int lIndex);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        int UsersID {
            [System.Runtime.InteropServices.DispIdAttribute(1745027090)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void Validate();
        
        /// <summary>
        /// Read-write flag. A caller can clear it by setting false, so it reports only what the
        /// component and callers have set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        bool Dirty {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Get and set move a VARIANT in both directions, so any variant-compatible value can be
        /// stored, and the caller must inspect what is read back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        object State {
            [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1745027089)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void CloseDown();
        
        /// <summary>
        /// Maps an index and an int to a string. get_DisplayTextTranslated below takes the opposite
        /// direction, index and string to int; neither signature guarantees that one undoes the
        /// other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_DataValueTranslated([System.Runtime.InteropServices.InAttribute()] int lIndex, [System.Runtime.InteropServices.InAttribute()] int lDataValue);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        int get_DisplayTextTranslated([System.Runtime.InteropServices.InAttribute()] int lIndex, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDisplayText);
        
        /// <summary>
        /// lUserID and bResolveRelativeSettings are Optional with no declared default, so omitting
        /// them sends 0 and false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        void Init([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int lUserID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] bool bResolveRelativeSettings);
        
        /// <summary>
        /// Takes another IBBModulePreference as a plain In interface, so the source reference is
        /// not replaced. Which direction the values flow is decided by the component, not by this
        /// declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        void CopyPreference([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBModulePreference oModulePreference);
    }

    /// <summary>
    /// Callback side of record navigation: a client is registered with an IBBMoveServer and passed
    /// back into each of the server's record getters.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("E5A4B1CD-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBMoveClient {
        
        /// <summary>
        /// Returns an interface reference, so each read may produce a wrapper around whatever
        /// object the client currently holds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        IBBDataObject CurrentDataObject {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void EnableMoveButtons();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        void SwitchToDefaultServer();
    }

    /// <summary>
    /// Navigation source shared by clients. Every record getter takes the asking IBBMoveClient, so
    /// the result can differ per client. AddClient and RemoveClient change the set of clients the
    /// server tracks.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("E5A4B1CE-D001-11D3-90B5-00C04F37AA48")]
    public interface IBBMoveServer {
        
        /// <summary>
        /// The client is passed In only, so the server holds its own reference and the caller's
        /// variable is untouched. Pairing each AddClient with a RemoveClient lets the server drop
        /// that reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void AddClient([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void RemoveClient([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        /// <summary>
        /// A parameterized property shown as a method, with one DispId per navigation getter; these
        /// must keep their library values and vtable positions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        bool get_EnableMovePrevious([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        int get_FirstRecord([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        /// <summary>
        /// Unlike the other Init methods, oSC is In only, so the caller's session reference is not
        /// replaced. The optional lDataObjectType arrives as 0 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void Init([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBSessionContext oSC, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] bbDataObjConstants lDataObjectType);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        int get_LastRecord([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        int get_NextRecord([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        int get_PreviousRecord([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] IBBMoveClient oMoveClient);
        
        /// <summary>
        /// Unlike the getters, takes no client, so it is addressed to the server as a whole.
        /// bRefresh is passed alongside the key in the same call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        void Highlight([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sKey, [System.Runtime.InteropServices.InAttribute()] bool bRefresh);
    }
}
