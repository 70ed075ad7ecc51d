/*
 * Exposes a COM collection whose items are CPYFederalTax objects. Every method is extern with a
 * runtime-supplied body, so each call is forwarded to the COM object identified by the Guid rather
 * than run in C#. Because ClassInterfaceType.None generates no class interface, callers reach the
 * object through the interfaces it lists. Count, Item, Init, CloseDown and GetEnumerator appear
 * both as public members and as explicit IBBTopCollection or IBBUICollection implementations, and
 * each declaration is forwarded on its own. The permission checks return a bool and can also
 * report why an action is denied.
 */
namespace NORLETEC
{
    using NORLETEC;
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Creating this ComImport class with new activates the COM class registered under this Guid.
    /// FCanCreate marks that class as creatable in the type library.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("5DD937FB-FEE1-4013-9D47-01D79C016634")]
    public class CPYFederalTaxesClass : _CPYFederalTaxes, CPYFederalTaxes, IBBUICollection, IBBPermissionInfo, IBBTopCollection, IBBDataObjectCursor, IEnumerable
    {
        // Methods
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)]
        public virtual extern void Missing7();
        /// <summary>
        /// Missing7 through Missing21 are all FRestricted, so late-bound and scripting callers do
        /// not see them, and their DispIds run consecutively from 1610743808. PreserveSig stops the
        /// runtime from turning a failure HRESULT from these calls into an exception.
        /// </summary>
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing8();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743810), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        public virtual extern void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, DispId(1610743811), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing10();
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743812), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743813)]
        public virtual extern void Missing12();
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743814)]
        public virtual extern void Missing13();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743815)]
        public virtual extern void Missing14();
        [DispId(1610743816), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), PreserveSig]
        public virtual extern void Missing15();
        [PreserveSig, DispId(1610743817), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();
        [PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743818)]
        public virtual extern void Missing17();
        [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743819), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Missing18();
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743820)]
        public virtual extern void Missing19();
        [DispId(1610743821), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing20();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(1610743822)]
        public virtual extern void Missing21();
        /// <summary>
        /// Returns the item count as reported by the COM object. The explicit
        /// IBBTopCollection.Count further down is a separate entry point with its own forwarding.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809352)]
        public virtual extern int Count();
        /// <summary>
        /// DispId 0 makes Item the default member, so late-bound callers can index the collection
        /// directly. vIndex is marshaled as a VARIANT, which lets the caller pass whatever index
        /// type the COM object accepts.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern CPYFederalTax Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Because oSC is an In/Out interface reference, the COM side can replace the caller's
        /// session context reference. If bReadOnlyMode is omitted, it defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809353)]
        public virtual extern void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [Optional, DefaultParameterValue(false), In] bool bReadOnlyMode);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809354)]
        public virtual extern void CloseDown();
        /// <summary>
        /// DispId -4 marks this as the standard new-enumerator member. The custom marshaler wraps
        /// the returned IEnumVARIANT as an IEnumerator, which is what lets foreach walk the
        /// collection from C#.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern IEnumerator GetEnumerator();
        /// <summary>
        /// IBBUICollection needs its own GetEnumerator slot. It is hidden and uses the same
        /// IEnumVARIANT-to-IEnumerator marshaling as the public one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBUICollection.GetEnumerator();
        /// <summary>
        /// Both arguments are optional and passed by reference. On denial, the COM side can fill in
        /// a bbCantSaveReasons code and a BStr message alongside the false result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        /// <summary>
        /// Uses the same bbCantSaveReasons type as CanBeSaved for its denial code, so callers can
        /// read deletion denials with the same handling.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanBeDeleted([Optional, Out, In] ref bbCantSaveReasons lDeniedReason, [In, MarshalAs(UnmanagedType.BStr), Out, Optional] ref string sDeniedMsg);
        /// <summary>
        /// Unlike the other checks, CanLoad takes the int ID of the record to check before its
        /// optional denial reason and message.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanLoad([In] int lID, [Out, In, Optional] ref bbCantSaveReasons lDeniedReason, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool CanAdd([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern int IBBTopCollection.Count();
        /// <summary>
        /// Seen through IBBTopCollection, an item comes back as the general IBBTopObject interface
        /// rather than CPYFederalTax, and callers must cast to reach the tax-specific members.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern IBBTopObject IBBTopCollection.Item([In, MarshalAs(UnmanagedType.Struct)] object vIndex);
        /// <summary>
        /// Has the same signature and default as the public Init. It is reached only when the
        /// object is used through an IBBTopCollection reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopCollection.Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [Optional, DefaultParameterValue(false), In] bool bReadOnlyMode);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern void IBBTopCollection.CloseDown();
        /// <summary>
        /// Refresh and the cursor methods below are public rather than explicit, so each can
        /// satisfy a same-signature interface member by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh();
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        extern IEnumerator IBBTopCollection.GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void OpenCursor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CloseCursor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void MoveNext();
    }
}
