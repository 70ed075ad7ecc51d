/*
 * Declares a managed wrapper for a COM class whose behavior lives entirely in native code. Every
 * member is extern with InternalCall, so the runtime forwards each call to the underlying COM
 * object and the class holds no managed state of its own. Most members read or write one field of
 * the object, identified by an int field constant, or report metadata about that field, such as
 * its name, length, numeric limits, table numbers and user flags. Other members return whether the
 * object may be added, saved, deleted or loaded, or declare calls to validate, save, close down,
 * run a fields transaction and compute currency values from a string. Values cross the boundary as
 * COM types: strings as BSTR, untyped values as VARIANT, amounts as CY currency and bools as
 * VARIANT_BOOL.
 */
namespace NORLETEC
{
    /// <summary>
    /// ComImport with this Guid makes `new CPYConfigCompScheduleClass()` activate the COM class
    /// registered under that CLSID instead of running a managed constructor, so construction throws
    /// a COMException on a machine where the class is not registered. ClassInterfaceType.None means
    /// no class interface is generated, so late-bound callers see only the interfaces listed on the
    /// declaration. TypeLibType(2) is TypeLibTypeFlags.FCanCreate, which marks the class as
    /// creatable.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("3ACD1A86-86F0-4D43-90E8-A6F05278CA84")]
    [System.Runtime.InteropServices.TypeLibType(2)]
    public class CPYConfigCompScheduleClass : _CPYConfigCompSchedule, CPYConfigCompSchedule, IBBGACD, IBBDataObject, IBBFKDataHelper, IBBMetaField, IBBUIConfirmed, IBBPermissionInfo
    {
        /// <summary>
        /// Explicit IBBDataObject indexer with DispId 0, the COM default member, so late-bound
        /// clients can read or write a field through the object's default property. It is reachable
        /// only through an IBBDataObject reference, as in ((IBBDataObject)obj)[fieldConstant],
        /// because the class exposes no public indexer. Values travel as object, so the caller has
        /// to cast the result to the field's runtime type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Missing7 through Missing24 take no arguments, return nothing and carry DispIds that rise
        /// by one from 1610743808. PreserveSig makes the runtime call each one with exactly this
        /// void native signature, so no HRESULT is checked and no COMException is raised from them,
        /// unlike the other members. TypeLibFunc(1) is TypeLibFuncFlags.FRestricted, which keeps
        /// them out of macro and scripting environments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743808)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing7();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743809)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing8();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743810)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing9();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743811)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing10();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743812)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing11();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743813)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing12();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743814)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing13();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743815)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing14();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743816)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing15();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743817)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing16();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743818)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing17();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743819)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing18();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743820)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing19();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743821)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing20();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743822)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing21();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743823)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing22();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743824)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing23();

        /// <summary>
        /// Missing24 ends the run at DispId 1610743825, so the run spans eighteen ids, 1610743808
        /// through 1610743825 inclusive.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [System.Runtime.InteropServices.DispId(1610743825)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(1))]
        public virtual extern void Missing24();

        #region Property
        /// <summary>
        /// Getter half of a COM property pair. get_StaticEntryField and set_StaticEntryField share
        /// DispId 1745027130, as the propget and propput of one property do, and SpecialName marks
        /// both as accessors rather than ordinary methods. The key is an EPYCOMPSCHEDULESFields
        /// value, not a plain int, so only members of that enum select the entry. The value itself
        /// is an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.InteropServices.DispId(1745027130)]
        public virtual extern int get_StaticEntryField([System.Runtime.InteropServices.In] EPYCOMPSCHEDULESFields lFieldConstant);

        /// <summary>
        /// The new value __MIDL_3754 comes after the key, following the COM rule that a propput
        /// takes its value as the final argument. Passing the two in the other order would send the
        /// value as the key.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.InteropServices.DispId(1745027130)]
        public virtual extern void set_StaticEntryField([System.Runtime.InteropServices.In] EPYCOMPSCHEDULESFields lFieldConstant, [System.Runtime.InteropServices.In] int __MIDL_3754);
        #endregion

