/*
 * Declares a COM dual interface for .NET code to call a native object through: one method sets a
 * boolean flag and one read-only property returns a boolean.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Runtime.CompilerServices;
    using System.Security;
    using System.Security.Permissions;
    using Microsoft.Win32;

    /// <summary>
    /// Interface IBBDupCheckerEx 
    /// </summary>
    [ComImport]
    [Guid("50CEA7E3-46B1-4B36-AC2E-3728618EFF5C")]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    [ComConversionLoss]
    public interface IBBDupCheckerEx
    {
        /// <summary>
        /// The runtime supplies this body through COM interop. The dispatch ID must match the
        /// native type library, and the value passes by reference to fit that signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1745027072)]
        void set_AppendNameToMsg([In] ref bool value);

        [DispId(1745027073)]
        bool DuplicatesFound
        {
            // Only a getter is declared, so managed callers can read this value but not set it.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1745027073)]
            get;
        }
    }
}
