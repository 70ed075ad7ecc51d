/*
 * Declares a COM collection interface for CPYCalcStateTaxRate entries that are held in a native
 * component. Entries are created with Add, tested by numeric ID with IsMember, fetched through the
 * default Item member, enumerated with foreach and dropped with Remove, while Count and Keys
 * report on what is held. The collection-transaction calls are separate entries, and nothing here
 * enforces how they pair. Its member order matches the local-tax collection except that IsMember
 * sits between Count and Item, so each later slot is one higher.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Reflection;
    using System.Collections;
    using System.Runtime.CompilerServices;
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [DefaultMember("Item")]
    [System.Runtime.InteropServices.GuidAttribute("05A12BBC-DB82-43DE-887B-C05137772838")]
    public interface _CPYCalcStateTaxRates : System.Collections.IEnumerable
    {
        /// <summary>
        /// These three members fill slots 7 to 9. That makes Add slot 10, Count 11, IsMember 12,
        /// Item 13, Keys 14, GetEnumerator 15 and Remove 16, with the three transaction calls at 17
        /// to 19.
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
        CPYCalcStateTaxRate Add();
        
        [DispIdAttribute(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int Count();
        
        /// <summary>
        /// IsMember takes a plain int, so unlike Item and Remove, which take a VARIANT, it can only
        /// test by numeric ID.
        /// </summary>
        [DispIdAttribute(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        bool IsMember([In()] int lID);
        
        /// <summary>
        /// DispId 0 makes Item the default value member, matching DefaultMember, and the native
        /// side decides which VARIANT kinds vIndex may hold.
        /// </summary>
        [DispIdAttribute(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CPYCalcStateTaxRate Item([In()] [MarshalAs(UnmanagedType.Struct)] object vIndex);
        
        [DispIdAttribute(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Keys();
        
        /// <summary>
        /// DispId -4 is the standard new-enum id, and the marshaler turns the native IEnumVARIANT
        /// into an IEnumerator so foreach works.
        /// </summary>
        [DispIdAttribute(-4)]
        [TypeLibFunc(((short)(64)))]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a" +
            "3a")]
        System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// vTypeOrKey is passed as a VARIANT, so the native side decides which key or index form it
        /// matches.
        /// </summary>
        [DispIdAttribute(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void Remove([In()] [MarshalAs(UnmanagedType.Struct)] object vTypeOrKey);
        
        [DispIdAttribute(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BeginCollectionTransaction();
        
        [DispIdAttribute(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void CommitCollectionTransaction();
        
        [DispIdAttribute(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void RollbackCollectionTransaction();
    }
}
