/*
 * Binds a managed class to a COM coclass, so that .NET code can create an object whose members all
 * run in unmanaged code and call it through this type. No member has a managed body. Each one is
 * extern with InternalCall, so the runtime forwards the call to the COM object, marshalling
 * strings as BSTRs and object values as VARIANTs. Most members take an integer field constant and
 * return metadata for that one field, such as its name, limits, flags or display text. Other
 * members hand in a session context, check permissions, run field transactions, count and test
 * rules, and read import properties. Where two listed interfaces declare the same member, one copy
 * is public and the other is an explicit implementation that is reachable only through that
 * interface.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    /// <summary>
    /// The Guid is the class ID that `new` passes to COM when it creates the instance, so changing
    /// it binds this type to a different coclass. TypeLibType(2) marks the class as creatable.
    /// ClassInterfaceType.None means no extra class interface is generated, so callers reach
    /// members only through the listed interfaces or this class.
    /// </summary>
    [Guid("25812DF2-0D7F-40EC-B9F6-CAD525391501")]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(2)]
    [ComImport]
    public class CPYCalcInfoClass : _CPYCalcInfo, CPYCalcInfo, IBBPermissionInfo, IBBDeletionRule, IBBDataObject, IBBMetaField, IBBSpecificRule, IBBImport, IBBUIConfirmed
    {
        /// <summary>
        /// DispId 0 makes this indexer the default member for late-bound callers. Because it is an
        /// explicit implementation, C# code reaches it only through an IBBDataObject reference,
        /// with the field constant as the index.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// The twenty-one parameterless members from here to Missing27 carry TypeLibFunc(1), which
        /// flags them as restricted. Their DispIds rise by one with each member, so the slot order
        /// must be kept when editing. PreserveSig means a failing HRESULT comes back as is and does
        /// not raise an exception.
        /// </summary>
        [DispId(1610743808)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing7();

        [TypeLibFunc(1)]
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing8();

        [DispId(1610743810)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing9();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743811)]
        public virtual extern void Missing10();

        [DispId(1610743812)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing11();

        [DispId(1610743813)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing12();

        [DispId(1610743814)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing13();

        [DispId(1610743815)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing14();

        [DispId(1610743816)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        public virtual extern void Missing15();

        [DispId(1610743817)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing16();

        [DispId(1610743818)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing17();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743819)]
        public virtual extern void Missing18();

        [DispId(1610743820)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing19();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743821)]
        public virtual extern void Missing20();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743822)]
        [TypeLibFunc(1)]
        public virtual extern void Missing21();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        [DispId(1610743823)]
        public virtual extern void Missing22();

        [DispId(1610743824)]
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Missing23();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743825)]
        [TypeLibFunc(1)]
        public virtual extern void Missing24();

        [DispId(1610743826)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        public virtual extern void Missing25();

        [DispId(1610743827)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(1)]
        public virtual extern void Missing26();

        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743828)]
        public virtual extern void Missing27();

        /// <summary>
        /// The session context is passed by reference and marshalled In/Out as an interface, so the
        /// COM side may replace the caller's reference. Callers should read the variable again
        /// after the call.
        /// </summary>
        [DispId(1610809409)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);

        /// <summary>
        /// This public Validate has no PreserveSig, so a failing HRESULT is raised as a
        /// COMException. Calls made through an IBBDataObject reference go to the explicit copy
        /// further down.
        /// </summary>
        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Validate();

        /// <summary>
        /// The getter and setter share one DispId, as a COM property get and put pair do. Unlike
        /// the integer-keyed members, they take the EPYCALCINFOFields enum.
        /// </summary>
        [DispId(1745027080)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_StaticEntryField([In] EPYCALCINFOFields lFieldConstant);

        /// <summary>
        /// pRHS carries the value to assign for the given field.
        /// </summary>
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_StaticEntryField([In] EPYCALCINFOFields lFieldConstant, [In] int pRHS);

        /// <summary>
        /// Both reason arguments are Optional, so callers may leave them out. When they are
        /// supplied, In/Out marshalling lets the COM side write back a reason code and a BSTR
        /// message next to the false result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeSaved([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanBeDeleted([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Unlike the other permission checks, this one takes the record ID first, ahead of the
        /// optional reason and message.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanLoad([In] int lID, [In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool CanAdd([In] [Out] [Optional] ref bbCantSaveReasons lDeniedReason, [In] [Out] [Optional] [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// This public Count and the public Description below serve one of the rule interfaces.
        /// IBBSpecificRule gets its own explicit Count and Description further down.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Count();

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string Description([In] int lRuleNumber);

        /// <summary>
        /// Valid has two overloads. This one takes only the rule number. The later one also writes
        /// back the number of the offending field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber);

        /// <summary>
        /// DefaultParameterValue(false) means that callers who omit the argument pass false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void QuickView([In] [Optional] [DefaultParameterValue(false)] bool bNonModal);

        /// <summary>
        /// This is the explicit implementation of the IBBDataObject member. It has the same
        /// signature as the public Validate, and a call through an IBBDataObject reference arrives
        /// here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataObject.Validate();

        /// <summary>
        /// TypeLibFunc(65) combines the restricted flag with the hidden flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(65)]
        public virtual extern void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ValidateField([In] int lFieldConstant);

        /// <summary>
        /// The transaction members take and return nothing. Their results show only through later
        /// field reads, or through a COMException if the HRESULT fails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CommitFieldsTransaction();

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RollbackFieldsTransaction();

        /// <summary>
        /// MarshalAs Struct returns the default as a VARIANT boxed into object, so callers must
        /// check its runtime type before they cast it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [SpecialName]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);

        /// <summary>
        /// This member is keyed by an EBBSpecialFields value instead of a field constant. It
        /// returns the field number that other members take as lFieldConstant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_TableNumber([In] int lFieldConstant);

        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern string get_Name([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_Required([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);

        /// <summary>
        /// This maps a field name to the integer constant that the get_ members expect, so callers
        /// can move from names to numbers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int FieldNumberFromName([In] [MarshalAs(UnmanagedType.BStr)] string sName);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserRequired([In] int lFieldConstant);

        /// <summary>
        /// Each pRHS setter pairs with the getter of the same name. Setters take the field constant
        /// first and the new value last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool pRHS);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserHidden([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool pRHS);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool get_UserLookup([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool pRHS);

        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);

        /// <summary>
        /// The display text is marshalled as a BSTR in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern void set_DisplayText([In] int lFieldConstant, [In] [MarshalAs(UnmanagedType.BStr)] string pRHS);

        /// <summary>
        /// Save has no PreserveSig, so failures surface as exceptions. Whether a save is allowed
        /// can be checked first with CanBeSaved.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Save();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);

        /// <summary>
        /// This one member checks two keys at once: the field constant and the EBBFieldProperties
        /// value to edit.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);

        /// <summary>
        /// This getter is keyed by a child ID, not by a field constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [SpecialName]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);

        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int get_Sequence([In] int lFieldConstant);

        /// <summary>
        /// These explicit IBBSpecificRule members shadow the public Count and Description. Which
        /// copy runs depends on the reference type used for the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern int IBBSpecificRule.Count();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string IBBSpecificRule.Description([In] int lRuleNumber);

        /// <summary>
        /// lInvalidField is optional and passed In/Out, so the COM side can report which field
        /// broke the given rule.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Valid([In] int lRuleNumber, [In] [Out] [Optional] ref int lInvalidField);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void PrepareForSave();

        /// <summary>
        /// The EImportProperties value selects the property, and the result comes back as a VARIANT
        /// in an object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Property([In] EImportProperties lPropertyType);

        /// <summary>
        /// This tells, for one field constant, whether the import side treats it as an import
        /// field.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        public virtual extern bool get_IsImportField([In] int lFieldConstant);
    }
}