        /// <summary>
        /// Returns whether the object may be added. Both ref parameters are In/Out, so the caller's
        /// current values are sent in, and the COM side may overwrite them with a bbCantSaveReasons
        /// code and a BSTR message. Optional lets late-bound COM callers leave them out. The class
        /// declares the same signature a second time as an explicit IBBPermissionInfo member: a
        /// call made through an IBBPermissionInfo reference goes there, and a call made on the
        /// class goes here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809404)]
        public virtual extern bool CanAdd([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Same shape as CanAdd. Because the reason and message are In as well as Out, the caller's
        /// variables should be initialized before the call, since their current contents are
        /// marshalled to the COM object too.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809405)]
        public virtual extern bool CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
        
        /// <summary>
        /// Lets a caller check up front and report lDeniedReason and sDeniedMsg. Save, by contrast,
        /// can signal a failing HRESULT only as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809406)]
        public virtual extern bool CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Adds an int lID ahead of the shared reason and message parameters, so this check is made
        /// for a given id rather than for the object as it stands.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809407)]
        public virtual extern bool CanLoad([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// The amount arrives as a BSTR string and the total as a Currency-marshalled decimal, and
        /// the result returns as COM CY, a 64-bit integer scaled by 10,000. CY holds exactly four
        /// decimal places and a range of about ±922,337,203,685,477.5807, so cTotal must fit that
        /// range, and digits past the fourth decimal place are not carried across. A C# caller that
        /// leaves cTotal out passes 0m, because [Optional] without a default value supplies the
        /// type's default.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809430)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Currency)]
        public virtual extern decimal CalculatePercent([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sAmount, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Currency)] decimal cTotal);

        /// <summary>
        /// Takes only the amount string and returns a CY-marshalled decimal, so the result has at
        /// most four decimal places. For example, 12.5 is carried as the CY integer 125000, which
        /// is 12.5 × 10,000.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809431)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Currency)]
        public virtual extern decimal CalculateAmount([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sAmount);

        /// <summary>
        /// The GACD accessors are SpecialName methods with no DispId, so C# code calls them as
        /// methods, for example get_IsGACDField(fieldConstant), rather than with property syntax.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_IsGACDField([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Keyed by lChildID rather than a field constant, and returns a BSTR that is marshalled to
        /// a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([System.Runtime.InteropServices.In] int lChildID);

        /// <summary>
        /// Takes the same int field-constant key as get_IsGACDField, so one constant serves both
        /// calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_GACDAvailableOptions([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// bNonModal defaults to false, so QuickView() with no argument passes false. C# compiles
        /// that default into each call site, so changing it here affects only callers that are
        /// recompiled.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([System.Runtime.InteropServices.In] bool bNonModal = false);

        /// <summary>
        /// Validate is not PreserveSig, so a failing HRESULT from the COM object surfaces as a
        /// COMException, and a caller that must go on after a failure has to catch it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Validate();

        /// <summary>
        /// TypeLibFunc(65) is FRestricted (1) plus FHidden (64), so CloseDown is kept out of object
        /// browsers and scripting while remaining callable from C#.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFunc((short)(65))]
        public virtual extern void CloseDown();

        /// <summary>
        /// Per-field counterpart of Validate that takes a single int field constant. As with
        /// Validate, a failure arrives as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Begin, Commit and Rollback take no arguments, so any state they share is kept inside the
        /// COM object rather than passed between the calls.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();

        /// <summary>
        /// Setter for FieldValue. The field constant and translation type come first, and the value
        /// comes last, marshalled as a VARIANT because of UnmanagedType.Struct on object. Because
        /// the value is a ref In/Out parameter, the caller must pass a variable, and the COM side
        /// may change what that variable holds after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_FieldValue([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] EBBFKTranslationTypes lTranslationType, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object __MIDL_0925);

        /// <summary>
        /// Returns the field as a VARIANT converted to object, so the runtime type of the result,
        /// such as int, string or decimal, follows the VARIANT type that the COM side returns, and
        /// the caller must cast to match.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_FieldValue([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] EBBFKTranslationTypes lTranslationType);

        /// <summary>
        /// Returns a bool per field. The next two accessors take the same field constant and return
        /// a bbMetaObjects value and an int field constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_FieldIsForeignKey([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bbMetaObjects get_FKMetaObjectID([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Takes a translation type along with the field constant, the same pair that
        /// get_FieldValue and set_FieldValue take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_FKObjectFieldConstant([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] EBBFKTranslationTypes lTranslationType);

        /// <summary>
        /// The default comes back as a VARIANT converted to object, so its managed type depends on
        /// the field and must be checked before casting.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern EFormatDescriptors get_FormatDescriptor([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// The length is an int, so it cannot exceed 2,147,483,647.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_MaxFieldLength([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Keyed by an EBBSpecialFields value rather than a field constant. It returns an int, the
        /// same type as the field constants the other accessors take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_SpecialFieldNumber([System.Runtime.InteropServices.In] EBBSpecialFields SpecialField);

        /// <summary>
        /// get_TableNumber, get_StaticTableNumber and get_UserTableNumber are separate lookups, and
        /// each is its own COM call, so a caller that needs several of them makes one
        /// cross-boundary call for each.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_TableNumber([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Returns the field's name as a BSTR marshalled to a managed string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Name([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_Required([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UpdateIfNotDirty([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Maps a BSTR name to an int, the same type as the field constants the other accessors
        /// take.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sName);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_StaticTableNumber([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// UserRequired, UserHidden, UserLookup and DisplayText each come as a get/set pair keyed
        /// by the field constant. In COM interop, bool arguments and results marshal by default as
        /// VARIANT_BOOL, in which true is -1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserRequired([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// The new flag __MIDL_0522 is the final argument, as in the other propput setters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_UserRequired([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0522);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserHidden([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_UserHidden([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0524);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserLookup([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_UserLookup([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] bool __MIDL_0526);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// The new text __MIDL_0528 is sent as a BSTR after the field constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_DisplayText([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string __MIDL_0528);

        /// <summary>
        /// Save reports a failing HRESULT only as a COMException. Calling CanBeSaved first lets a
        /// caller get a reason code and message instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Save();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_UserTableNumber([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// get_UserCanEdit and get_ReadOnly are separate bool calls, and each one crosses the COM
        /// boundary.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserCanEdit([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_ReadOnly([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Both numeric limits come back as int, so they cover at most -2,147,483,648 to
        /// 2,147,483,647 and carry no fractional part.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_MinNumericValue([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_MaxNumericValue([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Takes an EBBFieldProperties selector as well as the field constant, so the answer is per
        /// field and per property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_UserCanEditProperty([System.Runtime.InteropServices.In] int lFieldConstant, [System.Runtime.InteropServices.In] EBBFieldProperties eFieldProperty);

        /// <summary>
        /// get_ValidForSystem and get_ValidForObjectState each return a bool for one field
        /// constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_ValidForSystem([System.Runtime.InteropServices.In] int lFieldConstant);

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bool get_ValidForObjectState([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Returns a bbSearchTypes value for the given field.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern bbSearchTypes get_FieldSearchType([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Returns an int sequence value for the given field constant.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern int get_Sequence([System.Runtime.InteropServices.In] int lFieldConstant);

        /// <summary>
        /// Explicit IBBPermissionInfo.CanBeSaved with the same parameters as the public CanBeSaved
        /// but no DispId. The runtime routes calls made through an IBBPermissionInfo reference to
        /// this member.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Explicit IBBPermissionInfo counterpart of the public CanBeDeleted, used only for calls
        /// made through that interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Explicit IBBPermissionInfo counterpart of CanLoad, with the same lID and the same In/Out
        /// reason and message parameters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([System.Runtime.InteropServices.In] int lID, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Explicit IBBPermissionInfo counterpart of CanAdd. Like the other three explicit members,
        /// it has no DispId attribute.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional] ref bbCantSaveReasons lDeniedReason, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDeniedMsg);
    }
}
