/*
 * Declares a COM helper interface for payment calculations whose work is done in a native
 * component. Init takes a session context and a filter object. The selection calls mark, count and
 * total calculations, and BulkLockRecords and the collection loaders act on the selected or
 * unselected set chosen by a bool argument. CloseDown is the matching end call. This declaration
 * enforces no call order.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("5D8EFC0B-F8FD-46D0-B308-6FBEE102CD20")]
    public interface _CPYCalcPaymentHelper
    {
        /// <summary>
        /// oFilterObject is passed in and back out, so after the call the caller's variable may
        /// refer to a different filter object.
        /// </summary>
        [DispIdAttribute(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Init([In()] [MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CPYCalcFilter oFilterObject);
        
        [DispIdAttribute(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CloseDown();
        
        /// <summary>
        /// Both arguments are optional. An omitted bSelect is sent as bbTrue, and an omitted
        /// lSingleCalcsID has no declared default, so C# callers send 0.
        /// </summary>
        [DispIdAttribute(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void MarkCalcsAsSelected([In()] [Optional()] [DefaultParameterValue(bbTF.bbTrue)] bbTF bSelect, [In()] [Optional()] int lSingleCalcsID);
        
        /// <summary>
        /// The result is marshalled as COM CURRENCY, a 64-bit integer scaled by 10,000. For
        /// example, 12.3456 crosses as 123456, a fifth decimal place does not survive, and values
        /// beyond that range fail to convert. lCalcCount goes in and may come back changed.
        /// </summary>
        [DispIdAttribute(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Currency)]
        decimal AmountSelectedCalcs([In()] [Out()] ref int lCalcCount, [In()] bool bSelected, [In()] System.DateTime dtDate, [In()] [Optional()] int lPY7CalcID);
        
        [DispIdAttribute(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        int NumberCalcsSelectedForPayment();
        
        [DispIdAttribute(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void BulkLockRecords([In()] bbMetaObjects lMetaID, [In()] bool bSelected);
        
        /// <summary>
        /// The ref object must expose IDispatch, and because it is in/out, the caller's variable
        /// may be replaced by the native side.
        /// </summary>
        [DispIdAttribute(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void LoadCalculationsCollection([In()] bool bSelected, [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oCalculations);
        
        [DispIdAttribute(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void UpdateLoadedCalculations([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref IBBStandardCollection oCalculations);
        
        /// <summary>
        /// Both payment-type flags come back through ref bools, which COM interfaces marshal as
        /// VARIANT_BOOL by default.
        /// </summary>
        [DispIdAttribute(1610809355)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        void SelectedPaymentTypes([In()] bool bComputerOnly, [In()] [Out()] ref bool bComputerCheck, [In()] [Out()] ref bool bEFT);
        
        [DispIdAttribute(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        VBA.Collection SelectCalculationIDsCollection();
    }
}
