/*
 * Declares a COM-imported class whose members have no managed bodies. Each extern InternalCall
 * method is routed by the runtime to the COM object created from the class GUID, and arguments are
 * converted as the marshaling attributes specify. ClassInterface 0 means no class interface is
 * generated, so members are reached through the implemented interfaces.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using VBA;

namespace NORLETEC
{
    [ComImport]
    [ClassInterface((short)0)]
    [TypeLibType((short)2)]
    [Guid("E4A13D25-03BF-4E16-8036-D537845D9569")]
    public class CPYCalcPaymentHelperClass : _CPYCalcPaymentHelper, CPYCalcPaymentHelper
    {
        /// <summary>
        /// The result is a VARIANT (UnmanagedType.Struct) returned as object. The filter is passed
        /// by reference in both directions, so the callee can replace the caller's filter variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object Init([MarshalAs(UnmanagedType.Interface)][In] IBBSessionContext oSC, [MarshalAs(UnmanagedType.Interface)][In][Out] ref CPYCalcFilter oFilterObject);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public extern virtual object CloseDown();

        /// <summary>
        /// Both parameters are optional. bSelect defaults to bbTrue, and lSingleCalcsID has no
        /// explicit default, so C# passes the int default of 0 when it is omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        public extern virtual void MarkCalcsAsSelected([Optional][In][DefaultParameterValue(bbTF.bbTrue)] bbTF bSelect, [Optional][In] int lSingleCalcsID);

        /// <summary>
        /// The COM Currency result is converted to decimal. lCalcCount is passed by reference in
        /// both directions, so the callee can write a count back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        [return: MarshalAs(UnmanagedType.Currency)]
        public extern virtual decimal AmountSelectedCalcs([In][Out] ref int lCalcCount, [In] bool bSelected, [In] DateTime dtDate, [Optional][In] int lPY7CalcID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        public extern virtual int NumberCalcsSelectedForPayment();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        public extern virtual void BulkLockRecords([In] bbMetaObjects lMetaID, [In] bool bSelected);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        public extern virtual void LoadCalculationsCollection([In] bool bSelected, [MarshalAs(UnmanagedType.IDispatch)][In][Out] ref object oCalculations);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        public extern virtual void UpdateLoadedCalculations([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBStandardCollection oCalculations);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809355)]
        public extern virtual void SelectedPaymentTypes([In] bool bComputerOnly, [In][Out] ref bool bComputerCheck, [In][Out] ref bool bEFT);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual VBA.Collection SelectCalculationIDsCollection();
    }
}
