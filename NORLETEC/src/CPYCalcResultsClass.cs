/*
 * Declares a COM-imported class that implements _CPYCalcResults, CPYCalcResults and IBBUIForm,
 * where every member is an extern call forwarded to the COM object behind the GUID. CloseDown and
 * ShowForm exist both as public members with DispIds and as explicit IBBUIForm implementations, so
 * the member that runs depends on the reference type the caller holds.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace NORLETEC
{
    [ComImport]
    [ClassInterface((short)0)]
    [TypeLibType((short)2)]
    [Guid("A64538CC-C27A-439C-960C-A3088D56497B")]
    public class CPYCalcResultsClass : _CPYCalcResults, CPYCalcResults, IBBUIForm
    {
        /// <summary>
        /// The three Missing members are restricted in the type library (TypeLibFunc 1) and use
        /// PreserveSig, so a failing HRESULT is not raised as an exception, and with a void return
        /// it is discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        [TypeLibFunc((short)1)]
        public extern virtual void Missing7();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743809)]
        [TypeLibFunc((short)1)]
        public extern virtual void Missing8();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1610743810)]
        [TypeLibFunc((short)1)]
        public extern virtual void Missing9();

        /// <summary>
        /// DataObject is a COM property whose getter and setter share DispId 1745027074. The setter
        /// takes the new value by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        public extern virtual IBBDataObject get_DataObject();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [SpecialName]
        public extern virtual void set_DataObject([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBDataObject pRHS);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [SpecialName]
        public extern virtual bool get_DeleteOnly();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027073)]
        [SpecialName]
        public extern virtual void set_DeleteOnly([In][Out] ref bool pRHS);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        public extern virtual void CloseDown();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        public extern virtual void Init([MarshalAs(UnmanagedType.Interface)][In] IBBSessionContext oSC);

        /// <summary>
        /// Only bModal has an explicit default (false). The other parameters are optional, and the
        /// two ref parameters are passed in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        public extern virtual void ShowForm([Optional][In][DefaultParameterValue(false)] bool bModal, [MarshalAs(UnmanagedType.IDispatch)][Optional][In][Out] ref object oFormToCenterOn, [Optional][In] bool bDoNotCloseDataObject, [MarshalAs(UnmanagedType.Interface)][Optional][In][Out] ref IBBMoveServer oMoveServer);

        /// <summary>
        /// This is an explicit IBBUIForm implementation, so a call through an IBBUIForm reference
        /// reaches this member instead of the public CloseDown above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.CloseDown();

        /// <summary>
        /// This overload takes the session context by reference instead of in-only, and C# picks
        /// between the two Init overloads by whether the caller writes ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual void Init([MarshalAs(UnmanagedType.Interface)][In][Out] ref IBBSessionContext oSC);

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IBBUIForm.ShowForm([Optional][In][DefaultParameterValue(false)] bool bModal, [MarshalAs(UnmanagedType.IDispatch)][Optional][In][Out] ref object oFormToCenterOn, [Optional][In] bool bDoNotCloseDataObject, [MarshalAs(UnmanagedType.Interface)][Optional][In][Out] ref IBBMoveServer oMoveServer);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool ShowFormOKCancel([MarshalAs(UnmanagedType.IDispatch)][Optional][In][Out] ref object oFormToCenterOn);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public extern virtual bool ShowFormDeleteOnly([MarshalAs(UnmanagedType.IDispatch)][Optional][In][Out] ref object oFormToCenterOn);
    }
}
