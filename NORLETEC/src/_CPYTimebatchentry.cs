/*
 * Declares the COM interface of an entry object that .NET code reaches through runtime-generated
 * calls into the COM implementation. A long block of restricted, PreserveSig entries fills the
 * vtable ahead of the usable members. Callers read and write integer fields chosen by an
 * EPYTIMEBATCHENTRYFields constant, delete the object's child objects, and call
 * CreatePaytypeDistributions, which reports four flags back through by-reference booleans.
 * Instances come from the collection interface's Add and Item methods, both typed as
 * CPYTimebatchentry.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;


namespace NORLETEC


{
    /// <summary>
    /// Dual, dispatchable and non-extensible: calls bind through the vtable or through IDispatch
    /// with the DispIds below, and no members can be added at run time, so the GUID and member
    /// layout must match the registered type library exactly.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("09C39E0E-913E-4942-9712-0754ABB05722")]
    public interface _CPYTimebatchentry
    {
        /// <summary>
        /// Missing7 through Missing42 each carry TypeLibFunc(1), the restricted flag, which keeps
        /// them out of view for scripting clients. They hold later members at the right vtable
        /// offsets, so removing or reordering any of them would send every following call to the
        /// wrong native method.
        /// </summary>
        [DispId(1610743808), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing7();
        [DispId(1610743809), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing8();
        [DispId(1610743810), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing9();
        [DispId(1610743811), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing10();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812), TypeLibFunc(1)]
        void Missing11();
        [DispId(1610743813), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing12();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743814)]
        void Missing13();
        [DispId(1610743815), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing14();
        [DispId(1610743816), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing15();
        /// <summary>
        /// With PreserveSig on a void method, the HRESULT the COM object returns is discarded, so a
        /// failure in any of these slots passes silently instead of raising a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743817), TypeLibFunc(1)]
        void Missing16();
        [DispId(1610743818), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing17();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743819), TypeLibFunc(1)]
        void Missing18();
        [DispId(1610743820), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing19();
        [DispId(1610743821), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing20();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743822), TypeLibFunc(1)]
        void Missing21();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743823)]
        void Missing22();
        [DispId(1610743824), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing23();
        [DispId(1610743825), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing24();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743826)]
        void Missing25();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743827), TypeLibFunc(1)]
        void Missing26();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743828)]
        void Missing27();
        /// <summary>
        /// The DispIds rise by one for each slot from Missing7 onward; keep each DispId paired with
        /// its slot so the IDispatch and vtable views stay aligned.
        /// </summary>
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743829)]
        void Missing28();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743830), TypeLibFunc(1)]
        void Missing29();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743831), TypeLibFunc(1)]
        void Missing30();
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743832)]
        void Missing31();
        [TypeLibFunc(1), DispId(1610743833), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing32();
        [DispId(1610743834), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing33();
        [DispId(1610743835), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing34();
        [DispId(1610743836), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing35();
        [DispId(1610743837), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing36();
        [DispId(1610743838), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1)]
        void Missing37();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743839)]
        void Missing38();
        [TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743840)]
        void Missing39();
        [TypeLibFunc(1), DispId(1610743841), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing40();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(1), DispId(1610743842)]
        void Missing41();
        [DispId(1610743843), TypeLibFunc(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Missing42();
        /// <summary>
        /// Unlike the slots above, the remaining members lack PreserveSig, so a failing HRESULT is
        /// raised in .NET as a COMException. DeleteChildObjects takes no arguments, so which
        /// children it removes is decided entirely inside the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809438)]
        void DeleteChildObjects();
        /// <summary>
        /// Getter and setter share DispId 1745027140, so late-bound callers see a single integer
        /// property indexed by the field constant. The getter is declared before the setter, which
        /// fixes their vtable order, and the two must not be swapped.
        /// </summary>
        [DispId(1745027140), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int get_StaticEntryField([In] EPYTIMEBATCHENTRYFields lFieldConstant);
        /// <summary>
        /// The new value is passed in as a 32-bit int alongside the same kind of field constant the
        /// getter uses; a failure reported by the COM side surfaces here as an exception.
        /// </summary>
        [DispId(1745027140), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_StaticEntryField([In] EPYTIMEBATCHENTRYFields lFieldConstant, [In] int __MIDL_4719);
        /// <summary>
        /// All four flags are in/out, so the COM object can read the values passed in as well as
        /// overwrite them. Set each one before the call and read all four after it returns, since
        /// any of them may have changed.
        /// </summary>
        [DispId(1610809467), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void CreatePaytypeDistributions([In, Out] ref bool bMoreThanOneAccount, [In, Out] ref bool bMoreThanOneProject, [In, Out] ref bool bMoreThanOneClass, [In, Out] ref bool bMoreThanTCode);
    }
}
