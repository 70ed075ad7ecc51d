/*
 * Declares the COM interface of a filter object. Callers can clear it, and read or write one value
 * per field, where each field is picked by an EPYCALCBATCHFilterProperties constant and each value
 * crosses as a VARIANT mapped to object.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Interface _CPYCalcbatchFilter
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("89D329D2-6EA9-427B-9A58-DE3B77EC85D0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _CPYCalcbatchFilter
    {
        
        /// <summary>
        /// As in _CPYCalcbatch, these three PreserveSig members fill the first slots in declaration
        /// order. Missing8 lists its attributes in another order, which has no effect on binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Missing7();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        void Missing8();
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1)))]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Missing9();
        
        /// <summary>
        /// It takes no arguments and returns nothing, so any failure reaches the caller as an
        /// exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Clear();
        
        /// <summary>
        /// This is an indexed setter: the first argument picks the field, and the second is passed
        /// by value as a VARIANT. A C# int, string or null is wrapped before the call, and unlike
        /// the _CPYCalcbatch setters nothing is written back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_FilterProperties([System.Runtime.InteropServices.InAttribute()] EPYCALCBATCHFilterProperties lFieldConstant, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object __MIDL_2857);
        
        /// <summary>
        /// It shares dispatch id 1745027075 with the setter, which makes one indexed property for
        /// late-bound callers. The result comes back as object and needs a type check before
        /// casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_FilterProperties([System.Runtime.InteropServices.InAttribute()] EPYCALCBATCHFilterProperties lFieldConstant);
    }
}
