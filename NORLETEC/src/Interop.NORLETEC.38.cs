#pragma warning disable 108
#pragma warning disable 114

namespace NORLETEC {
    /// <summary>
    /// ComImport and Guid bind this interface to an existing COM interface identifier, so the Guid
    /// must stay exactly as written. TypeLibType 4288 is the TypeLibTypeFlags sum FDispatchable
    /// (4096), FNonExtensible (128) and FDual (64). With no InterfaceType attribute, a ComImport
    /// interface is treated as dual. Members are then reached by vtable slot in declaration order
    /// as well as by DispId, so reordering, inserting or removing a member shifts every later slot
    /// and sends calls to the wrong method.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("F3561634-9822-49B8-A49E-9A90CD5F0ABC")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBEAStudentCoursesEx {
        
        /// <summary>
        /// Takes and returns nothing, so whatever it changes is held inside the COM object; callers
        /// see the effect only through other members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        void DeleteRemovedItems();
        
        /// <summary>
        /// Comes back as a BSTR, which the interop marshaler turns into a managed string and frees.
        /// The layout of the text is set entirely by the COM implementation.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DeletedItems();
        
        /// <summary>
        /// The get and set accessors repeat the property's DispId 3, which is how IDispatch treats
        /// them as one property. In COM interop a bool is marshaled by default as a VARIANT_BOOL.
        /// The In attribute on the setter marks its value as flowing into COM only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        bool UseNCExceptions {
            [global::System.Runtime.InteropServices.DispIdAttribute(3)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(3)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        bool IgnoreTryRules {
            [global::System.Runtime.InteropServices.DispIdAttribute(4)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(4)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// An int here is a 32-bit COM long; the declaration places no range or sign limit on it,
        /// so any bounds checking is up to the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        int MaxRequestsAllowed {
            [global::System.Runtime.InteropServices.DispIdAttribute(5)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(5)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(6)]
        bool WebOverride {
            [global::System.Runtime.InteropServices.DispIdAttribute(6)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(6)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(7)]
        bool UseBulkLocking {
            [global::System.Runtime.InteropServices.DispIdAttribute(7)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(7)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(8)]
        int NCExceptionsToCheck {
            [global::System.Runtime.InteropServices.DispIdAttribute(8)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(8)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// All three arguments flow into COM only. The EST_EAGender enum is passed as its
        /// underlying integer, so that enum's numeric values must keep matching the type library.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        void SetSingleSchool(
                    [global::System.Runtime.InteropServices.InAttribute()] bool bIsSingleSchool, 
                    [global::System.Runtime.InteropServices.InAttribute()] EST_EAGender lGender, 
                    [global::System.Runtime.InteropServices.InAttribute()] int lSchoolID);
        
        /// <summary>
        /// UnmanagedType.Interface sends the IBBDataObject interface pointer itself, not an
        /// IDispatch or IUnknown pointer. The argument must therefore be an object that exposes
        /// IBBDataObject.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(10)]
        bool DoesSimilarRequestExist([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] IBBDataObject oRequest);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(11)]
        int NCMaxClassesPerTerm {
            [global::System.Runtime.InteropServices.DispIdAttribute(11)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(11)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(12)]
        bool SkipCourseRuleDeletion {
            [global::System.Runtime.InteropServices.DispIdAttribute(12)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(12)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(13)]
        bool SkipCourseRuleValidation {
            [global::System.Runtime.InteropServices.DispIdAttribute(13)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(13)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Enum-typed property: the get and set accessors exchange the underlying integer of
        /// eDeferredLockStatus, so unknown numbers from COM arrive as enum values without a named
        /// member.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(14)]
        eDeferredLockStatus DeferredLockStatus {
            [global::System.Runtime.InteropServices.DispIdAttribute(14)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(14)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// The returned interface pointer is wrapped in a runtime callable wrapper typed as
        /// IBBTopObject. A null pointer from COM becomes null in C#, so callers should check before
        /// use.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(15)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        IBBTopObject GetCourseByCourseIDForMultiRule([global::System.Runtime.InteropServices.InAttribute()] int lCourseID);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(16)]
        EST_EANCDisplayCoursesUsing NCDisplayCourseUsing {
            [global::System.Runtime.InteropServices.DispIdAttribute(16)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(16)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(17)]
        bool SkipClassSizeValidation {
            [global::System.Runtime.InteropServices.DispIdAttribute(17)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(17)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Only oSessionContext is required. oParent is marked Optional with no default, so C#
        /// callers may leave it out. The other four parameters carry C# defaults: 0, false, false
        /// and the Requests collection type. The compiler writes these defaults into each call site
        /// that omits them, so changing a default here affects only code compiled afterwards.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(18)]
        void Init([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] IBBSessionContext oSessionContext, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] IBBDataObject oParent, [global::System.Runtime.InteropServices.InAttribute()] int lSessionID = 0, [global::System.Runtime.InteropServices.InAttribute()] bool bReadOnlyMode = false, [global::System.Runtime.InteropServices.InAttribute()] bool bUseDataObjectCursor = false, 
                    [global::System.Runtime.InteropServices.InAttribute()] EST_EAStudentCourseCollectionType eStudentCourseCollectionType = EST_EAStudentCourseCollectionType.staticentry_EAStudentCourseCollectionType_Requests);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(19)]
        EST_EAStudentCourseCollectionType StudentCourseCollectionType {
            [global::System.Runtime.InteropServices.DispIdAttribute(19)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(19)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(20)]
        bool SkipTargetClassSizeValidation {
            [global::System.Runtime.InteropServices.DispIdAttribute(20)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(20)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(21)]
        EST_EANCStudentsCan NCStudentsCan {
            [global::System.Runtime.InteropServices.DispIdAttribute(21)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(21)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// The credit total comes back as a BSTR string, not a number, so callers must convert it
        /// themselves. bForWaitlist and bPerClasses default to false at the call site, so a
        /// three-argument call such as (studentId, sessionId, true) passes false for both.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(22)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TotalCreditsRequestedInCollection(
                    [global::System.Runtime.InteropServices.InAttribute()] int lEA7StudentID, 
                    [global::System.Runtime.InteropServices.InAttribute()] int lEA7SessionsID, 
                    [global::System.Runtime.InteropServices.InAttribute()] bool bEnroll, 
                    [global::System.Runtime.InteropServices.InAttribute()] bool bForWaitlist = false, 
                    [global::System.Runtime.InteropServices.InAttribute()] bool bPerClasses = false);
        
        /// <summary>
        /// Read-only: only a getter is declared, so the collection object can be read and used but
        /// not replaced through this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(23)]
        IBBStandardCollection DroppedClasses {
            [global::System.Runtime.InteropServices.DispIdAttribute(23)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(24)]
        bool FAWebMode {
            [global::System.Runtime.InteropServices.DispIdAttribute(24)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(24)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
    /// <summary>
    /// Same binding rules as the other interfaces: a fixed Guid, dual and dispatchable flags, and
    /// one method whose vtable slot follows the inherited IDispatch methods.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("2CE4AF09-4599-4A33-AE07-3F0DC748B559")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBEATimetableObjectEx {
        
        /// <summary>
        /// The DispId must equal the number in the type library, because late-bound callers find
        /// the method by it. The single int argument flows into COM only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void SynchronizeRemainingDays([global::System.Runtime.InteropServices.InAttribute()] int lEA7CycleDaysID);
    }
    /// <summary>
    /// Members here are not declared in DispId order. For example, ErrorDescription (1745027076)
    /// comes before InvalidField (1745027075), and Clear sits between ErrorNumber and InvalidRule.
    /// Vtable slots follow declaration order, not these numbers, so keep the order as it is.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("E5A4B18F-D001-11D3-90B5-00C04F37AA48")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBErrorObject {
        
        /// <summary>
        /// String property marshaled as BSTR in both directions; the setter's In attribute means
        /// the COM object receives the text but does not hand a changed value back through the
        /// argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        string ErrorDescription {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        int InvalidField {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// InvalidObject uses Interface marshaling, while InvalidGenericObject below uses
        /// IDispatch. A value stored here must expose IBBDataObject, whereas InvalidGenericObject
        /// accepts any object reachable through IDispatch.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        IBBDataObject InvalidObject {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        EBBErrorCodes ErrorNumber {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        void Clear();
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        int InvalidRule {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Obj is In, Out and Optional, marshaled as an IDispatch pointer, so the COM method may
        /// replace the reference and the caller sees the new value after return. Because the
        /// interface is ComImport, C# lets callers pass a value without the ref keyword. In that
        /// case a temporary receives anything written back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        void RaiseGenericError(
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sDescription, 
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Obj);
        
        /// <summary>
        /// Takes an EBBErrorCodes value, passed as its integer, and returns BSTR text; the wording
        /// comes from the COM implementation.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string TranslateError([global::System.Runtime.InteropServices.InAttribute()] EBBErrorCodes lErrorNumber);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        IBBMetaField InvalidMetaObject {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Marshaled as IDispatch in both accessors, so only objects that can be handed over as
        /// IDispatch can be stored, and values read back are late-bound wrappers.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        object InvalidGenericObject {
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }
    }
    /// <summary>
    /// A managed class can implement this interface to be handed to IBBEventProvider. Because it is
    /// ComImport with a fixed Guid, the COM side recognises the implementation by that interface
    /// identifier, so the Guid and member signature must not change.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("34037381-A9B3-11D4-A6FF-00B0D0273C9F")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBEventHandler {
        
        /// <summary>
        /// oProvider is passed by ref as an IDispatch pointer, and sEventName as a BSTR. vParams is
        /// an object array, which by default is marshaled as a SAFEARRAY of VARIANT. Being In and
        /// Out by ref, an implementation may change elements or replace the whole array, and the
        /// caller receives the result on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        void EventFired(
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oProvider, 
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sEventName, 
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref object[] vParams);
    }
    /// <summary>
    /// Both methods take the handler by ref with In and Out, so the callee may write a different
    /// reference back into the caller's variable; callers that reuse the variable afterwards should
    /// not assume it is unchanged.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("34037383-A9B3-11D4-A6FF-00B0D0273C9F")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBEventProvider {
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        void AddHandler([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBEventHandler oHandler);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void RemoveHandler([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref IBBEventHandler oHandler);
    }
    /// <summary>
    /// Besides plain methods and properties, this interface shows three special cases. FilterHelper
    /// is hidden from type-library browsers. Dirty can be set but not read. Fields is exposed both
    /// as an indexer named StaticEntryField and as explicit get_Fields and set_Fields methods.
    /// Members are reached by vtable position as well as DispId, so their order matters.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("3B137C98-FE19-434B-8D59-1D55BF4211E7")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBExport {
        
        /// <summary>
        /// oCallback may be omitted. lPreviewSize defaults to 10 at the call site when left out,
        /// and the path or content of the returned string is decided by the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809420)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPreviewWordMergeFile(
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] IBBProcessCallback oCallback, 
                    [global::System.Runtime.InteropServices.InAttribute()] int lPreviewSize = 10);
        
        /// <summary>
        /// The result is marshaled as IDispatch and typed as object, so callers must cast it to a
        /// known interface or call it late-bound, for example through dynamic.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809421)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object ConditionalMergeDocs();
        
        /// <summary>
        /// These three lookups link a flat-file offset to an export field object, a field name, or
        /// back from a name to an offset. What each returns for an unknown offset or name is
        /// decided by the COM implementation.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object GetExportFieldByFlatFileOffset([global::System.Runtime.InteropServices.InAttribute()] int lOffset);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809423)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFlatFileFieldNameFromOffset([global::System.Runtime.InteropServices.InAttribute()] int lOffset);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        int GetFlatFileOffsetFromFieldName([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sFieldname);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809427)]
        string FileName {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809427)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809427)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809428)]
        object FilterHelper {
            // TypeLibFunc 64 is TypeLibFuncFlags.FHidden: the getter is hidden from type-library
            // browsers but can still be called from C#. It returns an IDispatch-wrapped object.
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809428)]
            [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809429)]
        void ExportData([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] IBBProcessCallback oCallback);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
        string ExportType {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Get-only int; the COM object alone sets it, and the declaration gives no mapping from
        /// its numbers to formats.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809431)]
        int ExportFormat {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809431)]
            get;
        }
        
        /// <summary>
        /// Only a setter is declared, so C# code can mark the export dirty but has no way to read
        /// the flag back through this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809432)]
        bool Dirty {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809432)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// IndexerName makes the compiler emit the accessors as get_StaticEntryField and
        /// set_StaticEntryField instead of get_Item and set_Item. C# callers still use brackets, as
        /// in export[someField] = 5. The eEXPORTFields key is passed as its integer value.
        /// </summary>
        [global::System.Runtime.CompilerServices.IndexerName("StaticEntryField")]
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
        int this[[global::System.Runtime.InteropServices.InAttribute()] eEXPORTFields lFieldConstant] {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
            get;
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809433)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// UnmanagedType.Struct on an object means a VARIANT, so the value may be a string, number,
        /// null or other VARIANT type, and callers must check its runtime type. C# allows only
        /// indexers as parameterized properties, and this interface's indexer is already
        /// StaticEntryField. That is why Fields appears as two methods sharing DispId 1610809434.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_Fields([global::System.Runtime.InteropServices.InAttribute()] eEXPORTFields lFieldConstant);
        
        /// <summary>
        /// The value, named __MIDL_2463 as declared, is marshaled as a VARIANT, so any
        /// VARIANT-compatible managed value can be stored for the given eEXPORTFields key.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809434)]
        void set_Fields(
                    [global::System.Runtime.InteropServices.InAttribute()] eEXPORTFields lFieldConstant, 
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object __MIDL_2463);
        
        /// <summary>
        /// Get-only count supplied by the COM object; nothing here guarantees it matches the rows
        /// ExportData actually writes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809435)]
        int EstimatedRows {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809435)]
            get;
        }
        
        /// <summary>
        /// Get-only flags computed by the COM object; the interface itself does not block
        /// ExportData when they are false, so callers that rely on them must check them first.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809436)]
        bool ThisUserCanRun {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809436)]
            get;
        }
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809437)]
        bool UserHasRightsToAllFields {
            [global::System.Runtime.InteropServices.DispIdAttribute(1610809437)]
            get;
        }
    }
    /// <summary>
    /// Two methods with the same dual, dispatchable binding as the rest of the file; their DispIds
    /// and declaration order must stay aligned with the type library.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("F3E6A7C4-F2F2-4E9D-A05E-8312641BCFC9")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface IBBExportCriteriaDetails {
        
        /// <summary>
        /// The ExportCriteriaTypes value is passed as its integer, and sValueSet as a BSTR. Both
        /// flow into COM only, so nothing is returned about which values were removed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        void RemovePropertyValues(
                    [global::System.Runtime.InteropServices.InAttribute()] ExportCriteriaTypes lType, 
                    [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sValueSet);
        
        /// <summary>
        /// Takes one bool marshaled as VARIANT_BOOL and returns nothing; any change it makes stays
        /// inside the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        void ParentDirty([global::System.Runtime.InteropServices.InAttribute()] bool bValue);
    }
}
