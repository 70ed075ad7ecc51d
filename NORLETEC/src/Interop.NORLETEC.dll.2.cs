/*
 * Declares five COM interfaces that the runtime binds to existing COM objects rather than
 * implementing in managed code. Four share one layout of twelve void slots. The fifth adds string
 * and object properties plus calls that set up, show and close a form. None carries an
 * InterfaceType attribute, so each is treated as dual: the runtime places the three IUnknown and
 * four IDispatch slots first, and the first declared member lands at vtable index 7. Calls go
 * through the slots in declaration order, so the member order in each interface must match the COM
 * side exactly.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
        
        /// <summary>
        /// The Guid is the interface ID the runtime passes to QueryInterface when a COM object is
        /// cast to this type, so changing it makes that cast fail even though the members are
        /// unchanged. TypeLibType 4304 is the sum of the FDispatchable, FNonExtensible, FDual and
        /// FHidden flags (4096 + 128 + 64 + 16).
        /// </summary>
        [Guid("9E1FBEF2-CEF5-4F83-B1C6-73254CA717B1")]
        [TypeLibType(((short)(4304)))]
        [ComImport()]
        public interface _cFedTaxWH_Dist
        {
            
            /// <summary>
            /// Missing7 through Missing18 hold vtable indexes 7 through 18 in turn, so each numeric
            /// suffix equals its slot; deleting or reordering any of them shifts every later entry
            /// to the wrong index. PreserveSig means a failure HRESULT from these calls is not
            /// raised as an exception, and with a void return it is simply dropped.
            /// </summary>
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743808)]
            [TypeLibFunc(((short)(1)))]
            void Missing7();
            
            /// <summary>
            /// DispIds rise by one per slot from 1610743808, following the declaration order used
            /// for the vtable; late-bound callers find a member by this number rather than by its
            /// position.
            /// </summary>
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743809)]
            [TypeLibFunc(((short)(1)))]
            void Missing8();
            
            /// <summary>
            /// TypeLibFunc value 1 is the FRestricted flag, which keeps this member out of reach of
            /// macro-language callers while leaving it in the vtable.
            /// </summary>
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743810)]
            [TypeLibFunc(((short)(1)))]
            void Missing9();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743811)]
            [TypeLibFunc(((short)(1)))]
            void Missing10();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743812)]
            [TypeLibFunc(((short)(1)))]
            void Missing11();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743813)]
            [TypeLibFunc(((short)(1)))]
            void Missing12();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743814)]
            [TypeLibFunc(((short)(1)))]
            void Missing13();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743815)]
            [TypeLibFunc(((short)(1)))]
            void Missing14();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743816)]
            [TypeLibFunc(((short)(1)))]
            void Missing15();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743817)]
            [TypeLibFunc(((short)(1)))]
            void Missing16();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743818)]
            [TypeLibFunc(((short)(1)))]
            void Missing17();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743819)]
            [TypeLibFunc(((short)(1)))]
            void Missing18();
        }

        /// <summary>
        /// Same slot layout, DispIds and flags as _cFedTaxWH_Dist, but a different interface ID. A
        /// COM object that answers for one is therefore not automatically castable to the other,
        /// and the two cannot stand in for each other.
        /// </summary>
        [Guid("8F3DBABE-1BD6-4ECB-9CA1-5A12A4F91FCA")]
        [TypeLibType(((short)(4304)))]
        [ComImport()]
        public interface _cFutaTax_Dist
        {
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743808)]
            [TypeLibFunc(((short)(1)))]
            void Missing7();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743809)]
            [TypeLibFunc(((short)(1)))]
            void Missing8();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743810)]
            [TypeLibFunc(((short)(1)))]
            void Missing9();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743811)]
            [TypeLibFunc(((short)(1)))]
            void Missing10();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743812)]
            [TypeLibFunc(((short)(1)))]
            void Missing11();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743813)]
            [TypeLibFunc(((short)(1)))]
            void Missing12();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743814)]
            [TypeLibFunc(((short)(1)))]
            void Missing13();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743815)]
            [TypeLibFunc(((short)(1)))]
            void Missing14();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743816)]
            [TypeLibFunc(((short)(1)))]
            void Missing15();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743817)]
            [TypeLibFunc(((short)(1)))]
            void Missing16();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743818)]
            [TypeLibFunc(((short)(1)))]
            void Missing17();
            
            /// <summary>
            /// Missing18 is the last slot, at index 18; any member added after it would take index
            /// 19 and must exist at that position on the COM side.
            /// </summary>
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743819)]
            [TypeLibFunc(((short)(1)))]
            void Missing18();
        }
        
        /// <summary>
        /// Third interface with the identical twelve-slot layout; only its Guid tells it apart at
        /// run time.
        /// </summary>
        [Guid("B2421527-4592-47A8-85D4-D62449506F71")]
        [TypeLibType(((short)(4304)))]
        [ComImport()]
        public interface _cMedTaxET_Dist
        {
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743808)]
            [TypeLibFunc(((short)(1)))]
            void Missing7();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743809)]
            [TypeLibFunc(((short)(1)))]
            void Missing8();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743810)]
            [TypeLibFunc(((short)(1)))]
            void Missing9();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743811)]
            [TypeLibFunc(((short)(1)))]
            void Missing10();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743812)]
            [TypeLibFunc(((short)(1)))]
            void Missing11();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743813)]
            [TypeLibFunc(((short)(1)))]
            void Missing12();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743814)]
            [TypeLibFunc(((short)(1)))]
            void Missing13();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743815)]
            [TypeLibFunc(((short)(1)))]
            void Missing14();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743816)]
            [TypeLibFunc(((short)(1)))]
            void Missing15();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743817)]
            [TypeLibFunc(((short)(1)))]
            void Missing16();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743818)]
            [TypeLibFunc(((short)(1)))]
            void Missing17();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743819)]
            [TypeLibFunc(((short)(1)))]
            void Missing18();
        }

        /// <summary>
        /// Fourth interface with the same layout; code holding it can invoke every slot, but none
        /// returns a value or reports failure to the caller.
        /// </summary>
        [Guid("41AD0CF5-028F-43DE-8D37-C2EBDD03FF37")]
        [TypeLibType(((short)(4304)))]
        [ComImport()]
        public interface _cMedTaxWH_Dist
        {
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743808)]
            [TypeLibFunc(((short)(1)))]
            void Missing7();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743809)]
            [TypeLibFunc(((short)(1)))]
            void Missing8();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743810)]
            [TypeLibFunc(((short)(1)))]
            void Missing9();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743811)]
            [TypeLibFunc(((short)(1)))]
            void Missing10();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743812)]
            [TypeLibFunc(((short)(1)))]
            void Missing11();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743813)]
            [TypeLibFunc(((short)(1)))]
            void Missing12();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743814)]
            [TypeLibFunc(((short)(1)))]
            void Missing13();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743815)]
            [TypeLibFunc(((short)(1)))]
            void Missing14();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743816)]
            [TypeLibFunc(((short)(1)))]
            void Missing15();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743817)]
            [TypeLibFunc(((short)(1)))]
            void Missing16();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743818)]
            [TypeLibFunc(((short)(1)))]
            void Missing17();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743819)]
            [TypeLibFunc(((short)(1)))]
            void Missing18();
        }

        /// <summary>
        /// Unlike the four interfaces above, only the first six slots here (indexes 7 to 12) are
        /// void placeholders. From index 13 on, the members have real signatures and none use
        /// PreserveSig, so a failure HRESULT from them surfaces as a COMException.
        /// </summary>
        [Guid("937CCEDD-AFCD-4291-AD7D-A3923DC3344E")]
        [TypeLibType(((short)(4304)))]
        [ComImport()]
        public interface _cPYBenefitForm
        {
            
            /// <summary>
            /// Indexes 7 to 12 reuse DispIds 1610743808 to 1610743813 from the other interfaces; a
            /// DispId only has to be unique within its own interface.
            /// </summary>
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743808)]
            [TypeLibFunc(((short)(1)))]
            void Missing7();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743809)]
            [TypeLibFunc(((short)(1)))]
            void Missing8();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743810)]
            [TypeLibFunc(((short)(1)))]
            void Missing9();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743811)]
            [TypeLibFunc(((short)(1)))]
            void Missing10();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743812)]
            [TypeLibFunc(((short)(1)))]
            void Missing11();
            
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610743813)]
            [TypeLibFunc(((short)(1)))]
            void Missing12();
            
            /// <summary>
            /// Occupies index 13, ahead of its getter at 14. The setter-first order here and for
            /// VendorID, against getter-first for BenefitObject, must stay as declared because it
            /// fixes each accessor's slot. The string is passed as a BSTR by reference in both
            /// directions, so the callee can rewrite the caller's variable.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [SpecialName()]
            [DispId(1745027082)]
            void set_DeductionID([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string __MIDL_3841);
            
            /// <summary>
            /// Shares DispId 1745027082 with set_DeductionID, which is how the two are joined as
            /// one property for late-bound callers. The marshaler converts the returned BSTR to a
            /// managed string and frees the native copy.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [SpecialName()]
            [DispId(1745027082)]
            [return: MarshalAs(UnmanagedType.BStr)]
            string get_DeductionID();
            
            /// <summary>
            /// Index 15, with the same by-reference BSTR marshaling as set_DeductionID; its DispId
            /// pairs it with get_VendorID.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [SpecialName()]
            [DispId(1745027081)]
            void set_VendorID([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string __MIDL_3843);
            
            /// <summary>
            /// Index 16; returns the property value as a managed string.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [SpecialName()]
            [DispId(1745027081)]
            [return: MarshalAs(UnmanagedType.BStr)]
            string get_VendorID();
            
            /// <summary>
            /// Index 17; the result is wrapped as an IBBDataObject interface pointer, and a null
            /// pointer from the COM side arrives as null.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [SpecialName()]
            [DispId(1745027076)]
            [return: MarshalAs(UnmanagedType.Interface)]
            IBBDataObject get_BenefitObject();
            
            /// <summary>
            /// Index 18; passes the data object by reference as an interface pointer, so after the
            /// call the caller's variable may hold a different object than the one passed in.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [SpecialName()]
            [DispId(1745027076)]
            void set_BenefitObject([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3844);
            
            /// <summary>
            /// Index 19; it takes no arguments and returns nothing, so the only sign of failure is
            /// a COMException.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610809355)]
            void CloseDown();
            
            /// <summary>
            /// Index 20; the session context is passed in only, as an interface pointer, so the
            /// callee cannot replace the caller's reference.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610809356)]
            void Init([In()] [MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
            
            /// <summary>
            /// Index 21; every parameter is optional, and bModal is false when left out.
            /// oFormToCenterOn must be exposable through IDispatch, while oMoveServer goes as an
            /// IBBMoveServer pointer. Both are passed by reference, so the callee may change them.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610809358)]
            void ShowForm([In()] [Optional()] [DefaultParameterValue(false)] bool bModal, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In()] [Optional()] bool bDoNotCloseDataObject, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
            
            /// <summary>
            /// Index 22, the last slot. The bool result is marshaled from a COM VARIANT_BOOL, and
            /// the form argument follows the same by-reference IDispatch rules as in ShowForm.
            /// </summary>
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1610809359)]
            bool ShowFormOKCancel([In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        }
}
