/*
 * Declares a COM interface for a state-tax-rate object whose state lives in native code, and of
 * which only Validate is declared without PreserveSig. Under the default dual layout, IUnknown and
 * IDispatch take slots 0 to 6, the fifteen members Missing7 to Missing21 take slots 7 to 21, and
 * Validate follows at slot 22. Calls go through a runtime-callable wrapper, and the slot Validate
 * reaches depends only on how many members precede it and in what order.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("DDAC1525-B7B8-4EA6-81A1-4600E4B2D14D")]
    public interface _CPYCalcStateTaxRate
    {
        /// <summary>
        /// Each of these members carries PreserveSig, so no HRESULT-to-exception translation
        /// applies to it.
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
        /// The DispIds rise by one per member, from 1610743808 at Missing7 to 1610743822 at
        /// Missing21.
        /// </summary>
        [DispIdAttribute(1610743811)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing10();
        
        [DispIdAttribute(1610743812)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing11();
        
        [DispIdAttribute(1610743813)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing12();
        
        /// <summary>
        /// Missing13 holds slot 13. Removing any member above Validate would move Validate to slot
        /// 21, and early-bound calls would land on another native function.
        /// </summary>
        [DispIdAttribute(1610743814)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing13();
        
        [DispIdAttribute(1610743815)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing14();
        
        [DispIdAttribute(1610743816)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing15();
        
        /// <summary>
        /// Inserting a member anywhere in this run would shift Validate to slot 23 in the same way.
        /// </summary>
        [DispIdAttribute(1610743817)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing16();
        
        [DispIdAttribute(1610743818)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing17();
        
        [DispIdAttribute(1610743819)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing18();
        
        [DispIdAttribute(1610743820)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing19();
        
        [DispIdAttribute(1610743821)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing20();
        
        /// <summary>
        /// Missing21 is the last filled slot, 21, so Validate sits directly after it at slot 22.
        /// </summary>
        [DispIdAttribute(1610743822)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing21();
        
        /// <summary>
        /// Validate's DispId, 1610809403, is separate from the run above. Because PreserveSig is
        /// absent, a failing HRESULT is raised as a COMException.
        /// </summary>
        [DispIdAttribute(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Validate();
    }
}
