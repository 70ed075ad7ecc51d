/*
 * Declares a COM interface for a state-tax object of which only Validate is declared without
 * PreserveSig. Under the default dual layout, IUnknown and IDispatch take slots 0 to 6, the
 * eighteen members Missing7 to Missing24 take slots 7 to 24, and Validate therefore sits at slot
 * 25. Calls reach the native object through a runtime-callable wrapper, so the managed side holds
 * no state. The layout depends only on the count and order of the declarations above Validate.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("FAE0197C-546A-4B6B-B613-D0992C9B90C0")]
    public interface _CPYCalcStateTax
    {
        /// <summary>
        /// Each of these members is marked PreserveSig, so no HRESULT-to-exception translation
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
        /// The DispIds rise by one per member, from 1610743808 at Missing7 to 1610743825 at
        /// Missing24.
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
        
        [DispIdAttribute(1610743814)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing13();
        
        /// <summary>
        /// Missing14 sits in slot 14. Deleting any member above Validate would move Validate down
        /// to slot 24, and early-bound calls would then reach a different native function.
        /// </summary>
        [DispIdAttribute(1610743815)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing14();
        
        [DispIdAttribute(1610743816)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing15();
        
        [DispIdAttribute(1610743817)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing16();
        
        [DispIdAttribute(1610743818)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing17();
        
        /// <summary>
        /// Adding a member anywhere in this run would push Validate up to slot 26, with the same
        /// mismatch.
        /// </summary>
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
        
        [DispIdAttribute(1610743822)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing21();
        
        [DispIdAttribute(1610743823)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing22();
        
        [DispIdAttribute(1610743824)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing23();
        
        /// <summary>
        /// Missing24 is the last filled slot, 24, so Validate follows directly at slot 25.
        /// </summary>
        [DispIdAttribute(1610743825)]
        [TypeLibFunc(((short)(1)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Missing24();
        
        /// <summary>
        /// Validate's DispId, 1610809413, lies outside the run used above. Without PreserveSig, a
        /// failing HRESULT from this call is raised as a COMException.
        /// </summary>
        [DispIdAttribute(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Validate();
    }
}
