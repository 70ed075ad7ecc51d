/*
 * Declares the managed view of a COM interface for a checklist form object. Every member is an
 * InternalCall stub, so each call goes to the COM object through its slot in the interface, and
 * declaration order has to match the COM type. Three get/set pairs each share one DispId and pass
 * interface pointers. The setters take their value by ref with In and Out, so the COM side may
 * replace the caller's reference. Init takes a session context, and CloseDown takes no arguments.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    using System.Security.Permissions;

    [ComImport, ComConversionLoss, TypeLibType((short) 0x10d0), Guid("1B05EE11-5249-405C-8DE2-F8BAA862A834")]
    public interface _CPYTrackChecklistForm
    {
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataCollection get_CheckListObjects();
        
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        void set_CheckListObjects([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataCollection __MIDL_3826);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_Checklist();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004), SpecialName]
        void set_Checklist([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3828);

        [SpecialName, DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_ParentDataObj();

        [SpecialName, DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ParentDataObj([MarshalAs(UnmanagedType.Interface), In, Out] ref IBBDataObject __MIDL_3830);
        
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([MarshalAs(UnmanagedType.Interface), In] IBBSessionContext oSC);
        
        [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        
        /// <summary>
        /// bModal and bFirstRecord fall back to false when omitted. oFormToCenterOn marshals as an
        /// IDispatch pointer and oMoveServer as an interface pointer. All three ref arguments are
        /// In and Out, so the COM form may write new values back into them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        void ShowForm([In][Optional][DefaultParameterValue(false)] bool bModal, [MarshalAs(UnmanagedType.IDispatch), Out, In][Optional] ref object oFormToCenterOn, [Out, In, MarshalAs(UnmanagedType.Interface)][Optional] ref IBBMoveServer oMoveServer, [Optional][Out, In][DefaultParameterValue(false)] ref bool bFirstRecord);
    }
}
