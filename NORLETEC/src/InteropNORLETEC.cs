/*
 * Declares COM interfaces through which managed code drives forms that live in an external
 * component. Each method call goes straight to the COM object's vtable slot or dispatch ID, and no
 * managed code runs. Four of the five interfaces share a shape: Init takes a session context,
 * ShowForm displays the form, and CloseDown ends it, around a data object that is exposed as get_
 * and set_ methods sharing one DispId. Leading MissingN entries reserve vtable slots ahead of the
 * usable members, and _cPYFLI exposes only Validate after its slots.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes the runtime match the interface to the COM interface with
    /// that IID when a COM object is cast to it. Changing the Guid makes that cast fail at run
    /// time.
    /// </summary>
    [ComImport, Guid("88F04AC7-71C0-45BB-BE0C-9DE7DF7D619A"), TypeLibType((short) 0x10d0)]
    public interface _cPYEmpBenefitForm
    {
        /// <summary>
        /// Missing7 through Missing15 fill nine vtable slots in declaration order. The runtime
        /// calls ComImport members by slot position, so deleting or reordering any entry moves
        /// BenefitObject and every later member onto the wrong slot. PreserveSig with a void return
        /// means any HRESULT from these slots is discarded rather than thrown.
        /// </summary>
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020000)]
        void Missing7();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020001)]
        void Missing8();
        [DispId(0x60020002), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1)]
        void Missing9();
        [TypeLibFunc((short) 1), DispId(0x60020003), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing10();
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020004)]
        void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020005)]
        void Missing12();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020006)]
        void Missing13();
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020007)]
        void Missing14();
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020008)]
        void Missing15();

        /// <summary>
        /// get_BenefitObject and set_BenefitObject share DispId 0x68030009, which pairs them as one
        /// COM property. The getter's result is marshaled back as a COM interface pointer.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030009)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_BenefitObject();
        /// <summary>
        /// The new value is passed by reference as In, Out, so the component can write a different
        /// reference back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        void set_BenefitObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_4554);
        /// <summary>
        /// These members lack PreserveSig, so a failing HRESULT from the component surfaces as an
        /// exception instead of being ignored.
        /// </summary>
        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        [DispId(0x6003000f), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// bModal defaults to false. oFormToCenterOn is marshaled as an IDispatch pointer, so the
        /// object passed must be reachable through IDispatch. bDoNotCloseDataObject and oMoveServer
        /// may be omitted.
        /// </summary>
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// The bool result comes from the component. It is the only value the caller gets back
        /// apart from the by-ref oFormToCenterOn.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030012)]
        bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }

    [Guid("909CF8D0-05C9-4228-8EDD-A57CDB850A34"), TypeLibType((short) 0x10d0), ComImport]
    public interface _cPYEmployeeForm
    {
        /// <summary>
        /// Three reserved slots, Missing7 to Missing9, keep DataObject and the later members at
        /// their vtable positions, so none of them may be removed or reordered.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020000), TypeLibFunc((short) 1)]
        void Missing7();
        [DispId(0x60020001), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020002), TypeLibFunc((short) 1)]
        void Missing9();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DataObject();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002), SpecialName]
        void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_4518);
        /// <summary>
        /// DeleteOnly is a plain bool property. Its setter takes the value by ref, so the component
        /// can change the caller's variable.
        /// </summary>
        [DispId(0x68030001), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        bool get_DeleteOnly();
        [SpecialName, DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        void set_DeleteOnly([In, Out] ref bool __MIDL_4520);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        void CloseDown();
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
    }

    [Guid("77A28E5F-D10D-409F-A91F-D177CBE26E58"), ComImport, TypeLibType((short) 0x10d0)]
    public interface _cPYEventForm
    {
        /// <summary>
        /// Like the employee form, three reserved slots precede the real members and must stay in
        /// this order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020000), TypeLibFunc((short) 1)]
        void Missing7();
        [DispId(0x60020001), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing8();
        [TypeLibFunc((short) 1), DispId(0x60020002), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing9();

        /// <summary>
        /// EventObject holds a single data object, while EventCollection below holds a collection.
        /// Each property uses its own DispId for both getter and setter.
        /// </summary>
        [SpecialName, DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_EventObject();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005), SpecialName]
        void set_EventObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_4522);
        /// <summary>
        /// The collection is returned as an IBBDataCollection interface pointer.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataCollection get_EventCollection();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004), SpecialName]
        void set_EventCollection([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection __MIDL_4524);
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        /// <summary>
        /// Unlike the other forms, Init here also takes an employee data object by ref, so the
        /// component may replace the caller's reference.
        /// </summary>
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oEmployee);
        /// <summary>
        /// This ShowForm has no move server parameter. Only bModal has a declared default of false.
        /// </summary>
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000e)]
        bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        /// <summary>
        /// CalledFromGroupAssignment is a bool property whose getter and setter both use DispId
        /// 0x68030001.
        /// </summary>
        [SpecialName, DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_CalledFromGroupAssignment();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
        void set_CalledFromGroupAssignment([In, Out] ref bool __MIDL_4527);
        /// <summary>
        /// GroupAssgnEmpObject is typed only as object and marshaled as IDispatch, so callers get
        /// late-bound access rather than an IBB interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030000)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_GroupAssgnEmpObject();
        [DispId(0x68030000), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_GroupAssgnEmpObject([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object __MIDL_4529);
    }

    [Guid("593E4A2A-9677-43FF-BC8E-AB7811F12BC6"), ComImport, TypeLibType((short) 0x10d0)]
    public interface _cPYFLI
    {
        /// <summary>
        /// Twelve reserved slots, Missing7 to Missing18, come before Validate, and that order is
        /// what places Validate on its vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020000), TypeLibFunc((short) 1)]
        void Missing7();
        [DispId(0x60020001), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020002), TypeLibFunc((short) 1)]
        void Missing9();
        [TypeLibFunc((short) 1), DispId(0x60020003), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing10();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020004), TypeLibFunc((short) 1)]
        void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020005)]
        void Missing12();
        [DispId(0x60020006), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing13();
        [TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020007)]
        void Missing14();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020008), TypeLibFunc((short) 1)]
        void Missing15();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020009), TypeLibFunc((short) 1)]
        void Missing16();
        [TypeLibFunc((short) 1), DispId(0x6002000a), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing17();
        [DispId(0x6002000b), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1)]
        void Missing18();

        /// <summary>
        /// Validate returns nothing. Without PreserveSig, a failing HRESULT from it is raised as an
        /// exception, which is the only result a caller can observe.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003c)]
        void Validate();
    }

    [ComImport, TypeLibType((short) 0x10d0), Guid("ED18EF86-8A01-4110-B9A4-20870213D089")]
    public interface _cPYHistoricEntryForm
    {
        /// <summary>
        /// Six reserved slots, Missing7 to Missing12, precede Employee and must keep their count
        /// and order.
        /// </summary>
        [DispId(0x60020000), TypeLibFunc((short) 1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing7();
        [TypeLibFunc((short) 1), DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing8();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020002)]
        void Missing9();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), TypeLibFunc((short) 1), DispId(0x60020003)]
        void Missing10();
        [TypeLibFunc((short) 1), DispId(0x60020004), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Missing11();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x60020005), TypeLibFunc((short) 1)]
        void Missing12();

        /// <summary>
        /// Employee shares DispId 0x68030004 across getter and setter and is marshaled as an
        /// IBBDataObject pointer.
        /// </summary>
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_Employee();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_Employee([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3048);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        /// <summary>
        /// Besides the move server, this ShowForm takes lCalculationID and lBatchID as optional
        /// by-ref ints. The component can write values back into both.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer, [In, Out, Optional] ref int lCalculationID, [In, Out, Optional] ref int lBatchID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
        /// <summary>
        /// Calculation is a second data-object property on this form, declared after
        /// ShowFormOKCancel, with DispId 0x68030000 shared by getter and setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000), SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_Calculation();
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
        void set_Calculation([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3051);
    }
}
