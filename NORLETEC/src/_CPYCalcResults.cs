/*
 * Declares a COM interface for a results object whose state lives in native code. It is given a
 * session with Init, a data object and a DeleteOnly flag through properties, is shown with
 * ShowForm and ends with CloseDown. Nothing in this declaration stores state or enforces that
 * order.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("4AFAB4B3-1DC5-47F1-9308-8B89537CF9B2")]
    public interface _CPYCalcResults
    {
        /// <summary>
        /// These three members fill vtable slots 7 to 9 after IUnknown and IDispatch. That places
        /// get_DataObject at slot 10 and ShowForm at 16, so their count and order must stay as
        /// declared.
        /// </summary>
        [DispIdAttribute(1610743808)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing7();
        
        [DispIdAttribute(1610743809)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing8();
        
        [DispIdAttribute(1610743810)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing9();
        
        /// <summary>
        /// Having SpecialName and the same DispId as set_DataObject makes this the getter of one
        /// DataObject property rather than a standalone method.
        /// </summary>
        [DispIdAttribute(1745027074)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DataObject();
        
        /// <summary>
        /// The setter takes its value by reference, so the caller's variable is passed in and may
        /// come back changed.
        /// </summary>
        [DispIdAttribute(1745027074)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void set_DataObject([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_3044);
        
        /// <summary>
        /// DeleteOnly is one property whose getter and setter share this DispId, and its bool is
        /// marshalled as VARIANT_BOOL.
        /// </summary>
        [DispIdAttribute(1745027073)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool get_DeleteOnly();
        
        [DispIdAttribute(1745027073)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void set_DeleteOnly([In()] [Out()] ref bool __MIDL_3046);
        
        [DispIdAttribute(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CloseDown();
        
        [DispIdAttribute(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Init([In()] [MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC);
        
        /// <summary>
        /// bModal defaults to false when omitted. The two ref arguments are in/out, so the native
        /// side may replace the caller's form or move-server reference.
        /// </summary>
        [DispIdAttribute(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void ShowForm([In()] [Optional()] [DefaultParameterValue(false)] bool bModal, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In()] [Optional()] bool bDoNotCloseDataObject, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
    }
}
