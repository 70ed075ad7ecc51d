/*
 * Declares a .NET proxy for a COM class: every member is extern, so the runtime forwards each call
 * to the COM object and no logic runs in managed code. Most members take an int field constant and
 * report metadata about that field, such as its name, length limit, numeric range, table, and
 * whether it is required, hidden or read-only. Other members answer permission checks with a bool
 * plus an optional reason and message. The rest run validation, saving, quick view, close-down and
 * field transactions on the object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// ClassInterface value 0 is ClassInterfaceType.None, so no class interface is generated. The
    /// Guid selects the COM class that is created when this type is instantiated.
    /// </summary>
    [ComImport, ClassInterface((short)0), Guid("CC6DE0E2-FBC5-46D7-BFEA-08567E21DE57")]
    public class CEmployer_DistClass : _CEmployer_Dist, CEmployer_Dist, IBBPermissionInfo, IBBMetaField, IBBDataObject
    {
        /// <summary>
        /// DispId 0 makes this indexer the default member for late-bound callers. As an explicit
        /// interface implementation, it is reachable only through an IBBDataObject reference, where
        /// it reads or writes one field by its int constant.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)] extern object IBBDataObject.this[int lFieldConstant] { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Missing7 through Missing18 are twelve restricted members with consecutive DispIds from
        /// 0x60020000 to 0x6002000b, taking and returning nothing. PreserveSig keeps the runtime
        /// from turning a failing HRESULT into an exception.
        /// </summary>
        [DispId(0x60020000), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short)1)]
        public virtual extern void Missing7();
        [DispId(0x60020001), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020002), TypeLibFunc((short)1)]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short)1), DispId(0x60020003)]
        public virtual extern void Missing10();
        [TypeLibFunc((short)1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020004)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020005), TypeLibFunc((short)1)]
        public virtual extern void Missing12();
        [TypeLibFunc((short)1), DispId(0x60020006), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing13();
        [DispId(0x60020007), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short)1)]
        public virtual extern void Missing14();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short)1), DispId(0x60020008)]
        public virtual extern void Missing15();
        [DispId(0x60020009), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing16();
        [TypeLibFunc((short)1), DispId(0x6002000a), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing17();
        [DispId(0x6002000b), TypeLibFunc((short)1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        public virtual extern void Missing18();
        /// <summary>
        /// Both ref arguments are marshalled in and out, so the COM object can write back a
        /// bbCantSaveReasons value and a BSTR message alongside the bool result. CanBeDeleted,
        /// CanLoad and CanAdd follow the same pattern.
        /// </summary>
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        public virtual extern bool CanBeDeleted([Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string sDeniedMsg);
        public virtual extern bool CanLoad([In] int lID, [Optional, In, Out] ref bbCantSaveReasons lDeniedReason, [Optional, MarshalAs(UnmanagedType.BStr), In, Out] ref string sDeniedMsg);
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string sDeniedMsg);
        /// <summary>
        /// The return is marshalled as a VARIANT, so the value arrives as a boxed object whose
        /// runtime type is set by the COM object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_DefaultValue([In] int lFieldConstant);
        public virtual extern bool get_FieldIsForeignKey([In] int lFieldConstant);
        public virtual extern EFormatDescriptors get_FormatDescriptor([In] int lFieldConstant);
        public virtual extern int get_MaxFieldLength([In] int lFieldConstant);
        public virtual extern int get_SpecialFieldNumber([In] EBBSpecialFields SpecialField);
        public virtual extern int get_TableNumber([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Name([In] int lFieldConstant);
        public virtual extern bool get_Required([In] int lFieldConstant);
        public virtual extern bool get_UpdateIfNotDirty([In] int lFieldConstant);
        public virtual extern int FieldNumberFromName([In, MarshalAs(UnmanagedType.BStr)] string sName);
        public virtual extern int get_StaticTableNumber([In] int lFieldConstant);
        public virtual extern bool get_UserRequired([In] int lFieldConstant);
        /// <summary>
        /// The get_ and set_ pairs here share the field constant as their first argument, and each
        /// setter adds the new value as a second argument.
        /// </summary>
        public virtual extern void set_UserRequired([In] int lFieldConstant, [In] bool __MIDL_0522);
        public virtual extern bool get_UserHidden([In] int lFieldConstant);
        public virtual extern void set_UserHidden([In] int lFieldConstant, [In] bool __MIDL_0524);
        public virtual extern bool get_UserLookup([In] int lFieldConstant);
        public virtual extern void set_UserLookup([In] int lFieldConstant, [In] bool __MIDL_0526);
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_DisplayText([In] int lFieldConstant);
        public virtual extern void set_DisplayText([In] int lFieldConstant, [MarshalAs(UnmanagedType.BStr), In] string __MIDL_0528);
        public virtual extern void Save();
        public virtual extern int get_UserTableNumber([In] int lFieldConstant);
        public virtual extern bool get_UserCanEdit([In] int lFieldConstant);
        public virtual extern bool get_ReadOnly([In] int lFieldConstant);
        public virtual extern int get_MinNumericValue([In] int lFieldConstant);
        public virtual extern int get_MaxNumericValue([In] int lFieldConstant);
        public virtual extern bool get_UserCanEditProperty([In] int lFieldConstant, [In] EBBFieldProperties eFieldProperty);
        public virtual extern bool get_ValidForSystem([In] int lFieldConstant);
        public virtual extern bool get_ValidForObjectState([In] int lFieldConstant);
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_ChildOverrideObjDesc([In] int lChildID);
        public virtual extern bbSearchTypes get_FieldSearchType([In] int lFieldConstant);
        public virtual extern int get_Sequence([In] int lFieldConstant);
        /// <summary>
        /// bNonModal defaults to false, so a call without an argument passes false.
        /// </summary>
        public virtual extern void QuickView([In] bool bNonModal = false);
        public virtual extern void Validate();
        /// <summary>
        /// Flag value 65 is FRestricted plus FHidden, unlike the value 1 on the Missing members,
        /// which is FRestricted alone.
        /// </summary>
        [TypeLibFunc((short)65)]
        public virtual extern void CloseDown();
        public virtual extern void ValidateField([In] int lFieldConstant);
        public virtual extern void BeginFieldsTransaction();
        public virtual extern void CommitFieldsTransaction();
        public virtual extern void RollbackFieldsTransaction();
    }
}
