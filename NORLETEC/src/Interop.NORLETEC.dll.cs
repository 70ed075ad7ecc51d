/*
 * Declares COM interfaces through which managed code calls objects of an external server. Casting
 * a COM object to one of these types queries it for the interface id in the Guid attribute. Each
 * call then goes either through a dual-interface vtable or, when late-bound, through IDispatch
 * using the DispId shown. No member has a body: MethodImplOptions.InternalCall routes the call to
 * the COM object, and failing HRESULTs come back as managed exceptions. Strings cross as BSTR,
 * object values as VARIANT, bool as VARIANT_BOOL and interfaces as pointers wrapped in runtime
 * callable wrappers.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Member declaration order fixes the vtable slot each early-bound call uses, after the seven
    /// IUnknown and IDispatch slots. Reordering, inserting or removing members here sends calls to
    /// the wrong server method. The Guid must match the server's interface id, or the cast throws
    /// InvalidCastException.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("BC1925B8-6E1D-4B4F-BD20-07E599AB8DF2")]
    public interface IBBEAAction
    {
        [DispId(0x68030003)]
        IBBAttributesAPI Attributes { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x68030002)]
        bbGlobalAttributeTypes AttributeType { [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// The verdict comes back as a VARIANT_BOOL converted to bool. Both parameters are in/out,
        /// so the server can write a reason code and a message back into the caller's variables;
        /// the string goes in as a fresh BSTR and is replaced by whichever BSTR returns.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Follows the same reason-and-message pattern as CanBeDeleted, and reports its reason
        /// through the same bbCantSaveReasons type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void Delete();

        /// <summary>
        /// IndexerName exposes this indexer to COM as a property called Fields, while C# still
        /// writes action[field]. Values cross as VARIANT, so the getter returns a boxed object
        /// whose runtime type depends on the field, and a set value must be convertible to a
        /// VARIANT.
        /// </summary>
        [IndexerName("Fields"), DispId(0x68030001)]
        object this[[In] eEAACTIONFields lFieldConstant]
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }

        /// <summary>
        /// The session context is passed by reference as an interface pointer, so after the call
        /// the caller's variable holds whatever interface the server wrote back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// The false default applies only when a C# caller omits the argument; the server always
        /// receives an explicit VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        void Load([In] int lID, [In] bool bReadOnly = false);

        /// <summary>
        /// Both accessors share one DispId; IDispatch tells them apart by invoke kind, property get
        /// versus property put.
        /// </summary>
        [DispId(0x68030000)]
        bool ReadOnlyMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        void Save();
        /// <summary>
        /// TypeLibFunc 0x40 is TypeLibFuncFlags.FHidden, which hides the method from type-library
        /// browsers but leaves it callable. The method returns nothing, so a rejected key can only
        /// surface as an exception.
        /// </summary>
        [TypeLibFunc((short) 0x40), MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030010)]
        void ValidateGACDObject([In, MarshalAs(UnmanagedType.BStr)] string sLicKey);
    }

    [Guid("95AD6CBD-7C08-4340-95DD-92E3DA8A4602"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport]
    public interface IBBEAAppSecurityDetails
    {
        /// <summary>
        /// Read-only: the server hands back a collection wrapped in a runtime callable wrapper, and
        /// there is no setter to replace it.
        /// </summary>
        [DispId(0x68030000)]
        IBBDataCollection ApplicantSecurityDetails { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    [Guid("AC076A50-9239-447B-A670-A70BD02E5961"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport]
    public interface IBBEACheckListItemEx
    {
        [DispId(1)]
        IBBDataObject ChecklistItemActions { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The track item goes in by value as an interface pointer, and nothing is returned. The
        /// server may keep or change that object, but the caller's reference stays the same.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void CreateActionFromTrackItem([In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oTrackItem);
    }

    [ComImport, Guid("B5BBC449-526D-4A49-94A7-798DD27A27F1"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBEAClassStudent
    {
        /// <summary>
        /// Both arguments are inputs only. The void return means a failed transfer shows up only as
        /// an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void TransferTo([In, MarshalAs(UnmanagedType.Interface)] IBBDataObject oClass, [In] int lFirstTermSequence);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject GetCourseByCourseIDForMultiRule([In] int lEA7CourseID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void SetParentRequestCollection();
    }

    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("53FA8E51-E250-4BD1-B962-8A03D4E78783"), ComImport]
    public interface IBBEAClassStudentsEx
    {
        /// <summary>
        /// A read/write flag whose two accessors share DispId 1, split by invoke kind.
        /// </summary>
        [DispId(1)]
        bool SkipCourseRuleDeletion { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("2E5039BD-A476-40DE-89D2-8F6E51408E5B"), ComImport]
    public interface IBBEAClassTermMeeting
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBStandardCollection ReflectedMeetingsbyTime();
    }

    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport, Guid("8761D57F-83E5-437A-ACD6-61982C6FB81C")]
    public interface IBBEACreateClassesEx
    {
        /// <summary>
        /// Returns an int and also writes the warning text back into sWarning. C# requires the ref
        /// variable to be definitely assigned before the call.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        int GetWarningForDelete([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sWarning);
    }

    [Guid("81678285-C1F7-4F48-849F-0AA6CFC1F543"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport]
    public interface IBBEAFacultyRecordEx
    {
        [DispId(1)]
        IBBDataCollection SchoolRests { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(2)]
        IBBFiltersAPI Filters { [DispId(2), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("B771E5D4-9AE1-4B74-B371-54DA9DADAD49")]
    public interface IBBEAMeetingForDisplayEx
    {
        [DispId(0x68030001)]
        int NumWaitlistRegOffered { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] get; [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport, Guid("A323C564-DA35-4C2F-A391-1CF20199174E")]
    public interface IBBEARecordHoldCode
    {
        /// <summary>
        /// Both DateTime values are marshalled as OLE Automation DATE values, so precision finer
        /// than DATE can hold is lost in transit.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsValidForDateRange([In] DateTime dCheckStartDate, [In] DateTime dCheckEndDate);
        /// <summary>
        /// Both parameters are marked Optional. A C# caller that omits them passes the type's
        /// default value, which for the enum is 0.
        /// </summary>
        [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsValidForDate([In, Optional] DateTime dGivenDate, [In, Optional] EST_EAHoldCodeRestriction lRestrictionToCheck);
    }

    [ComImport, Guid("825984C7-1D2E-4990-BEB7-3B66AFA3E7F3"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBEARecordHoldCodes
    {
        /// <summary>
        /// Returns nothing, so an invalid state can only be reported as an exception from the
        /// failing HRESULT.
        /// </summary>
        [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
        void Validate();
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("F767498E-2C40-4834-B453-786D6DFAD501")]
    public interface IBBEARecordTestsEx
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        int GetTestDefIDByTestTypeID([In] int lTestType);
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("D6890491-0E07-4F12-9729-5F98F4D267EE")]
    public interface IBBEASearchHelperEx
    {
        /// <summary>
        /// Get-only, so managed code can read the id but never assign it.
        /// </summary>
        [DispId(0x68030000)]
        int EA7ResidenceHallsID { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport, Guid("E12ECD14-615E-4548-BB82-8C46F9E709B8")]
    public interface IBBEAStatusEnrollWizardEx
    {
        [DispId(1)]
        IBBDataCollection Advisors { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The returned BSTR is copied into a managed string, and the marshaller frees the native
        /// buffer.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        string AdvisorsText();
    }

    /// <summary>
    /// Declares the same members and DispIds as the enroll-wizard interface but has a different
    /// Guid. An object that supports one cast is not thereby castable to the other.
    /// </summary>
    [ComImport, Guid("5212C68D-7F3F-4A02-B9CD-3E8A64EDD5E0"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IBBEAStatusReEnrollWizardEx
    {
        [DispId(1)]
        IBBDataCollection Advisors { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string AdvisorsText();
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("C88617FE-9CAD-4779-B273-43117BDAA05C")]
    public interface IBBEAStudSecurityDetails
    {
        [DispId(0x68030000)]
        IBBDataCollection StudentSecurityDetails { [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }

    [Guid("22F148BB-71A8-486F-BDA7-C5E25EB69FCE"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComImport]
    public interface IBBEAStudentCourseEx
    {
        [DispId(6)]
        bool WebOverride { [DispId(6), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [param: In] set; }

        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        bool GetLockStatus();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void ApplyLock();
        /// <summary>
        /// The parent collection is passed by reference, so the caller's variable may be replaced
        /// by the server. bGlobalDeleteMode is false when a C# caller omits it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        void SetParentCollection([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBEAStudentCoursesEx oParentCol, [In] bool bGlobalDeleteMode = false);
        /// <summary>
        /// When the student id is omitted, C# passes 0.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        bool CheckForRepeatedRequestExists([In] int lStudentID = 0);
        /// <summary>
        /// The course object is passed by reference even though the result is an int, so the
        /// caller's reference may change after the call.
        /// </summary>
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        int GetDifferentStartTerm([In, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oCourse);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        int GetStartTermCount();

        [DispId(13)]
        bool RefreshGrades { [DispId(13), MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(13)] [param: In] set; }

        [DispId(14)]
        IBBDataCollection ParentCollection { [MethodImpl(MethodImplOptions.InternalCall), DispId(14)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The two by-reference outputs, the maximum class size and whether one exists, are written
        /// back into the caller's variables. The int return is separate from them, and the outputs
        /// are shaped by bGetMaxClassSize.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
        int EnrolledInClassCount([In] int lEA7ClassTermsID, [In] bool bGetMaxClassSize, [In, Out] ref int lMaxClassSize, [In, Out] ref bool bHasMaxClassSize);
        /// <summary>
        /// Hidden from type-library browsers by the FHidden flag, but still callable early or late
        /// bound.
        /// </summary>
        [TypeLibFunc((short) 0x40), MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)]
        void ClearDependentDroppedIfEnrolled();

        /// <summary>
        /// Both accessors carry the hidden flag, but the property remains readable and writable.
        /// </summary>
        [DispId(0x11)]
        bool ForRestoring { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40), DispId(0x11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11), TypeLibFunc((short) 0x40)] [param: In] set; }
        /// <summary>
        /// Write-only: only a setter is declared, so C# code cannot read the value back.
        /// </summary>
        [DispId(0x12)]
        bool ByPassGetDefaultScore { [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("A9474B7C-4A44-4389-90E8-3F15D4781307")]
    public interface IBBEAStudentCourseTermsEx
    {
        /// <summary>
        /// Write-only: managed code can set the prior term but cannot read it back through this
        /// interface.
        /// </summary>
        [DispId(1)]
        int PriorTermID { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }

        /// <summary>
        /// IndexerName exposes this read-only indexer to COM as DoMeetingsConflict. C# reads it as
        /// obj[classTermId], and the key is a 32-bit class term id.
        /// </summary>
        [IndexerName("DoMeetingsConflict"), DispId(2)]
        bool this[[In] int lClassTermID] { [DispId(2), MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// Write-only like PriorTermID, with its own DispId 3.
        /// </summary>
        [DispId(3)]
        bool SkipBusinessrule { [DispId(3), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
}
