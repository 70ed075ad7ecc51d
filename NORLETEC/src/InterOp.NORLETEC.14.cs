#pragma warning disable 1591

namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;


    /// <summary>
    /// The CPYFederalTaxDetails class represents a collection of CPYFederalTaxDetail objects.
    /// </summary>
    [ComImport()]
    [Guid("5D6CE16D-AE70-4FBA-B272-8002DC8A47F4")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYFederalTaxDetailsClass : _CPYFederalTaxDetails, CPYFederalTaxDetails, IBBDataCollection, IBBUICollection, IBBUIConfirmed, IBBPermissionInfo, IEnumerable
    {
        /// <summary>
        /// Restricted slot kept so the dispatch IDs 1610743808 and up stay in order. PreserveSig
        /// means a failing HRESULT is not turned into an exception, so calls here report no errors.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();

        /// <summary>
        /// Restricted placeholder for DispId 1610743809. Its position and ID must stay as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        public virtual extern void Missing8();

        /// <summary>
        /// Restricted placeholder for DispId 1610743810.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743810)]
        public virtual extern void Missing9();

        /// <summary>
        /// Restricted placeholder for DispId 1610743811.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743811)]
        public virtual extern void Missing10();

        /// <summary>
        /// Restricted placeholder for DispId 1610743812.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743812)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing11();

        /// <summary>
        /// Restricted placeholder for DispId 1610743813.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743813)]
        public virtual extern void Missing12();

        /// <summary>
        /// Restricted placeholder for DispId 1610743814.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743814)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing13();

        /// <summary>
        /// Restricted placeholder for DispId 1610743815.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743815)]
        public virtual extern void Missing14();

        /// <summary>
        /// Restricted placeholder for DispId 1610743816.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743816)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing15();

        /// <summary>
        /// Restricted placeholder for DispId 1610743817.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743817)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing16();

        /// <summary>
        /// Restricted placeholder for DispId 1610743818.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743818)]
        public virtual extern void Missing17();

        /// <summary>
        /// Restricted placeholder for DispId 1610743819. This is the last one before the public
        /// members that start at 1610809356.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743819)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing18();

        /// <summary>
        /// Adds a new CPYFederalTaxDetail object to the collection and returns a reference to the new entry. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYFederalTaxDetail Add();

        /// <summary>
        /// Returns the number of CPYFederalTaxDetail objects currently in the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        public virtual extern int Count();

        /// <summary>
        /// Returns true if the specified item is a member of the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809360)]
        public virtual extern bool IsMember([In()]
 int lID);

        /// <summary>
        /// Returns an indexed member of the collection. To determine how large the collection is, use the Count method. 
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern CPYFederalTaxDetail Item([In()]
[MarshalAs(UnmanagedType.Struct)] object vIndex);

        /// <summary>
        /// The Keys method returns a Variant containing an array of CPYFederalTaxDetail keys.
        /// </summary>
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object Keys();

        /// <summary>
        /// Returns an enumerator for the collection. 
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();

        /// <summary>
        /// Deletes an object specifed with either an integer position or a string ini the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809367)]
        public virtual extern void Remove([In()]
[MarshalAs(UnmanagedType.Struct)] object vObjectOrKey);

        /// <summary>
        /// Starts a collection-level transaction. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809370)]
        public virtual extern void BeginCollectionTransaction();

        /// <summary>
        /// Commits the collection-level transaction that was started with the BeginCollectionTransaction method. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809371)]
        public virtual extern void CommitCollectionTransaction();

        /// <summary>
        /// Rolls back the collection-level transaction that was begun with the BeginCollectionTransaction method. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809372)]
        public virtual extern void RollbackCollectionTransaction();

        /// <summary>
        /// Indicates whether a user has permission to add CPYFederalTaxDetail objects to the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809382)]
        public virtual extern bool CanAdd([Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Indicates whether a user has permission to load an object into the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        public virtual extern bool CanLoad([In()]
 int lParentID, [Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Indicates whether a user has permission to delete objects from the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809384)]
        public virtual extern bool CanBeDeleted([Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Indicates whether a user has permission to save changes to this collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809385)]
        public virtual extern bool CanBeSaved([Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);

        /// <summary>
        /// Reached only through an IBBDataCollection reference. It returns the entry typed as
        /// IBBDataObject, so callers that need CPYFederalTaxDetail members must cast the result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern IBBDataObject IBBDataCollection.Add();

        /// <summary>
        /// Determines whether the value passed in is a member in the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBDataCollection.IsMember([In()]
int lRecordID);

        /// <summary>
        /// Returns an enumerator for the collection. 
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBDataCollection.GetEnumerator();

        /// <summary>
        /// Deletes the CPYFederalTaxDetail in the Item parameter from the collection. The parameter can be a integer indicating a position (1,2,3) or a string that matches an aspect of an element in the collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataCollection.Remove([In()]
[MarshalAs(UnmanagedType.Struct)]  object Index);


        /// <summary>
        /// Read-only through IBBDataCollection, because no setter is declared. The class gives no
        /// public way to reach it.
        /// </summary>
        extern IBBMetaField IBBDataCollection.MetaField
        {
            // The getter marshals the result as a COM interface pointer.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Returns an enumerator for the collection. 
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        extern IEnumerator IBBUICollection.GetEnumerator();

        /// <summary>
        /// Returns TRUE if you can save a collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeSaved([Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)]  ref string sDeniedMsg);

        /// <summary>
        /// Returns TRUE if you can delete an element from a Collection. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanBeDeleted([Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)]  ref string sDeniedMsg);

        /// <summary>
        /// Returns TRUE if you can load an object into the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanLoad([In()]
 int lID, [Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)]  ref string sDeniedMsg);

        /// <summary>
        /// Returns TRUE if you can add an element to the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBPermissionInfo.CanAdd([Optional()]
[In()]
[Out()]
 ref bbCantSaveReasons lDeniedReason, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.BStr)]  ref string sDeniedMsg);
    }


    /// <summary>
    /// The CPYFederalTaxFilter class is used to specify filtering conditions for a collection of CPYFederalTaxDetail.
    /// </summary>
    [ComImport()]
    [Guid("8D55822D-4D9F-4B66-9597-429989D5AD02")]
    [ClassInterface(ClassInterfaceType.None)]
    public class CPYFederalTaxFilterClass : _CPYFederalTaxFilter, CPYFederalTaxFilter, IBBDataFilter
    {
        /// <summary>
        /// Restricted placeholder for DispId 1610743808 on the filter. It is not converted to
        /// exceptions.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();

        /// <summary>
        /// Restricted placeholder for DispId 1610743809.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        public virtual extern void Missing8();

        /// <summary>
        /// Restricted placeholder for DispId 1610743810. Clear follows at 1610809356.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();

        /// <summary>
        /// Remove all FilterProperties so that there are no filter conditions. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        public virtual extern void Clear();

        /// <summary>
        /// The properties of the class. Each of the settable properties can be filtered with a different value.  For example, filtering the CPYFederalTaxDetail ID collection by 1 is equivalent to getting the first item in the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [DispId(1745027075)]
        extern public virtual void set_FilterProperties([In()]
 EPYFEDTAXFilterProperties lFieldConstant, [In()]
[MarshalAs(UnmanagedType.Struct)]  object __MIDL_3562);

        /// <summary>
        /// The properties of the class. Each of the settable properties can be filtered with a different value.  For example, filtering the CPYFederalTaxDetail ID collection by 1 is equivalent to getting the first item in the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.SpecialName]
        [DispId(1745027075)]
        extern public virtual object get_FilterProperties([In()]
 EPYFEDTAXFilterProperties lFieldConstant);

        /// <summary>
        /// Remove all FilterProperties so that there are no filter conditions. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBDataFilter.Clear();

        /// <summary>
        /// Sort order can only be read or set after casting to IBBDataFilter. The public surface of
        /// the class does not expose it.
        /// </summary>
        extern bbSortOrders IBBDataFilter.SortOrder
        {
            // Getter reached through the interface cast only.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // Setter takes the value as an in parameter only.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Read-only and reached only through IBBDataFilter. It returns the condition text as a
        /// BSTR marshalled to a .NET string.
        /// </summary>
        extern string IBBDataFilter.WhereClause
        {
            // The BSTR result is marshalled into a managed string.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }


    /// <summary>
    /// The CPYFederalTaxForm class displays a CPYFederalTax or CPYFederalTaxList object through a visual user interface.
    /// </summary>
    [ComImport()]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("81E4738E-66D5-44EE-85B0-A0FA0D2FB5F7")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class CPYFederalTaxFormClass : _CPYFederalTaxForm, CPYFederalTaxForm, IBBUIForm
    {
        /// <summary>
        /// Restricted placeholder for DispId 1610743808 on the form.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing7();

        /// <summary>
        /// Restricted placeholder for DispId 1610743809.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(1610743809)]
        public virtual extern void Missing8();

        /// <summary>
        /// Restricted placeholder for DispId 1610743810.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig|MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        public virtual extern void Missing9();

        /// <summary>
        /// Shares DispId 1745027075 with set_FederalTaxObject, so together they form one COM
        /// property. Keep both IDs equal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Interface)]
        extern public virtual IBBDataObject get_FederalTaxObject();

        /// <summary>
        /// The value is passed by ref with In and Out, so the callee can replace the reference the
        /// caller holds. Callers must pass a variable, not an expression.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [DispId(1745027075)]
        extern public virtual void set_FederalTaxObject([In()]
[Out()]
 [MarshalAs(UnmanagedType.Interface)]  ref IBBDataObject __MIDL_3856);

        /// <summary>
        /// Use CloseDown to close window and release references. 
        /// </summary>
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern public virtual void CloseDown();

        /// <summary>
        /// Use Init to initialize window and return form reference. 
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern public virtual void Init([In()]
[MarshalAs(UnmanagedType.Interface)]  IBBSessionContext oSC);

        /// <summary>
        /// Displays the form and returns when the form is closed using one set of Command buttons. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        extern public virtual void ShowForm([Optional(), DefaultParameterValue(false)][In()]
 bool bModal, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.IDispatch)]  ref object oFormToCenterOn, [Optional()][In()]
 bool bDoNotCloseDataObject, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.Interface)]  ref IBBMoveServer oMoveServer);

        /// <summary>
        /// Displays the form and returns when the form is closed using the OK or Cancel buttons. 
        /// </summary>
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern public virtual bool ShowFormOKCancel([Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.IDispatch)]  ref object oFormToCenterOn);

        /// <summary>
        /// No DispId is declared, so this accessor is bound by its position in the interface rather
        /// than by a fixed dispatch ID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBDataObject get_DataObject();

        /// <summary>
        /// Pairs with get_DataObject as one property. The ref parameter lets the callee write back
        /// a different object to the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_DataObject([In()]
