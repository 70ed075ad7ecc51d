/*
 * Declares a COM collection interface whose work is done in a native component, so the managed
 * side holds no state and each call crosses into COM through a runtime-callable wrapper.
 * CPYCalcLocalTax entries are created with Add, fetched through the default Item member,
 * enumerated with foreach and dropped with Remove, while Count and Keys report on what is held.
 * Begin, Commit and RollbackCollectionTransaction are separate calls, and nothing here enforces
 * how they pair. Declaration order fixes each member's vtable slot, so members must not be
 * reordered, inserted or removed.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Reflection;
    using System.Collections;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// ComImport with this Guid makes a cast of a COM object to this type a QueryInterface for that
    /// IID, so changing the Guid makes such casts throw InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [DefaultMember("Item")]
    [System.Runtime.InteropServices.GuidAttribute("DA432768-C10C-4F64-9E1D-5BC297FF6DEA")]
    public interface _CPYCalcLocalTaxes : System.Collections.IEnumerable
    {
        
        /// <summary>
        /// Under the default dual layout, IUnknown and IDispatch take slots 0 to 6, so these three
        /// members fill slots 7 to 9. That puts Add at slot 10, Count at 11, Item at 12 and so on,
        /// up to RollbackCollectionTransaction at 18.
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
        
        [DispIdAttribute(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYCalcLocalTax Add();
        
        [DispIdAttribute(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int Count();
        
        /// <summary>
        /// DispId 0 makes Item the default value member, matching DefaultMember. vIndex travels as
        /// a VARIANT, so the native side decides whether a number, a key string or another kind is
        /// accepted.
        /// </summary>
        [DispIdAttribute(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYCalcLocalTax Item([In()] [MarshalAs(UnmanagedType.Struct)] object vIndex);
        
        [DispIdAttribute(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        
        /// <summary>
        /// DispId -4 is the standard new-enum id, and the custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator so foreach works on the collection.
        /// </summary>
        [DispIdAttribute(-4)]
        [TypeLibFunc(((short)(64)))]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" +
            "3a")]
        System.Collections.IEnumerator GetEnumerator();
        
        [DispIdAttribute(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Remove([In()] [MarshalAs(UnmanagedType.Struct)] object vTypeOrKey);
        
        [DispIdAttribute(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginCollectionTransaction();
        
        [DispIdAttribute(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CommitCollectionTransaction();
        
        [DispIdAttribute(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RollbackCollectionTransaction();
    }
}
