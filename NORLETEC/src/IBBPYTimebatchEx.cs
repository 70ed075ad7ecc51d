/*
 * Declares a dual COM interface, found by the Guid below, whose six members the runtime callable
 * wrapper forwards to the component; the .NET side holds no state and no logic of its own. Results
 * come back in different shapes: VARIANT-backed objects, a BSTR string, a plain int, or
 * Currency-marshalled ref arguments. Callers therefore unpack each result to the shape they
 * expect.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [Guid("AA2CEAC9-AD43-4D7A-AFB1-7A964C554A47")]
    [TypeLibType((short)4288)]
    public interface IBBPYTimebatchEx
    {
        /// <summary>
        /// The return is marshalled as a VARIANT and surfaces as object, so the caller must cast or
        /// inspect whatever the component puts in it.
        /// </summary>
        [DispId(1745027072)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object GetAssignedPayTypeIDsForEmployee([In] int lEmployeeID);

        [DispId(1745027073)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        string GetRestrictedPayTypeIDs([In] int lPaytypeid, [In, Optional] int lEmployeeID);

        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int GetEmployeeComptypeID([In] int lPaytypeid, [In] int lEmployeeID);

        /// <summary>
        /// Both ref decimals travel in and out as COM CURRENCY, a 64-bit integer scaled by 10,000,
        /// so they carry at most four decimal places. For example, 12.5 crosses as 125000. Read
        /// them back after the call, since the callee may overwrite what was passed in.
        /// </summary>
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CalculatePercentOfGross(
            [In] int lEmployeeID,
            [In] int lOTCompTypeID,
            [In] double dOTHours,
            [In] double dOTPercentage,
            [In] bool bConfigCompType,
            [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cOTRate,
            [In, Out, MarshalAs(UnmanagedType.Currency)] ref decimal cCalculateAmount);

        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object GetAssignedPayTypeIDsForEmployeeEx([In] int lEmployeeID, [In] DateTime dValidityDate);

        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateAllPercentOfGrossEntries();
    }
}