[Out()]
 [MarshalAs(UnmanagedType.Interface)]  ref IBBDataObject __MIDL_0637);

        /// <summary>
        /// Explicit IBBUIForm entry, used when the form is held through that interface. The public
        /// CloseDown at DispId 1610809353 is a separate declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.CloseDown();

        /// <summary>
        /// This overload differs from the Init at DispId 1610809354 only in taking the session
        /// context by ref. A call with the ref keyword binds here, and without it binds to the
        /// by-value one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In()]
[Out()]
 [MarshalAs(UnmanagedType.Interface)]  ref IBBSessionContext oSC);

        /// <summary>
        /// Reached only through an IBBUIForm reference. bModal defaults to false when omitted. The
        /// optional ref arguments let the callee update the caller's centering form and move
        /// server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.ShowForm([Optional(), DefaultParameterValue(false)][In()]
 bool bModal, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.IDispatch)]  ref object oFormToCenterOn, [Optional()][In()]
 bool bDoNotCloseDataObject, [Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.Interface)]  ref IBBMoveServer oMoveServer);

        /// <summary>
        /// Reached only through an IBBUIForm reference. It returns the boolean reported when the
        /// form closes with OK or Cancel.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IBBUIForm.ShowFormOKCancel([Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.IDispatch)]  ref object oFormToCenterOn);

        /// <summary>
        /// Displays the form and returns when the form is closed using only a delete button. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern public virtual bool ShowFormDeleteOnly([Optional()]
[In()]
[Out()]
 [MarshalAs(UnmanagedType.IDispatch)]  ref object oFormToCenterOn);
    }
}
