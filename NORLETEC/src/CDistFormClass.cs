/*
 * Binds a COM form class, identified by the Guid below, to managed code. Constructing it creates
 * the COM object, and each extern member forwards its call to that object through the _CDistForm
 * and CDistForm interfaces.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("485A28C6-9CB2-49FC-B68C-ADDB1D8A0178")]
    [ComConversionLoss]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport]
    public class CDistFormClass : _CDistForm, CDistForm
    {
        // Methods
        [SpecialName, DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IBBPermissionInfo get_PermissionInfo();
        /// <summary>
        /// This setter shares its DispId with get_PermissionInfo, so both are accessors of one
        /// dispatch property. The value is passed by ref, so the COM side may put a different
        /// IBBPermissionInfo into the caller's variable.
        /// </summary>
        [SpecialName, DispId(1745027073)]
        public virtual extern void set_PermissionInfo([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBPermissionInfo __MIDL_4810);
        [DispId(1610809348)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.Interface)] IBBSessionContext oSC, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oData, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        [DispId(1610809349)]
        public virtual extern void CloseDown();
        /// <summary>
        /// bModal defaults to true, so a C# caller that omits it shows the form modally.
        /// </summary>
        [DispId(1610809350)]
        public virtual extern void ShowForm([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional, DefaultParameterValue(true)] bool bModal);
    }
}
